' Builds the data for a two-period comparative trial balance. For each requested month, or once
' for a cumulative range, it produces a header row, detail rows for account lines, total lines and
' optional sub-account lines, a balance-check row and a compound-account error flag, and it also
' merges the lists returned by MishiteiKamokuCheck. CreateReportData loads the report-order rows,
' the current and previous-period balance tables, the month tables and the output style, then
' walks the sorted order rows group by group for every month. Most helpers take few real inputs:
' they read and overwrite shared fields such as the current order group, the prepared balance row
' arrays, the cumulative flag, the month range and the column suffix. For that reason they only
' give correct results when called from CreateReportData in its order, and the Finally block
' releases the large dataset fields once the result is returned.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' Keeps the working state of one report build in fields. RuisekiKbnNashi and RuisekiKbnRuiseki are
''' compared with zaioutputRuiseki throughout to choose between single-month amounts and amounts
''' taken across the month range.
''' </summary>
Public Class ZaiGtNikiHikakuShisanhyoOutputCreateLogic
    Inherits BusinessLogicBase

    '累計区分：なし
    Private Const RuisekiKbnNashi As Integer = &H0
    '累計区分：累計
    Private Const RuisekiKbnRuiseki As Integer = &H1
    '法人個人区分：法人
    Private Const HojinKojinKbnHojin As Integer = &H0
    '法人個人区分：個人
    Private Const HojinKojinKbnKojin As Integer = &H1

    '累計区分
    Private zaioutputRuiseki As Integer
    ''' <summary>
    ''' First and last month numbers of the requested range, copied from the CreateReportData
    ''' arguments. In cumulative mode, helpers sum debit and credit across this range and read the
    ''' closing balance at the last month; they read these fields rather than their own parameters.
    ''' </summary>
    Private zaitsukisuFrom As Integer
    Private zaitsukisuTo As Integer

    ''' <summary>
    ''' The order row currently being turned into a detail line, set just before
    ''' MakeKurikoshiRiekiJoyokin and read there and by the sub-account filter. The array field
    ''' chohyoOrderExRow declared below holds the whole current group of order rows sharing HyoKbn
    ''' and GyoRenban; GetZandakaData, SetKamokuZandakaData, SetKamokuZenZandakaData,
    ''' SetShisanhyoGensonSonshitu and GetSeifuKingaku read it, and Getkoseihi overwrites it.
    ''' </summary>
    Private chohyoOrderExRowC As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    '1.帳票出力順データセット格納用変数宣言
    Private chohyoOrderExData As VZaiChohyoOrderExData
    ''' <summary>
    ''' Collects the order rows that ShoriChohyoOrderExData leaves out of the report.
    ''' SetShisanhyoGensonSonshitu searches it by KamokuYosoKbn to find the sign setting of a
    ''' left-out line whose amounts it folds into another account line.
    ''' </summary>
    Private chohyoOrderExGData As VZaiChohyoOrderExData
    '1.帳票出力順行追加用変数宣言
    Private chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

    '5.勘定科目残高情報（当期情報、前期情報）格納用変数宣言
    Private gokeiKamokuZandakaDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    ''' <summary>
    ''' Current and previous-period total-line rows for the group being processed. GetZandakaData
    ''' fills them, while Getkoseihi and MakebalanceCheck reuse gokeiKamokuZandakaDataRow as a
    ''' scratch array, so its content is only meaningful right after the call that set it.
    ''' </summary>
    Private gokeiKamokuZandakaZenDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    ''' <summary>
    ''' Account balance tables for the current and previous period, holding rows per account and per
    ''' sub-account with KishuZandaka and columns for months 1 to 13 in two families, one with the
    ''' KessanNashi suffix; the kessan field picks which family is read.
    ''' </summary>
    Private kamokuZandakaData As CZaiKamokuZandakaData
    Private kamokuZandakaZenData As CZaiKamokuZandakaData
    ''' <summary>
    ''' Total-line balances per period, with the same month-column layout as the account tables.
    ''' Getkoseihi, MakebalanceCheck and GetZandakaData read both periods; MakeKurikoshiRiekiJoyokin
    ''' reads only the current one.
    ''' </summary>
    Private gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandakaZenData As CZaiGokeiKamokuZandakaData
    ''' <summary>
    ''' Balance rows for the current group after GetZandakaData has selected, folded and possibly
    ''' merged them. CreateReportData reads index 0 as the single source for a detail line, and
    ''' SetKamokuZenZandakaData reads the current-period array to build a placeholder when the
    ''' previous period has no row.
    ''' </summary>
    Private kamokuZandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    ''' <summary>
    ''' Previous-period counterpart of kamokuZandakaDataRow; after a multi-row group it may hold a
    ''' placeholder row built by SetKamokuZenZandakaData that carries only the identification
    ''' columns.
    ''' </summary>
    Private kamokuZandakaDataZenRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    ''' <summary>補助科目データ</summary>
    ''' <remarks></remarks>
    Private hojoKamokuData As ZaiHojoKamokuData

    '6.対象月数テーブル
    Private tsukisuData As CZaiTsukisuData
    ''' <summary>
    ''' Month tables for the current and previous period. Each row maps a month number (Tsukisu) to
    ''' a calendar month and its KikanFrom and KikanTo dates, used for header dates and for the
    ''' month shown on the balance-check row.
    ''' </summary>
    Private tsukisuZenData As CZaiTsukisuData
    '7.事務所情報データセット
    Private jimushoInfoData As CmmJimushoInfoData
    ''' <summary>決算選択時の文字列</summary>
    ''' <remarks></remarks>
    Private kessan As String
    ''' <summary>出力スタイルデータ</summary>
    ''' <remarks></remarks>
    Private outputStyleData As ZaiOutputStyleData
    ''' <summary>
    ''' First row of the output style table. Its flags decide compound-account handling, the
    ''' GensonSonshitsu folding, suppression of zero account and sub-account lines, sub-account
    ''' detail and how debit and credit occurrences are shown.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow


    ''' <summary>
    ''' Returns an error-shaped result when a balance table or the previous-period month table comes
    ''' back empty. Otherwise it returns one header, detail and balance-check dataset per output
    ''' month. outputRuiseki 0 gives one dataset per month and 1 a single cumulative one;
    ''' kessanShiwake 0 reads the plain amount columns and any other value the KessanNashi columns;
    ''' kingakuTanni 1 shows thousands; zenkiranKingaku 0 compares with the previous period's same
    ''' month and 1 with its period end; taishakuOutput and sonnekiOutput narrow the HyoKbn range.
    ''' </summary>
    Public Function CreateReportData( _
            ByVal userContext As UserContextData _
            , ByVal outputPattern As Integer _
            , ByVal outputRuiseki As Integer _
            , ByVal tsukisuFrom As Integer _
            , ByVal tsukisuTo As Integer _
            , ByVal kessanShiwake As Integer _
            , ByVal kingakuTanni As Integer _
            , ByVal zenkiranKingaku As Integer _
            , ByVal taishakuOutput As Integer _
            , ByVal sonnekiOutput As Integer _
            , ByVal hanbaiIppankanriOutput As Integer _
        ) As Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtNikiHikakuShisanhyouOutputResultData
        Dim sJoken2 As String
        ' Month whose closing balance drives the balance check and the compound-account check: the
        ' month itself in per-month mode, the last month of the range in cumulative mode.
        Dim tsukisuGensoTo As Integer
        ' The Finally block runs on the normal return, on each early error return and when an
        ' exception escapes, so the cleared fields never outlive a call.
        Try
            Dim resultData As New Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtNikiHikakuShisanhyouOutputResultData()
            Dim HeaderData() As CZaiNikiHikakuShisanOutputHeaderData
            Dim MeisaiData() As CZaiNikiHikakuShisanOutputMeisaiData
            Dim BalanceCheckData() As CZaiBalanceCheckData
            ' Per-month flag handed to the result: 1 when compound processing is off and the
            ' compound or sundry account has a balance, otherwise 0.
            Dim errKbn() As Integer
            Dim nikiHikakuShisanHeaderRow As CZaiNikiHikakuShisanOutputHeaderData.C_ZaiNikiHikakuShisanOutputHeaderRow
            Dim nikiHikakuShisanMeisaiRow As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
            Dim nikiHikakuShisanMeisaiRowH As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
            Dim mishiteiKamokuListData As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiChohyoMishiteiKamokuListData
            Dim zenkimatsuMishiteiKamokuListData As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiChohyoMishiteiKamokuListData
            Dim naibuIDArray As ArrayList
            Dim balancecheckRow As CZaiBalanceCheckData.C_ZaiBalanceCheckRow
            Dim chohyoOrderExcopy As VZaiChohyoOrderExData
            Dim chohyoOrderExRowSort() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
            Dim exportDataTemp As ZaiKanjoKamokuData
            Dim gokeiKamokuDataTemp As ZaiGokeiKamokuData
            Dim BarInfo As ZaiBasicInfoData
            Dim kamokuZandakaDataRowH() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            Dim kamokuZandakaDataRowZenH() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            Dim kamokuZandakaDataRow1() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            Dim kamokuZandakaDataRow2() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            Dim kamokuZandakaDataRow3() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            Dim kamokuZandakaDataRow4() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            Dim outputHojoMisetteiCode As Boolean
            Dim tsukisu As Integer
            Dim kensuu As Integer
            Dim IsZero As Boolean
            Dim meisaiExistFlg As Boolean
            Dim koseihiShisan As Decimal
            Dim zen_koseihiShisan As Decimal
            Dim koseihiJunUriage As Decimal
            Dim zen_koseihiJunUriage As Decimal
            Dim Kasen4 As Integer
            Dim gokeiKamokuLogic As ZaiFwGokeiKamokuLogic
            Dim kanjoKamokuLogic As ZaiFwKanjoKamokuLogic
            Dim zaiFwTsukisuCalcLogic1 As ZaiFwTsukisuCalcLogic

            '画面の累計区分
            zaioutputRuiseki = outputRuiseki
            ' The flag and range are stored in fields before any helper runs, because
            ' MakeZandakaMeisaiData, Getkoseihi, SetKamokuZandakaData, MakeKurikoshiRiekiJoyokin
            ' and the other helpers read the fields, not their own arguments.
            zaitsukisuFrom = tsukisuFrom
            zaitsukisuTo = tsukisuTo
            ' Created fresh before ShoriChohyoOrderExData adds the rows it leaves out and before
            ' SetShisanhyoGensonSonshitu searches them, so each call sees only its own left-out
            ' rows.
            chohyoOrderExGData = New VZaiChohyoOrderExData()

            '補助科目取得
            Dim hojoKamokuDac As New ZaiHojoKamokuDac
            hojoKamokuData = hojoKamokuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            '出力スタイル取得
            Dim ouputStyleDac As New ZaiOutputStyleDac
            outputStyleData = ouputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
            ' The style set goes into the result before any early return, so even an error result
            ' carries it; only the first style row is used for every decision below.
            resultData.OutputStyleDs = outputStyleData
            outputStyleRow = outputStyleData.M_ZaiOutputStyle(0)

            '事務所情報データセット取得
            Dim jimushoInfoDac As New CmmJimushoInfoDac
            jimushoInfoData = jimushoInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

            ' The office data passes through ZaiFwCommonLogic.ClearJimushoName before
            ' GetHeaderData copies the first row's JimushoName into each header.
            ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)

            '1.帳票出力順取得
            Dim chohyoOderDac As New ZaiFw2VChohyoOrderExDac
            ' Report-order rows for this client. Each row is a report line placed by HyoKbn and
            ' GyoRenban that points through InyoKamokuNaibuID at an account (GyoKbn "0") or a
            ' total line (GyoKbn "2"); they are narrowed later by sJoken2 and
            ' ShoriChohyoOrderExData.
            chohyoOrderExData = chohyoOderDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, 1, Nothing, Nothing, 0)

            '2.勘定科目残高取得
            Dim zandakaLogic As New ZaiFw2ZandakaLogic()
            ' Argument 1 asks for the current period and 2, in the call below, for the previous
            ' period; the same convention runs through GetGokeiKamokuInfoFukugokanjo, GetTsukiInfo
            ' and the kiKbn parameters of the helpers. An empty table ends the build through
            ' MakeErrorResultData.
            kamokuZandakaData = zandakaLogic.CreateKanjoAndHojoZandakaTableEx(userContext, 1)
            If kamokuZandakaData Is Nothing OrElse 0 = kamokuZandakaData.C_ZaiKamokuZandaka.Count Then
                '情報が取得できない場合エラー扱いとする
                resultData = Me.MakeErrorResultData(resultData)
                Return resultData
            End If
            kamokuZandakaZenData = zandakaLogic.CreateKanjoAndHojoZandakaTableEx(userContext, 2)
            If kamokuZandakaZenData Is Nothing OrElse 0 = kamokuZandakaZenData.C_ZaiKamokuZandaka.Count Then
                '情報が取得できない場合エラー扱いとする
                resultData = Me.MakeErrorResultData(resultData)
                Return resultData
            End If

            '3.見出し科目外の科目の取得
            mishiteiKamokuListData = Me.MishiteiKamokuCheck(userContext, tsukisuFrom, tsukisuTo, kessanShiwake = 0, False, chohyoOrderExData, kamokuZandakaData)
            ' The two calls differ in the balance table and columns checked: current-period
            ' columns for the requested months, and previous-period columns limited to the
            ' period-end column when zenkiranKingaku is 1. kessanShiwake = 0 becomes isKessan
            ' True, which keeps the plain column names.
            zenkimatsuMishiteiKamokuListData = Me.MishiteiKamokuCheck(userContext, tsukisuFrom, tsukisuTo, kessanShiwake = 0, zenkiranKingaku = 1, chohyoOrderExData, kamokuZandakaZenData)
            resultData.MishiteiKamokuListDs = New Jalnorex.Ixvorio.Zai.Fw.Data.CZaiChohyoMishiteiKamokuListData
            ' Union on DataRows compares references, and the two lists come from different tables,
            ' so the same account can appear twice here; ToTable with distinct set to True over
            ' the three columns removes those repeats after the sort by code.
            Dim mishiteiListResults = mishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuList.Union(zenkimatsuMishiteiKamokuListData.C_ZaiChohyoMishiteiKamokuList).OrderBy(Function(listRow) listRow.KamokuCodeChar)
            ' CopyToDataTable throws on an empty sequence, so the merge is skipped when neither
            ' call returned a row, leaving an empty list in the result.
            If mishiteiListResults.Count > 0 Then
                resultData.MishiteiKamokuListDs.C_ZaiChohyoMishiteiKamokuList.Merge(mishiteiListResults.CopyToDataTable().DefaultView.ToTable(True, "KamokuNaibuID", "KamokuCodeChar", "KamokuHyojiName"))
            End If

            '4.合計科目残高取得
            gokeiKamokuZandakaData = zandakaLogic.GetGokeiKamokuInfoFukugokanjo(userContext, 1, outputStyleRow.NikiHikakuShisanhyoFukugokanjoKbn)
            If gokeiKamokuZandakaData Is Nothing OrElse 0 = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Count Then
                '情報が取得できない場合エラー扱いとする
                resultData = Me.MakeErrorResultData(resultData)
                Return resultData
            End If
            gokeiKamokuZandakaZenData = zandakaLogic.GetGokeiKamokuInfoFukugokanjo(userContext, 2, outputStyleRow.NikiHikakuShisanhyoFukugokanjoKbn)
            If gokeiKamokuZandakaZenData Is Nothing OrElse 0 = gokeiKamokuZandakaZenData.C_ZaiGokeiKamokuZandaka.Count Then
                '情報が取得できない場合エラー扱いとする
                resultData = Me.MakeErrorResultData(resultData)
                Return resultData
            End If

            '5.対象月数取得
            zaiFwTsukisuCalcLogic1 = New ZaiFwTsukisuCalcLogic
            tsukisuData = zaiFwTsukisuCalcLogic1.GetTsukiInfo(userContext, 1)
            '前期対象月数取得
            tsukisuZenData = zaiFwTsukisuCalcLogic1.GetTsukiInfo(userContext, 2)
            ' An empty previous-period month table ends the build in the same way as the empty
            ' balance tables above.
            If tsukisuZenData Is Nothing OrElse 0 = tsukisuZenData.C_ZaiTsukisu.Count Then
                '情報が取得できない場合エラー扱いとする
                resultData = Me.MakeErrorResultData(resultData)
                Return resultData
            End If

            '6.帳票出力順の抽出条件
            If taishakuOutput = 0 Then
                ' sJoken2 is a DataTable filter built from two choices. Example: taishakuOutput 1
                ' and sonnekiOutput 0 give "3 <= HyoKbn And HyoKbn <= 5 And ((GyoKbn =0 And
                ' KamokuShiyoKbn=1) Or (GyoKbn =2 And GokeiShiyoKbn=1))", keeping HyoKbn 3 to 5;
                ' taishakuOutput 0 with sonnekiOutput 1 keeps HyoKbn 1 and 2 only.
                sJoken2 = "1 <= HyoKbn And "
            ElseIf taishakuOutput = 1 Then
                sJoken2 = "3 <= HyoKbn And "
            End If
            If sonnekiOutput = 0 Then
                sJoken2 = sJoken2 & "HyoKbn <= 5 And "
            ElseIf sonnekiOutput = 1 Then
                sJoken2 = sJoken2 & " HyoKbn<= 2 And "
            End If
            ' Account lines need KamokuShiyoKbn 1 and total lines GokeiShiyoKbn 1; order rows with
            ' any other GyoKbn are removed by this filter before the detail loop sees them.
            sJoken2 = sJoken2 & "((GyoKbn =0 And KamokuShiyoKbn=1) Or (GyoKbn =2 And GokeiShiyoKbn=1))"

            '7.出力する月の件数を取得する
            kensuu = 0
            ' Example: months 4 to 6 in per-month mode give kensuu 3 and three datasets;
            ' cumulative mode gives kensuu 1 and a single pass that covers months 4 to 6 together.
            If outputRuiseki = 0 Then
                kensuu = tsukisuTo - tsukisuFrom + 1
            Else
                kensuu = 1
            End If

            ' kessan is appended to every amount column name read later, so "Zandaka" & 5 & kessan
            ' reads Zandaka5 when kessanShiwake is 0 and Zandaka5KessanNashi otherwise.
            If kessanShiwake = 0 Then
                kessan = ""
            Else
                kessan = "KessanNashi"
            End If

            '8.計算に使う科目の内部IDを取得
            gokeiKamokuLogic = New ZaiFwGokeiKamokuLogic()
            kanjoKamokuLogic = New ZaiFwKanjoKamokuLogic()
            ' naibuIDArray is positional: 0 FukugoKanjo, 1 KurikoshiRiekiJoyokin account, 2
            ' Shisan, 3 sales total, 4 to 10 the KurikoshiRiekiJoyokin to ShotokuKingakuBS totals,
            ' 11 TokiJunsoneki, 12 ShotokuKingakuPL, 13 ShokuchiKanjo, each -1 when not found.
            ' Later code reads fixed indices (0 and 13 for exclusion and errors, 2 and 3 for
            ' ratios, 2 and 9 for the balance check, 4 to 12 in MakeKurikoshiRiekiJoyokin), so
            ' every lookup must add exactly one entry in this order.
            naibuIDArray = New ArrayList
            '(0)複合勘定
            exportDataTemp = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "FukugoKanjo")
            ' Only the first matching row's ID is stored when the lookup returns several; a
            ' missing or empty result stores -1 so the index positions stay aligned.
            If Not exportDataTemp Is Nothing AndAlso exportDataTemp.M_ZaiKanjoKamoku.Count <> 0 Then
                naibuIDArray.Add(exportDataTemp.M_ZaiKanjoKamoku(0).KamokuNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If

            '(1)繰越利益剰余金（勘定科目）
            exportDataTemp = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KurikoshiRiekiJoyokin")
            If Not exportDataTemp Is Nothing AndAlso exportDataTemp.M_ZaiKanjoKamoku.Count <> 0 Then
                naibuIDArray.Add(exportDataTemp.M_ZaiKanjoKamoku(0).KamokuNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If

            '(2)資産計
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Shisan")
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If

            Dim basicInfoLogic As New ZaiFwBasicInfoLogic
            BarInfo = basicInfoLogic.GetBasicInfoData(userContext)
            ' GyoshuKbn "2" selects the JunUriageKei total as the sales denominator and any other
            ' value the JunUriage total; either way the ID lands at index 3.
            If BarInfo.M_ZaiBasicInfo(0).GyoshuKbn.Equals("2") Then
                '(3)純売上計
                gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
            Else
                '(3)純売上
                gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
            End If
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If

            '(4)繰越利益剰余金（合計科目）
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "KurikoshiRiekiJoyokin")
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If

            '(5)うち当期純損益
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UchiTokiJunSoneki")
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If
            '(6)その他利益剰余金
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EtcRiekiJoyokin")
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If
            '(7)利益剰余金
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "RiekiJoyokin")
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If
            '(8)純資産
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunShisan")
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If
            '(9)負債純資産
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Fusaijunsisan")
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If

            '(10)所得金額（貸借対照表）
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ShotokuKingakuBS")
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If
            '(11)当期純損益
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiJunsoneki")
            If Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If

            '(12)所得金額（損益計算書）
            gokeiKamokuDataTemp = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "ShotokuKingakuPL")
            ' Index 12 stays -1 unless Komonsaki.Kubun is 1, which keeps ShotokuKingakuPL out of
            ' MakeKurikoshiRiekiJoyokin for every other client.
            If userContext.Komonsaki.Kubun = 1 AndAlso Not gokeiKamokuDataTemp Is Nothing AndAlso gokeiKamokuDataTemp.M_ZaiGokeiKamoku.Count <> 0 Then
                naibuIDArray.Add(gokeiKamokuDataTemp.M_ZaiGokeiKamoku(0).GokeiNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If

            '(13)諸口勘定
            exportDataTemp = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "ShokuchiKanjo")
            If Not exportDataTemp Is Nothing AndAlso exportDataTemp.M_ZaiKanjoKamoku.Count <> 0 Then
                naibuIDArray.Add(exportDataTemp.M_ZaiKanjoKamoku(0).KamokuNaibuID)
            Else
                naibuIDArray.Add(-1)
            End If

            '出力月数分の出力データ
            ReDim HeaderData(kensuu - 1)
            ReDim MeisaiData(kensuu - 1)
            ReDim BalanceCheckData(kensuu - 1)
            ReDim errKbn(kensuu - 1)
            ' IsZero turns True once any detail row is added in any month and then decides
            ' OutputDataFlg; the four denominators are recomputed per month inside the loop.
            IsZero = False
            koseihiShisan = 0
            koseihiJunUriage = 0
            zen_koseihiShisan = 0
            zen_koseihiJunUriage = 0

            ' Applies sJoken2 and drops the lines excluded by the style, passing the FukugoKanjo
            ' (index 0) and ShokuchiKanjo (index 13) IDs. It reads the field chohyoOrderExData and
            ' outputStyleRow, so both must already be loaded.
            chohyoOrderExData = ShoriChohyoOrderExData(sJoken2, _
                                            NullReplace.NInt(naibuIDArray(0)), NullReplace.NInt(naibuIDArray(13)))

            '帳票出力順を表区分、行連番の順に並べ替える
            chohyoOrderExcopy = New VZaiChohyoOrderExData
            ' The filtered rows are re-imported sorted by HyoKbn then GyoRenban. The grouping in
            ' the detail loop depends on rows with the same pair being adjacent, and Clear
            ' followed by ImportRow reorders the table itself rather than only a returned array.
            chohyoOrderExcopy = chohyoOrderExData.Copy()
            chohyoOrderExRowSort = chohyoOrderExcopy.V_ZaiChohyoOrderEx.Select("", "HyoKbn,GyoRenban Asc")
            chohyoOrderExData.Clear()
            For sortIndex As Integer = 0 To chohyoOrderExRowSort.Length - 1
                chohyoOrderExData.V_ZaiChohyoOrderEx.ImportRow(chohyoOrderExRowSort(sortIndex))
            Next

            ' One pass per output month; in cumulative mode only E = 0 runs, so tsukisu equals
            ' tsukisuFrom.
            For E As Integer = 0 To kensuu - 1
                HeaderData(E) = New CZaiNikiHikakuShisanOutputHeaderData()
                MeisaiData(E) = New CZaiNikiHikakuShisanOutputMeisaiData()
                BalanceCheckData(E) = New CZaiBalanceCheckData()

                ' Example: tsukisuFrom 4 with E = 2 processes month 6.
                tsukisu = tsukisuFrom + E
                ' Example: per-month mode for month 5 checks Zandaka5, while cumulative mode over
                ' months 4 to 6 checks Zandaka6 for the balance and compound-account checks.
                If zaioutputRuiseki = RuisekiKbnNashi Then
                    tsukisuGensoTo = tsukisu
                ElseIf zaioutputRuiseki = RuisekiKbnRuiseki Then
                    tsukisuGensoTo = zaitsukisuTo
                End If

                '1.ヘッダデータ作成
                nikiHikakuShisanHeaderRow = HeaderData(E).C_ZaiNikiHikakuShisanOutputHeader.NewC_ZaiNikiHikakuShisanOutputHeaderRow()
                ' GetHeaderData fills dates, period text, client and office data and titles; the
                ' subtitle is then taken from the style with both half-width and full-width spaces
                ' removed.
                nikiHikakuShisanHeaderRow = Me.GetHeaderData(nikiHikakuShisanHeaderRow, tsukisu, tsukisuFrom, tsukisuTo, outputRuiseki, kingakuTanni, outputPattern, zenkiranKingaku, userContext)
                nikiHikakuShisanHeaderRow.ChohyoFukudai = Replace(Replace(outputStyleRow.ShosaiSeizogenkaHyodai, " ", ""), "　", "")

                HeaderData(E).C_ZaiNikiHikakuShisanOutputHeader.AddC_ZaiNikiHikakuShisanOutputHeaderRow(nikiHikakuShisanHeaderRow)

                '構成比の分母（当期：資産計、純売上）
                koseihiShisan = Me.Getkoseihi(NullReplace.NInt(naibuIDArray(2)), NullReplace.NInt(naibuIDArray(3)), tsukisu, 0, 1, zenkiranKingaku)
                ' Denominators for the composition ratios: shoriContents 0 reads the Shisan total
                ' (index 2), 1 the sales total (index 3), kiKbn 1 the current period and 2 the
                ' previous one. Getkoseihi overwrites the shared chohyoOrderExRow and
                ' gokeiKamokuZandakaDataRow, which the detail loop re-selects before reading them.
                koseihiJunUriage = Me.Getkoseihi(NullReplace.NInt(naibuIDArray(2)), NullReplace.NInt(naibuIDArray(3)), tsukisu, 1, 1, zenkiranKingaku)
                '構成比の分母（前期：資産計、純売上）
                zen_koseihiShisan = Me.Getkoseihi(NullReplace.NInt(naibuIDArray(2)), NullReplace.NInt(naibuIDArray(3)), tsukisu, 0, 2, zenkiranKingaku)
                zen_koseihiJunUriage = Me.Getkoseihi(NullReplace.NInt(naibuIDArray(2)), NullReplace.NInt(naibuIDArray(3)), tsukisu, 1, 2, zenkiranKingaku)

                '2.明細データセット行追加
                For J As Integer = 0 To chohyoOrderExData.V_ZaiChohyoOrderEx.Count - 1
                    '2.1行追加する。
                    nikiHikakuShisanMeisaiRow = MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai.NewC_ZaiNikiHikakuShisanOutputMeisaiRow()
                    nikiHikakuShisanMeisaiRow.HyoKbn = chohyoOrderExData.V_ZaiChohyoOrderEx(J).HyoKbn
                    '2.2帳票出力順行連番に行連番の値をセットする。
                    nikiHikakuShisanMeisaiRow.GyoRenban = chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoRenban
                    ' GyoKbn is a string on the order row and a number on the detail row; "0" and
                    ' "2" convert directly, "1" becomes 1, and any other value leaves GyoKbn
                    ' unset.
                    If chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("0") OrElse chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("2") Then
                        nikiHikakuShisanMeisaiRow.GyoKbn = NullReplace.NInt(chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn)
                    ElseIf chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("1") Then
                        nikiHikakuShisanMeisaiRow.GyoKbn = 1
                    End If

                    '勘定科目のときの勘定科目内部ID
                    If chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("0") Then
                        ' Only account lines keep the referenced account ID; that ID later gates
                        ' the sub-account detail, so total lines never get sub-account lines.
                        nikiHikakuShisanMeisaiRow.InyoKamokuNaibuID = NullReplace.NInt(chohyoOrderExData.V_ZaiChohyoOrderEx(J).InyoKamokuNaibuID)
                    Else
                        nikiHikakuShisanMeisaiRow.SetInyoKamokuNaibuIDNull()
                    End If

                    '2.3「名称カッコ区分」の値に対応する開きカッコをセットする。
                    Select Case chohyoOrderExData.V_ZaiChohyoOrderEx(J).NameKakkoKbn
                        ' NameKakkoKbn "1" to "3" pick a bracket pair, opened here and closed by
                        ' the matching Select below; "0" gives none and any other value leaves
                        ' both brackets unset.
                        Case "0"
                            nikiHikakuShisanMeisaiRow.Kakko1 = ""
                        Case "1"
                            nikiHikakuShisanMeisaiRow.Kakko1 = "【"
                        Case "2"
                            nikiHikakuShisanMeisaiRow.Kakko1 = "〔"
                        Case "3"
                            nikiHikakuShisanMeisaiRow.Kakko1 = "（"
                    End Select

                    ' The name comes from the account or total name when NameKbn is "0" and from
                    ' ShiteiHyojiNameH when it is "1", with ASCII and full-width spaces stripped;
                    ' for account lines the balance row's name replaces it further down.
                    If chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("0") Then
                        '2.4「科目名区分」が「0」の場合、科目表示名をセットする。
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(J).NameKbn.Equals("0") Then
                            nikiHikakuShisanMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExData.V_ZaiChohyoOrderEx(J).KamokuHyojiName, " ", ""), "　", "")
                            '「科目名区分」が「1」（指定）の場合、指定表示名をセットする。
                        ElseIf chohyoOrderExData.V_ZaiChohyoOrderEx(J).NameKbn.Equals("1") Then
                            nikiHikakuShisanMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExData.V_ZaiChohyoOrderEx(J).ShiteiHyojiNameH, " ", ""), "　", "")
                        End If
                    ElseIf chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("2") Then
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(J).NameKbn.Equals("0") Then
                            nikiHikakuShisanMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExData.V_ZaiChohyoOrderEx(J).GokeiHyojiName, " ", ""), "　", "")
                            '「科目名区分」が「1」（指定）の場合、指定表示名をセットする。
                        ElseIf chohyoOrderExData.V_ZaiChohyoOrderEx(J).NameKbn.Equals("1") Then
                            nikiHikakuShisanMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExData.V_ZaiChohyoOrderEx(J).ShiteiHyojiNameH, " ", ""), "　", "")
                        End If
                    End If
                    ' The sub-account name is null on every line whose order row is not GyoKbn
                    ' "1".
                    If Not chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("1") Then
                        nikiHikakuShisanMeisaiRow.SetHojoNameNull()
                    End If
                    '2.5「名称カッコ区分」の値に対応する閉じカッコをセットする。
                    Select Case chohyoOrderExData.V_ZaiChohyoOrderEx(J).NameKakkoKbn
                        Case "0"
                            nikiHikakuShisanMeisaiRow.Kakko2 = ""
                        Case "1"
                            nikiHikakuShisanMeisaiRow.Kakko2 = "】"
                        Case "2"
                            nikiHikakuShisanMeisaiRow.Kakko2 = "〕"
                        Case "3"
                            nikiHikakuShisanMeisaiRow.Kakko2 = "）"
                    End Select

                    '2.6勘定科目の場合、科目コードをセットする。
                    If chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("0") Then
                        ' The account code is copied only for account lines; the balance row may
                        ' later replace it with "****" or with a merged group's representative
                        ' code.
                        nikiHikakuShisanMeisaiRow.KamokuCode = NullReplace.NStr(chohyoOrderExData.V_ZaiChohyoOrderEx(J).KamokuCode)
                    Else
                        nikiHikakuShisanMeisaiRow.SetKamokuCodeNull()
                    End If

                    '2.7同じ表区分・行連番の行をまとめて残高を取得する。
                    If J = 0 OrElse _
                        (chohyoOrderExData.V_ZaiChohyoOrderEx(J - 1).HyoKbn <> chohyoOrderExData.V_ZaiChohyoOrderEx(J).HyoKbn) OrElse _
                        (chohyoOrderExData.V_ZaiChohyoOrderEx(J - 1).GyoRenban <> chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoRenban) Then

                        ' At the first row of a group (J = 0, or HyoKbn or GyoRenban differs from
                        ' the previous row) all rows with that pair go into the shared
                        ' chohyoOrderExRow. J then jumps to the last row of the group so the For
                        ' loop resumes after it. Example: rows 3, 4 and 5 share a pair, so at J =
                        ' 3 the group has three rows, J becomes 5 and the next pass starts at 6;
                        ' the attributes read below then come from row 5.
                        chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select("HyoKbn = " & chohyoOrderExData.V_ZaiChohyoOrderEx(J).HyoKbn & _
                                    "And GyoRenban =" & chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoRenban, "HyoKbn,GyoRenban Asc")

                        If chohyoOrderExRow.Length = 0 Then
                            meisaiExistFlg = False
                        Else
                            meisaiExistFlg = True
                            ' GetZandakaData receives the month number as its kensuu argument and
                            ' leaves its results in kamokuZandakaDataRow, kamokuZandakaDataZenRow
                            ' and the total-line row fields read below.
                            Me.GetZandakaData(tsukisu, zenkiranKingaku, nikiHikakuShisanMeisaiRow)

                            J = J + (chohyoOrderExRow.Length - 1)
                        End If
                    Else
                        meisaiExistFlg = False
                    End If

                    If meisaiExistFlg Then
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("0") OrElse chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("1") Then
                            ' The previous-period row is passed as Nothing when the group has
                            ' none, and MakeZandakaMeisaiData then shows a comparison balance of
                            ' 0.
                            If Not kamokuZandakaDataRow Is Nothing AndAlso 0 <> kamokuZandakaDataRow.Length Then
                                ' KamokuCode -9999 marks a merged group whose code is hidden, so
                                ' the line shows "****" and loses its account ID, which also skips
                                ' its sub-account detail. RowError "CodeChanged" marks a row whose
                                ' code SetKamokuZandakaData replaced, and that code is copied onto
                                ' the line.
                                If kamokuZandakaDataRow(0).KamokuCode = -9999 Then
                                    '科目コードが-9999で取得された場合、科目コードに"****"を出力する。
                                    nikiHikakuShisanMeisaiRow.SetInyoKamokuNaibuIDNull()
                                    nikiHikakuShisanMeisaiRow.KamokuCode = "****"
                                ElseIf kamokuZandakaDataRow(0).RowError = "CodeChanged" Then
                                    '科目コードを勘定科目残高情報の科目コードにセットする
                                    nikiHikakuShisanMeisaiRow.KamokuCode = NullReplace.NStr(kamokuZandakaDataRow(0).KamokuCode)
                                End If
                                '科目名を勘定科目残高情報の科目表示名にセットする。
                                nikiHikakuShisanMeisaiRow.KamokuName = kamokuZandakaDataRow(0).KamokuHyojiName
                                '勘定科目残高情報設定処理（MakeZandakaMeisaiData)を行う。
                                nikiHikakuShisanMeisaiRow = Me.MakeZandakaMeisaiData(tsukisu, zenkiranKingaku, chohyoOrderExData.V_ZaiChohyoOrderEx(J), kamokuZandakaDataRow(0), If(kamokuZandakaDataZenRow Is Nothing OrElse kamokuZandakaDataZenRow.Length = 0, Nothing, kamokuZandakaDataZenRow(0)), nikiHikakuShisanMeisaiRow)
                            End If
                        ElseIf chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("2") Then
                            ' Total lines take their amounts from index 0 of the current and
                            ' previous total-line rows selected by GetZandakaData, with the order
                            ' row supplying the display and sign settings.
                            If Not gokeiKamokuZandakaDataRow Is Nothing AndAlso 0 <> gokeiKamokuZandakaDataRow.Length Then
                                '合計科目残高情報設定処理（MakeZandakaMeisaiData)を行う。
                                nikiHikakuShisanMeisaiRow = Me.MakeZandakaMeisaiData(tsukisu, zenkiranKingaku, chohyoOrderExData.V_ZaiChohyoOrderEx(J), gokeiKamokuZandakaDataRow(0), gokeiKamokuZandakaZenDataRow(0), nikiHikakuShisanMeisaiRow)
                            End If
                        End If

                        ' Composition ratios apply to account and total lines only. HyoKbn 1 and 2
                        ' divide by the Shisan total, 3 to 5 by sales, and a zero current
                        ' denominator zeroes both ratios. Example: balance 2,500,000 against
                        ' 10,000,000 gives 25; 1,000,000 against 3,000,000 gives 33.333…, cut to
                        ' 33.33 by RoundDown with two places below.
                        If (chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("0") OrElse chohyoOrderExData.V_ZaiChohyoOrderEx(J).GyoKbn.Equals("2")) Then
                            If chohyoOrderExData.V_ZaiChohyoOrderEx(J).HyoKbn = 1 OrElse chohyoOrderExData.V_ZaiChohyoOrderEx(J).HyoKbn = 2 Then
                                '構成比＝残高÷資産計×１００
                                If koseihiShisan <> 0 Then
                                    nikiHikakuShisanMeisaiRow.Hiritsu1 = (nikiHikakuShisanMeisaiRow.Zandaka / koseihiShisan) * 100

                                    ' A zero previous-period denominator zeroes only the
                                    ' previous-period ratio, which is computed from
                                    ' ZennenDogetsuZandaka.
                                    If zen_koseihiShisan = 0 Then
                                        nikiHikakuShisanMeisaiRow.Hiritsu2 = 0
                                    Else
                                        nikiHikakuShisanMeisaiRow.Hiritsu2 = (nikiHikakuShisanMeisaiRow.ZennenDogetsuZandaka / zen_koseihiShisan) * 100
                                    End If
                                Else
                                    nikiHikakuShisanMeisaiRow.Hiritsu1 = 0
                                    nikiHikakuShisanMeisaiRow.Hiritsu2 = 0
                                End If
                            ElseIf (3 <= chohyoOrderExData.V_ZaiChohyoOrderEx(J).HyoKbn AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(J).HyoKbn <= 5) Then
                                '構成比＝残高÷純売上×１００
                                If koseihiJunUriage <> 0 Then
                                    nikiHikakuShisanMeisaiRow.Hiritsu1 = (nikiHikakuShisanMeisaiRow.Zandaka / koseihiJunUriage) * 100
                                    If zen_koseihiJunUriage = 0 Then
                                        nikiHikakuShisanMeisaiRow.Hiritsu2 = 0
                                    Else
                                        nikiHikakuShisanMeisaiRow.Hiritsu2 = (nikiHikakuShisanMeisaiRow.ZennenDogetsuZandaka / zen_koseihiJunUriage) * 100
                                    End If
                                Else
                                    nikiHikakuShisanMeisaiRow.Hiritsu1 = 0
                                    nikiHikakuShisanMeisaiRow.Hiritsu2 = 0
                                End If
                            End If
                            '構成比項目小数点第２位表示
                            nikiHikakuShisanMeisaiRow.Hiritsu1 = RoundDown(nikiHikakuShisanMeisaiRow.Hiritsu1, 2)
                            nikiHikakuShisanMeisaiRow.Hiritsu2 = RoundDown(nikiHikakuShisanMeisaiRow.Hiritsu2, 2)
                            ' A ratio of 10000 or more, for example a balance 120 times its
                            ' denominator, is shown as 9999.99.
                            If 10000 <= nikiHikakuShisanMeisaiRow.Hiritsu1 Then
                                nikiHikakuShisanMeisaiRow.Hiritsu1 = NullReplace.NDec(9999.99)
                            End If
                            If 10000 <= nikiHikakuShisanMeisaiRow.Hiritsu2 Then
                                nikiHikakuShisanMeisaiRow.Hiritsu2 = NullReplace.NDec(9999.99)
                            End If
                        End If

                        ' The underline code comes from the last order row of the group, since J
                        ' now points there.
                        nikiHikakuShisanMeisaiRow.KasenKbn = NullReplace.NInt(chohyoOrderExData.V_ZaiChohyoOrderEx(J).KasenKbn)
                        nikiHikakuShisanMeisaiRow.AmikakeKbn = NullReplace.NInt(chohyoOrderExData.V_ZaiChohyoOrderEx(J).KasenKbn)

                        ' chohyoOrderExRowC must be set before MakeKurikoshiRiekiJoyokin, which
                        ' compares its InyoKamokuNaibuID with indices 4 to 10 of naibuIDArray, and
                        ' the sub-account filter below reads it again.
                        meisaiExistFlg = False
                        chohyoOrderExRowC = chohyoOrderExData.V_ZaiChohyoOrderEx(J)
                        nikiHikakuShisanMeisaiRow = Me.MakeKurikoshiRiekiJoyokin(tsukisu, naibuIDArray, nikiHikakuShisanMeisaiRow)
                        ' With NikiHikakuShisanhyoZandakaNashiKamokuKbn False, a line whose six
                        ' amounts are all zero is not added and meisaiExistFlg stays False, which
                        ' also suppresses its sub-account lines; with the flag True every line is
                        ' added. The test runs on yen amounts, so a 400 yen line is kept even
                        ' though it shows 0 in thousands.
                        If outputStyleRow.NikiHikakuShisanhyoZandakaNashiKamokuKbn = False Then
                            If (nikiHikakuShisanMeisaiRow.ZengetsuZandaka = 0 AndAlso nikiHikakuShisanMeisaiRow.Karikata = 0 AndAlso nikiHikakuShisanMeisaiRow.Kashikata = 0 AndAlso nikiHikakuShisanMeisaiRow.Zandaka = 0 AndAlso nikiHikakuShisanMeisaiRow.ZennenDogetsuZandaka = 0 AndAlso nikiHikakuShisanMeisaiRow.Zogengaku = 0) Then
                                meisaiExistFlg = False
                            Else
                                MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai.AddC_ZaiNikiHikakuShisanOutputMeisaiRow(nikiHikakuShisanMeisaiRow)
                                meisaiExistFlg = True
                            End If
                        Else
                            MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai.AddC_ZaiNikiHikakuShisanOutputMeisaiRow(nikiHikakuShisanMeisaiRow)
                            meisaiExistFlg = True
                        End If

                        '千円単位の場合
                        If kingakuTanni = 1 Then
                            ' The row is already in the table, so dividing its amounts here
                            ' changes the stored line; ratios were computed earlier from yen
                            ' amounts. Example: 1,234,567 becomes 1,234.
                            nikiHikakuShisanMeisaiRow.ZengetsuZandaka = RoundDown(nikiHikakuShisanMeisaiRow.ZengetsuZandaka / 1000, 0)
                            nikiHikakuShisanMeisaiRow.Karikata = RoundDown(nikiHikakuShisanMeisaiRow.Karikata / 1000, 0)
                            nikiHikakuShisanMeisaiRow.Kashikata = RoundDown(nikiHikakuShisanMeisaiRow.Kashikata / 1000, 0)
                            nikiHikakuShisanMeisaiRow.Zandaka = RoundDown(nikiHikakuShisanMeisaiRow.Zandaka / 1000, 0)
                            nikiHikakuShisanMeisaiRow.ZennenDogetsuZandaka = RoundDown(nikiHikakuShisanMeisaiRow.ZennenDogetsuZandaka / 1000, 0)
                            nikiHikakuShisanMeisaiRow.Zogengaku = RoundDown(nikiHikakuShisanMeisaiRow.Zogengaku / 1000, 0)
                        End If

                        If (meisaiExistFlg = True And IsZero = False) Then
                            'データあり
                            IsZero = True
                        End If
                    End If

                    '補助科目の明細
                    If outputStyleRow.NikiHikakuShisanhyoHojoMeisaiKbn AndAlso Not nikiHikakuShisanMeisaiRow.IsInyoKamokuNaibuIDNull() AndAlso nikiHikakuShisanMeisaiRow.InyoKamokuNaibuID <> 0 Then
                        ' Sub-account lines follow an account line only when the style asks for
                        ' them, the line was added, and it still has a non-zero account ID; "****"
                        ' lines have a null ID and get none.
                        If meisaiExistFlg Then
                            ' Current-period rows of the account that carry a sub-account ID drive
                            ' the sub-lines, in sub-account code order; the previous-period row is
                            ' matched by sub-account ID and used only when exactly one matches,
                            ' otherwise the comparison balance shows 0.
                            kamokuZandakaDataRowH = kamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND (HojoNaibuID IS NOT NULL)", nikiHikakuShisanMeisaiRow.InyoKamokuNaibuID), "HojoCode ASC")
                            If Not kamokuZandakaDataRowH Is Nothing AndAlso 0 < kamokuZandakaDataRowH.Length Then
                                For H As Integer = 0 To kamokuZandakaDataRowH.Length - 1
                                    kamokuZandakaDataRowZenH = kamokuZandakaZenData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0} AND HojoNaibuID  = {1}", nikiHikakuShisanMeisaiRow.InyoKamokuNaibuID, kamokuZandakaDataRowH(H).HojoNaibuID), "HojoCode ASC")

                                    '補助明細データセット行追加
                                    nikiHikakuShisanMeisaiRowH = MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai.NewC_ZaiNikiHikakuShisanOutputMeisaiRow()
                                    ' MakeMeisaiHojoData copies layout from the parent line and
                                    ' names from the balance row, then MakeZandakaMeisaiData fills
                                    ' amounts using the parent's order row, so the same
                                    ' HasseiHyogenKbn and sign settings apply. These rows come
                                    ' straight from the balance table, without the GensonSonshitsu
                                    ' folding or group merging used for the parent.
                                    nikiHikakuShisanMeisaiRowH = MakeMeisaiHojoData(tsukisu, zenkiranKingaku, chohyoOrderExData.V_ZaiChohyoOrderEx(J).HasseiHyogenKbn, kamokuZandakaDataRowH(H), nikiHikakuShisanMeisaiRowH, nikiHikakuShisanMeisaiRow)

                                    If kamokuZandakaDataRowZenH.Length = 1 Then
                                        nikiHikakuShisanMeisaiRowH = MakeZandakaMeisaiData(tsukisu, zenkiranKingaku, chohyoOrderExData.V_ZaiChohyoOrderEx(J), kamokuZandakaDataRowH(H), kamokuZandakaDataRowZenH(0), nikiHikakuShisanMeisaiRowH)
                                    Else
                                        nikiHikakuShisanMeisaiRowH = MakeZandakaMeisaiData(tsukisu, zenkiranKingaku, chohyoOrderExData.V_ZaiChohyoOrderEx(J), kamokuZandakaDataRowH(H), Nothing, nikiHikakuShisanMeisaiRowH)
                                    End If

                                    ' Three tests decide whether a sub-line is printed. The first:
                                    ' with NikiHikakuShisanhyoZandakaNashiHojoKbn False, a line
                                    ' whose six amounts are all zero is hidden.
                                    If outputStyleRow.NikiHikakuShisanhyoZandakaNashiHojoKbn = False Then
                                        If nikiHikakuShisanMeisaiRowH.ZengetsuZandaka = 0 AndAlso nikiHikakuShisanMeisaiRowH.Karikata = 0 AndAlso nikiHikakuShisanMeisaiRowH.Kashikata = 0 AndAlso nikiHikakuShisanMeisaiRowH.Zandaka = 0 AndAlso nikiHikakuShisanMeisaiRowH.ZennenDogetsuZandaka = 0 AndAlso nikiHikakuShisanMeisaiRowH.Zogengaku = 0 Then
                                            meisaiExistFlg = False
                                        Else
                                            meisaiExistFlg = True
                                        End If
                                    Else
                                        meisaiExistFlg = True
                                    End If

                                    '補助未設定コードで金額がない場合は出力しない
                                    If meisaiExistFlg AndAlso nikiHikakuShisanMeisaiRowH.HojoCode.Equals("ZZZZZ") AndAlso nikiHikakuShisanMeisaiRowH.Karikata = 0 AndAlso nikiHikakuShisanMeisaiRowH.Kashikata = 0 AndAlso nikiHikakuShisanMeisaiRowH.Zandaka = 0 AndAlso nikiHikakuShisanMeisaiRowH.ZennenDogetsuZandaka = 0 AndAlso nikiHikakuShisanMeisaiRowH.Zogengaku = 0 Then
                                        ' A sub-account code "ZZZZZ" line with zero debit, credit,
                                        ' balance, comparison balance and change is hidden; its
                                        ' previous-month balance is not part of this test.
                                        meisaiExistFlg = False
                                    End If

                                    '補助内部IDが0で補助の空白行を使用しない場合は出力しない
                                    outputHojoMisetteiCode = True
                                    ' A sub-account ID of 0 with zero amounts is hidden unless the
                                    ' order row's KamokuSpaceHojoShiyoKbn is True;
                                    ' outputHojoMisetteiCode records this so the override below
                                    ' cannot bring the line back.
                                    If kamokuZandakaDataRowH(H).HojoNaibuID = 0 AndAlso chohyoOrderExRowC.KamokuSpaceHojoShiyoKbn = False AndAlso _
                                        nikiHikakuShisanMeisaiRowH.Karikata = 0 AndAlso nikiHikakuShisanMeisaiRowH.Kashikata = 0 AndAlso nikiHikakuShisanMeisaiRowH.Zandaka = 0 AndAlso nikiHikakuShisanMeisaiRowH.ZennenDogetsuZandaka = 0 AndAlso nikiHikakuShisanMeisaiRowH.Zogengaku = 0 Then
                                        outputHojoMisetteiCode = False
                                        meisaiExistFlg = False
                                    End If

                                    ' A line hidden only by the zero or "ZZZZZ" tests is still
                                    ' printed when NikiHikakuShisanhyoZandakaNashiHojoKbn is True;
                                    ' a line hidden by the ID 0 test stays hidden. Unlike the
                                    ' parent, the thousand-yen division here runs before the row
                                    ' is added.
                                    If meisaiExistFlg = True OrElse (outputStyleRow.NikiHikakuShisanhyoZandakaNashiHojoKbn = True AndAlso outputHojoMisetteiCode <> False) Then
                                        If kingakuTanni = 1 Then
                                            nikiHikakuShisanMeisaiRowH.ZengetsuZandaka = RoundDown(nikiHikakuShisanMeisaiRowH.ZengetsuZandaka / 1000, 0)
                                            nikiHikakuShisanMeisaiRowH.Karikata = RoundDown(nikiHikakuShisanMeisaiRowH.Karikata / 1000, 0)
                                            nikiHikakuShisanMeisaiRowH.Kashikata = RoundDown(nikiHikakuShisanMeisaiRowH.Kashikata / 1000, 0)
                                            nikiHikakuShisanMeisaiRowH.Zandaka = RoundDown(nikiHikakuShisanMeisaiRowH.Zandaka / 1000, 0)
                                            nikiHikakuShisanMeisaiRowH.ZennenDogetsuZandaka = RoundDown(nikiHikakuShisanMeisaiRowH.ZennenDogetsuZandaka / 1000, 0)
                                            nikiHikakuShisanMeisaiRowH.Zogengaku = RoundDown(nikiHikakuShisanMeisaiRowH.Zogengaku / 1000, 0)
                                        End If
                                        MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai.AddC_ZaiNikiHikakuShisanOutputMeisaiRow(nikiHikakuShisanMeisaiRowH)
                                    End If
                                Next
                            End If
                        End If
                    End If
                Next

                '下の行の下線区分が大きい場合は引き継ぐ
                For k As Integer = 0 To MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai.Count - 2
                    ' Each line takes the larger of its own KasenKbn and that of the next line,
                    ' compared with the next line's value before it changes. Example: codes 0, 0,
                    ' 3 become 0, 3, 3, and codes 0, 2, 1 become 2, 2, 1.
                    Kasen4 = MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai(k).KasenKbn
                    If Kasen4 < MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai(k + 1).KasenKbn Then
                        MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai(k).KasenKbn = MeisaiData(E).C_ZaiNikiHikakuShisanOutputMeisai(k + 1).KasenKbn
                    End If
                Next
                '3.バランスチェックテーブル行作成
                balancecheckRow = BalanceCheckData(E).C_ZaiBalanceCheck.NewC_ZaiBalanceCheckRow
                ' The balance check compares the Shisan total (index 2) with the Fusaijunsisan
                ' total (index 9) at tsukisuGensoTo. MakebalanceCheck calls GetSeifuKingaku, which
                ' reads whichever order group the detail loop left in chohyoOrderExRow.
                balancecheckRow = Me.MakebalanceCheck(tsukisuGensoTo, NullReplace.NInt(naibuIDArray(2)), NullReplace.NInt(naibuIDArray(9)), balancecheckRow)
                BalanceCheckData(E).C_ZaiBalanceCheck.AddC_ZaiBalanceCheckRow(balancecheckRow)

                '4.複合勘定処理設定判定
                '複合勘定処理設定が「しない」の場合、複合勘定・諸口勘定に残高があればエラーとする。
                If outputStyleRow.NikiHikakuShisanhyoFukugokanjoKbn = False Then
                    ' With compound processing off, the compound (index 0) and sundry (index 13)
                    ' account rows are selected by account ID in both periods, with no sub-account
                    ' condition; when neither selection finds a row, errKbn(E) is 0.
                    kamokuZandakaDataRow1 = kamokuZandakaData.C_ZaiKamokuZandaka.Select("KamokuNaibuID =" & NullReplace.NInt(naibuIDArray(0)))
                    kamokuZandakaDataRow2 = kamokuZandakaZenData.C_ZaiKamokuZandaka.Select("KamokuNaibuID =" & NullReplace.NInt(naibuIDArray(0)))
                    kamokuZandakaDataRow3 = kamokuZandakaData.C_ZaiKamokuZandaka.Select("KamokuNaibuID =" & NullReplace.NInt(naibuIDArray(13)))
                    kamokuZandakaDataRow4 = kamokuZandakaZenData.C_ZaiKamokuZandaka.Select("KamokuNaibuID =" & NullReplace.NInt(naibuIDArray(13)))

                    If (Not kamokuZandakaDataRow1 Is Nothing AndAlso 0 < kamokuZandakaDataRow1.Length) OrElse _
                       (Not kamokuZandakaDataRow2 Is Nothing AndAlso 0 < kamokuZandakaDataRow2.Length) OrElse _
                       (Not kamokuZandakaDataRow3 Is Nothing AndAlso 0 < kamokuZandakaDataRow3.Length) OrElse _
                       (Not kamokuZandakaDataRow4 Is Nothing AndAlso 0 < kamokuZandakaDataRow4.Length) Then

                        ' Only the first row of each selection is tested, at the tsukisuGensoTo
                        ' column with the kessan suffix; any non-zero balance in either period
                        ' sets errKbn(E) to 1.
                        If (kamokuZandakaDataRow1.Length <> 0 AndAlso _
                            NullReplace.NDec(kamokuZandakaDataRow1(0).Item("Zandaka" & tsukisuGensoTo.ToString() & kessan.ToString())) <> 0) OrElse _
                           (kamokuZandakaDataRow2.Length <> 0 AndAlso _
                            NullReplace.NDec(kamokuZandakaDataRow2(0).Item("Zandaka" & tsukisuGensoTo.ToString() & kessan.ToString())) <> 0) OrElse _
                           (kamokuZandakaDataRow3.Length <> 0 AndAlso _
                            NullReplace.NDec(kamokuZandakaDataRow3(0).Item("Zandaka" & tsukisuGensoTo.ToString() & kessan.ToString())) <> 0) OrElse _
                           (kamokuZandakaDataRow4.Length <> 0 AndAlso _
                            NullReplace.NDec(kamokuZandakaDataRow4(0).Item("Zandaka" & tsukisuGensoTo.ToString() & kessan.ToString())) <> 0) Then
                            errKbn(E) = 1
                            Continue For
                        Else
                            errKbn(E) = 0
                        End If
                    Else
                        errKbn(E) = 0
                    End If
                Else
                    errKbn(E) = 0
                End If
            Next

            ' Only when some month added a line does the result carry the per-month arrays;
            ' otherwise OutputDataFlg is False and the caller gets the style and the list merged
            ' from MishiteiKamokuCheck that were set earlier.
            If IsZero = False Then
                resultData.OutputDataFlg = False
            Else
                resultData.OutputDataFlg = True
                ' The month arrays are handed to the result as built; hanbaiIppankanriOutput is
                ' passed through unchanged.
                resultData.OutputStyleDs = outputStyleData
                resultData.NikiHikakuShisanhyoOutputHeaderDs = HeaderData
                resultData.NikiHikakuShisanhyoOutputMeisaiDs = MeisaiData
                resultData.BalanceCheckDs = BalanceCheckData
                resultData.FukugoErrKbn = errKbn
                resultData.HanbaiIppankanriKbn = hanbaiIppankanriOutput
            End If

            Return resultData
        Finally
            ' Six fields are cleared here; the others, such as chohyoOrderExGData, the
            ' previous-period tables and the month tables, keep their values until the next call
            ' overwrites them.
            chohyoOrderExData = Nothing
            chohyoOrderExRow = Nothing
            kamokuZandakaData = Nothing
            kamokuZandakaDataRow = Nothing
            gokeiKamokuZandakaData = Nothing
            gokeiKamokuZandakaDataRow = Nothing
        End Try
    End Function

    ''' <summary>
    ''' Fills the layout of one sub-account line from its parent detail row and the sub-account
    ''' balance row: the parent's HyoKbn, GyoRenban, brackets and line codes, GyoKbn 1, no account
    ''' name or code, both ratios 0, and the sub-account name and code from the balance row. Amounts
    ''' are left for MakeZandakaMeisaiData, which CreateReportData calls next.
    ''' </summary>
    Private Function MakeMeisaiHojoData( _
        ByVal tsukisu As Integer _
        , ByVal zenkiranKingaku As Integer _
        , ByVal hasseiHyogenKbn As String _
        , ByVal kamokuZandakaDataRowH As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
        , ByVal nikiHikakuShisanMeisaiRowH As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow _
        , ByVal nikiHikakuShisanMeisaiRow As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow _
    ) As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
        Dim tsukisuFrom As Integer
        Dim tsukisuTo As Integer
        If zaioutputRuiseki.Equals(RuisekiKbnNashi) Then
            tsukisuFrom = tsukisu
            tsukisuTo = tsukisu
        ElseIf zaioutputRuiseki.Equals(RuisekiKbnRuiseki) Then
            tsukisuFrom = tsukisu
            tsukisuTo = zaitsukisuTo
        End If

        '1.表区分、行連番を親の行からセットし、行区分に「１（補助）」をセットする。
        nikiHikakuShisanMeisaiRowH.HyoKbn = nikiHikakuShisanMeisaiRow.HyoKbn
        nikiHikakuShisanMeisaiRowH.GyoRenban = nikiHikakuShisanMeisaiRow.GyoRenban
        nikiHikakuShisanMeisaiRowH.GyoKbn = 1
        '2.開きカッコを親の行からセットする。
        nikiHikakuShisanMeisaiRowH.Kakko1 = nikiHikakuShisanMeisaiRow.Kakko1
        '3.科目名は出力しない。
        nikiHikakuShisanMeisaiRowH.SetKamokuNameNull()
        '4.閉じカッコを親の行からセットする。
        nikiHikakuShisanMeisaiRowH.Kakko2 = nikiHikakuShisanMeisaiRow.Kakko2
        nikiHikakuShisanMeisaiRowH.SetKamokuCodeNull()
        '5.構成比１項目に0をセットする。
        nikiHikakuShisanMeisaiRowH.Hiritsu1 = 0
        '6.構成比２項目に0をセットする。
        nikiHikakuShisanMeisaiRowH.Hiritsu2 = 0
        '7.下線区分、網掛区分を親の行からセットする。
        nikiHikakuShisanMeisaiRowH.KasenKbn = nikiHikakuShisanMeisaiRow.KasenKbn
        nikiHikakuShisanMeisaiRowH.AmikakeKbn = nikiHikakuShisanMeisaiRow.AmikakeKbn
        '8.補助名に勘定科目残高情報の補助表示名をセットする。
        nikiHikakuShisanMeisaiRowH.HojoName = kamokuZandakaDataRowH.HojoHyojiName
        '9.補助コードに勘定科目残高情報の補助コードをセットする。
        nikiHikakuShisanMeisaiRowH.HojoCode = kamokuZandakaDataRowH.HojoCode
        Return nikiHikakuShisanMeisaiRowH
    End Function

    ''' <summary>
    ''' For an order line whose referenced ID matches one of indices 4 to 10 of naibuIDArray,
    ''' replaces the debit and credit occurrences contributed by the TokiJunsoneki total (index 11)
    ''' and, when present, the ShotokuKingakuPL total (index 12) with their net difference. It reads
    ''' the current-period total table, chohyoOrderExRowC and kessan; lines that match nothing come
    ''' back unchanged.
    ''' </summary>
    Private Function MakeKurikoshiRiekiJoyokin( _
        ByVal tsukisu As Integer _
            , ByVal naibuIDArray As ArrayList _
            , ByVal meisaiRow As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow) As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
        Dim HitOrNot As Boolean
        HitOrNot = False
        Dim BalanceKaridata As Decimal = 0
        Dim BalanceKashidata As Decimal = 0

        '当期純損益の発生額
        If NullReplace.NInt(naibuIDArray(11)) <> -1 Then
            ' Per-month mode reads one month's occurrence columns, cumulative mode sums
            ' zaitsukisuFrom to zaitsukisuTo; a missing total (-1) or a total without a row adds
            ' nothing.
            Dim tokiJunsonekiRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

            ' Only the first matching total row is read.
            tokiJunsonekiRows = Me.gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", naibuIDArray(11)))
            If 0 < tokiJunsonekiRows.Length Then
                If zaioutputRuiseki.Equals(RuisekiKbnNashi) Then
                    BalanceKaridata = NullReplace.NDec(tokiJunsonekiRows(0).Item(String.Format("KarikataHasseiGaku{0}{1}", tsukisu, kessan)))
                    BalanceKashidata = NullReplace.NDec(tokiJunsonekiRows(0).Item(String.Format("KashikataHasseiGaku{0}{1}", tsukisu, kessan)))
                ElseIf zaioutputRuiseki.Equals(RuisekiKbnRuiseki) Then
                    For tu As Integer = zaitsukisuFrom To zaitsukisuTo
                        BalanceKaridata = BalanceKaridata + NullReplace.NDec(tokiJunsonekiRows(0).Item(String.Format("KarikataHasseiGaku{0}{1}", tu, kessan)))
                        BalanceKashidata = BalanceKashidata + NullReplace.NDec(tokiJunsonekiRows(0).Item(String.Format("KashikataHasseiGaku{0}{1}", tu, kessan)))
                    Next
                End If
            End If
        End If

        '所得金額（損益計算書）の発生額
        If NullReplace.NInt(naibuIDArray(12)) <> -1 Then
            Dim shotokuKingakuRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

            ' ShotokuKingakuPL occurrences are added on top of TokiJunsoneki's, so both reach the
            ' adjustment as one debit sum and one credit sum.
            shotokuKingakuRows = Me.gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", naibuIDArray(12)))
            If 0 < shotokuKingakuRows.Length Then
                If zaioutputRuiseki.Equals(RuisekiKbnNashi) Then
                    BalanceKaridata = BalanceKaridata + NullReplace.NDec(shotokuKingakuRows(0).Item(String.Format("KarikataHasseiGaku{0}{1}", tsukisu, kessan)))
                    BalanceKashidata = BalanceKashidata + NullReplace.NDec(shotokuKingakuRows(0).Item(String.Format("KashikataHasseiGaku{0}{1}", tsukisu, kessan)))
                ElseIf zaioutputRuiseki.Equals(RuisekiKbnRuiseki) Then
                    For tu As Integer = zaitsukisuFrom To zaitsukisuTo
                        BalanceKaridata = BalanceKaridata + NullReplace.NDec(shotokuKingakuRows(0).Item(String.Format("KarikataHasseiGaku{0}{1}", tu, kessan)))
                        BalanceKashidata = BalanceKashidata + NullReplace.NDec(shotokuKingakuRows(0).Item(String.Format("KashikataHasseiGaku{0}{1}", tu, kessan)))
                    Next
                End If
            End If
        End If
        ' The loop stops at the first match; indices 4 to 10 are the KurikoshiRiekiJoyokin,
        ' UchiTokiJunSoneki, EtcRiekiJoyokin, RiekiJoyokin, JunShisan, Fusaijunsisan and
        ' ShotokuKingakuBS totals.
        For i As Integer = 4 To 10
            If chohyoOrderExRowC.InyoKamokuNaibuID = NullReplace.NInt(naibuIDArray(i)) Then
                ' 該当科目に当期純損益の発生額を差額でマージ
                HitOrNot = True
                Exit For
            End If
        Next

        ' Example: Karikata 100 and Kashikata 300 with summed occurrences of 50 debit and 80
        ' credit become 50 and 220; the net 50 - 80 = -30 is not positive, so 30 goes back to
        ' credit, giving 50 and 250.
        If HitOrNot Then
            meisaiRow.Karikata = meisaiRow.Karikata - BalanceKaridata
            meisaiRow.Kashikata = meisaiRow.Kashikata - BalanceKashidata
            If BalanceKaridata - BalanceKashidata > 0 Then
                meisaiRow.Karikata = meisaiRow.Karikata + (BalanceKaridata - BalanceKashidata)
            Else
                meisaiRow.Kashikata = meisaiRow.Kashikata + (BalanceKashidata - BalanceKaridata)
            End If
        End If
        Return meisaiRow
    End Function


    ''' <summary>
    ''' Fills one balance-check row for month syoiGetsu: Shisannobu2 and Shisannobu1 are the current
    ''' and previous totals for the first ID, FusaiJunshisannobu2 and 1 those for the second ID, the
    ''' Sagaku columns the differences, and BalanceErrorKbn 1 when either difference is not zero.
    ''' Example: 5,000,000 against 4,999,000 gives a difference of 1,000 and flags an error.
    ''' </summary>
    Private Function MakebalanceCheck(ByVal syoiGetsu As Integer, ByVal shisanKamokuNaibuID As Integer, _
        ByVal junuriageKamokuNaibuID As Integer, _
         ByVal balanceCheckRow As CZaiBalanceCheckData.C_ZaiBalanceCheckRow _
    ) As CZaiBalanceCheckData.C_ZaiBalanceCheckRow
        '資産の残高を取得（当期）
        gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select("GokeiNaibuID = " & shisanKamokuNaibuID)
        ' Each of the four lookups reuses the shared gokeiKamokuZandakaDataRow field, so after
        ' this method it holds the previous-period row of the second total.
        If Not gokeiKamokuZandakaDataRow.Length = 0 Then
            balanceCheckRow.Shisannobu2 = GetSeifuKingaku(shisanKamokuNaibuID, NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item("Zandaka" & syoiGetsu.ToString() & kessan.ToString())))
        End If

        '資産の残高を取得（前期）
        gokeiKamokuZandakaDataRow = gokeiKamokuZandakaZenData.C_ZaiGokeiKamokuZandaka.Select("GokeiNaibuID = " & shisanKamokuNaibuID)
        If Not gokeiKamokuZandakaDataRow.Length = 0 Then
            balanceCheckRow.Shisannobu1 = GetSeifuKingaku(shisanKamokuNaibuID, NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item("Zandaka" & syoiGetsu.ToString() & kessan.ToString())))
        End If

        '負債純資産の残高を取得（当期）
        gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select("GokeiNaibuID = " & junuriageKamokuNaibuID)
        If gokeiKamokuZandakaDataRow.Length <> 0 Then
            balanceCheckRow.FusaiJunshisannobu2 = GetSeifuKingaku(shisanKamokuNaibuID, NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item("Zandaka" & syoiGetsu.ToString() & kessan.ToString())))
        End If

        '負債純資産の残高を取得（前期）
        gokeiKamokuZandakaDataRow = gokeiKamokuZandakaZenData.C_ZaiGokeiKamokuZandaka.Select("GokeiNaibuID = " & junuriageKamokuNaibuID)
        If gokeiKamokuZandakaDataRow.Length <> 0 Then
            balanceCheckRow.FusaiJunshisannobu1 = GetSeifuKingaku(shisanKamokuNaibuID, NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item("Zandaka" & syoiGetsu.ToString() & kessan.ToString())))
        End If

        ' Sagaku1 is the previous-period difference and Sagaku2 the current one, matching the
        ' suffix 1 for the previous-period table and 2 for the current one above.
        balanceCheckRow.Sagaku1 = balanceCheckRow.Shisannobu1 - balanceCheckRow.FusaiJunshisannobu1
        balanceCheckRow.Sagaku2 = balanceCheckRow.Shisannobu2 - balanceCheckRow.FusaiJunshisannobu2

        If balanceCheckRow.Sagaku1 <> 0 OrElse balanceCheckRow.Sagaku2 <> 0 Then
            balanceCheckRow.BalanceErrorKbn = 1
        Else
            balanceCheckRow.BalanceErrorKbn = 0
        End If

        ' The calendar month comes from the current-period month table row for syoiGetsu, falling
        ' back to the first row when that month is missing.
        Dim tsukiRows() As CZaiTsukisuData.C_ZaiTsukisuRow = tsukisuData.C_ZaiTsukisu.Select("Tsukisu = " & syoiGetsu)
        If 0 < tsukiRows.Length Then
            balanceCheckRow.Tsuki = tsukiRows(0).Tsuki
        Else
            balanceCheckRow.Tsuki = tsukisuData.C_ZaiTsukisu(0).Tsuki
        End If
        Return balanceCheckRow

    End Function

    ''' <summary>構成比の分母となる金額を取得する</summary>
    ''' <param name="shoriContents">0:資産計、1:純売上</param>
    ''' <param name="kiKbn">1:当期、2:前期</param>
    Private Function Getkoseihi(ByVal shisanKamokuNaibuID As Integer, ByVal junuriageKamokuNaibuID As Integer, _
    ByVal shoriTsuki As Integer, _
    ByVal shoriContents As Integer, _
    ByVal kiKbn As Integer, _
    ByVal zenkiranKingaku As Integer _
    ) As Decimal
        ' Returns the denominator at shoriTsuki, or at zaitsukisuTo in cumulative mode; for the
        ' previous period with zenkiranKingaku 1 it reads the period-end column. The value is
        ' negated when the order row referencing the same total has SeifuKbn "M", and the function
        ' returns 0, the Decimal default, when the total is missing or shoriContents is neither 0
        ' nor 1. Example: per-month, shoriTsuki 5, kiKbn 1, empty kessan reads Zandaka5.
        Dim tempshori As Decimal
        Dim Seifukbn As String
        If shoriContents = 0 Then
            tempshori = 0
            If kiKbn = 1 Then
                gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", shisanKamokuNaibuID))
            Else
                gokeiKamokuZandakaDataRow = gokeiKamokuZandakaZenData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", shisanKamokuNaibuID))
            End If
            '取得結果が0件の場合そのままリターンする
            If Not gokeiKamokuZandakaDataRow.Length = 0 Then
                ' Example: the previous period with zenkiranKingaku 1 and kessan "KessanNashi"
                ' reads Zandaka13KessanNashi; the current period reads a month column whatever
                ' zenkiranKingaku is.
                If kiKbn = 1 OrElse zenkiranKingaku = 0 Then
                    If zaioutputRuiseki.Equals(RuisekiKbnNashi) Then
                        tempshori = NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item("Zandaka" & shoriTsuki.ToString() & kessan))
                    ElseIf zaioutputRuiseki.Equals(RuisekiKbnRuiseki) Then
                        tempshori = NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item("Zandaka" & zaitsukisuTo.ToString() & kessan))
                    End If
                ElseIf zenkiranKingaku = 1 Then
                    If kessan = String.Empty Then
                        tempshori = gokeiKamokuZandakaDataRow(0).Zandaka13
                    Else
                        tempshori = gokeiKamokuZandakaDataRow(0).Zandaka13KessanNashi
                    End If
                End If
                'InyoKamokuNaibuIDがshisanKamokuNaibuIDと一致する帳票出力順の行を取得する。
                chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", shisanKamokuNaibuID))
                ' The sign comes from the first order row that references the total directly; the
                ' query that found it replaces the shared chohyoOrderExRow.
                If Not chohyoOrderExRow.Length = 0 Then
                    'SeifuKbnが"M"の場合"-1"を掛ける
                    Seifukbn = chohyoOrderExRow(0).SeifuKbn
                    If Seifukbn.Equals("M") Then
                        tempshori = tempshori * -1
                    End If
                End If
                Getkoseihi = tempshori
            End If

        ElseIf shoriContents = 1 Then
            tempshori = 0
            If kiKbn = 1 Then
                gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", junuriageKamokuNaibuID))
            Else
                gokeiKamokuZandakaDataRow = gokeiKamokuZandakaZenData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", junuriageKamokuNaibuID))
            End If
            '取得結果が0件の場合そのままリターンする
            If Not gokeiKamokuZandakaDataRow.Length = 0 Then
                If kiKbn = 1 OrElse zenkiranKingaku = 0 Then
                    If zaioutputRuiseki.Equals(RuisekiKbnNashi) Then
                        tempshori = NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item("Zandaka" & shoriTsuki.ToString() & kessan))
                    ElseIf zaioutputRuiseki.Equals(RuisekiKbnRuiseki) Then
                        tempshori = NullReplace.NDec(gokeiKamokuZandakaDataRow(0).Item("Zandaka" & zaitsukisuTo.ToString() & kessan))
                    End If
                ElseIf zenkiranKingaku = 1 Then
                    If kessan = String.Empty Then
                        tempshori = gokeiKamokuZandakaDataRow(0).Zandaka13
                    Else
                        tempshori = gokeiKamokuZandakaDataRow(0).Zandaka13KessanNashi
                    End If
                End If

                'InyoKamokuNaibuIDがjunuriageKamokuNaibuIDと一致する帳票出力順の行を取得する。
                chohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("InyoKamokuNaibuID = {0}", junuriageKamokuNaibuID))
                If chohyoOrderExRow.Length <> 0 Then
                    'SeifuKbnが"M"の場合"-1"を掛ける
                    Seifukbn = chohyoOrderExRow(0).SeifuKbn
                    If Seifukbn.Equals("M") Then
                        tempshori = tempshori * -1
                    End If
                End If

                Getkoseihi = tempshori
            End If
        End If
    End Function


    ''' <summary>
    ''' Returns a new order dataset holding the rows of the field chohyoOrderExData that match
    ''' strJoken, minus two kinds of account lines, which go to chohyoOrderExGData instead. With
    ''' NikiHikakuShisanhyoGensonSonshitsuKbn "1", an account line whose KamokuYosoKbn ends in "3"
    ''' is dropped when the filtered set has an account line with the same code ending in "2", for
    ''' example "1203" against "1202". With compound processing off, compound and sundry account
    ''' lines are dropped. Rows are copied by ItemArray, so the source table keeps its rows.
    ''' </summary>
    Private Function ShoriChohyoOrderExData(ByVal strJoken As String, ByVal kanjoKamokuFukugoKanjoNaibuId As Integer, _
            ByVal kanjoKamokuShokuchiKanjoNaibuId As Integer) As VZaiChohyoOrderExData
        Dim retData As New VZaiChohyoOrderExData
        Dim chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(strJoken)
        Dim addRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim dataAdd As Boolean
        Dim afterSeachKey As String

        For i As Integer = 0 To chohyoOrderExRow.Length - 1
            dataAdd = True
            If chohyoOrderExRow(i).GyoKbn.Equals("0") Then
                '減損損失ありで、勘定科目要素区分の末尾が「3」の場合、末尾が「2」の行を探す
                If outputStyleRow.NikiHikakuShisanhyoGensonSonshitsuKbn.Equals("1") AndAlso _
                    chohyoOrderExRow(i).GyoKbn.Equals("0") AndAlso _
                    Right(chohyoOrderExRow(i).KamokuYosoKbn, 1).Equals("3") Then

                    ' afterSeachKey swaps the last character for "2"; the search runs over the
                    ' filtered rows only, so a "2" line removed by strJoken does not cause the "3"
                    ' line to be dropped.
                    afterSeachKey = Left(chohyoOrderExRow(i).KamokuYosoKbn, chohyoOrderExRow(i).KamokuYosoKbn.Length - 1) & "2"
                    For j As Integer = 0 To chohyoOrderExRow.Length - 1
                        If chohyoOrderExRow(j).GyoKbn.Equals("0") AndAlso _
                            chohyoOrderExRow(j).KamokuYosoKbn.Equals(afterSeachKey) Then
                            '該当行が存在する時は出力しない
                            dataAdd = False
                            Exit For
                        End If
                    Next
                End If

                '複合勘定処理しない時は複合勘定・諸口勘定を出力しない
                If outputStyleRow.NikiHikakuShisanhyoFukugokanjoKbn = False AndAlso _
                    (chohyoOrderExRow(i).InyoKamokuNaibuID = kanjoKamokuFukugoKanjoNaibuId OrElse _
                    chohyoOrderExRow(i).InyoKamokuNaibuID = kanjoKamokuShokuchiKanjoNaibuId) Then
                    ' Compound and sundry account lines are dropped only when compound processing
                    ' is off; CreateReportData then reports their balances through errKbn instead.
                    dataAdd = False
                End If
            End If

            ' Dropped rows are kept in chohyoOrderExGData, where SetShisanhyoGensonSonshitu looks
            ' up their KamokuTotalSeifuKbn by KamokuYosoKbn.
            If dataAdd = True Then
                addRow = retData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                addRow.ItemArray = chohyoOrderExRow(i).ItemArray()
                retData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(addRow)
            Else
                addRow = chohyoOrderExGData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow
                addRow.ItemArray = chohyoOrderExRow(i).ItemArray()
                chohyoOrderExGData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(addRow)
            End If
        Next

        Return retData
    End Function

    ''' <summary>帳票出力順の行に対応する残高行を取得する</summary>
    ''' <param name="kensuu">月数</param>
    ''' <remarks></remarks>
    Private Sub GetZandakaData(ByVal kensuu As Integer, ByVal zenkiranKingaku As Integer, ByVal meisaiRow As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow)
        ' Loads balance rows for the order group in chohyoOrderExRow into the shared row-array
        ' fields. A one-row account group selects the account's row without a sub-account in each
        ' period, copies it and applies the GensonSonshitsu folding; a one-row total group selects
        ' the total rows. A larger group selects all its account rows at once, folds each and
        ' merges them through SetKamokuZandakaData and SetKamokuZenZandakaData. Example filter:
        ' "(KamokuNaibuID = 10 OR KamokuNaibuID = 12) " followed by " And HojoNaibuID Is Null ".
        If chohyoOrderExRow.Length = 1 Then
            If chohyoOrderExRow(0).GyoKbn.Equals("0") Then
                '行区分="0"（勘定科目）の場合
                kamokuZandakaDataRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select("KamokuNaibuID = " & chohyoOrderExRow(0).InyoKamokuNaibuID & " And HojoNaibuID Is Null ")
                kamokuZandakaDataZenRow = kamokuZandakaZenData.C_ZaiKamokuZandaka.Select("KamokuNaibuID = " & chohyoOrderExRow(0).InyoKamokuNaibuID & " And HojoNaibuID Is Null ")

                If (Not kamokuZandakaDataRow Is Nothing AndAlso 0 < kamokuZandakaDataRow.Length) Then
                    ' Copying first keeps the folded amounts out of the shared balance table,
                    ' which every later month and group reads again.
                    kamokuZandakaDataRow(0) = Me.SetShisanhyoGensonSonshitu(Me.CopyKamokuZandakaRow(kamokuZandakaDataRow(0)), 1)
                End If
                If (Not kamokuZandakaDataZenRow Is Nothing AndAlso 0 < kamokuZandakaDataZenRow.Length) Then
                    kamokuZandakaDataZenRow(0) = Me.SetShisanhyoGensonSonshitu(Me.CopyKamokuZandakaRow(kamokuZandakaDataZenRow(0)), 2)
                End If
            ElseIf chohyoOrderExRow(0).GyoKbn.Equals("2") Then
                '行区分="2"（合計科目）の場合
                gokeiKamokuZandakaDataRow = gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select("GokeiNaibuID = " & chohyoOrderExRow(0).InyoKamokuNaibuID)
                ' One-row total groups take their current and previous rows directly; no activity
                ' filter or sign adjustment is applied here.
                gokeiKamokuZandakaZenDataRow = gokeiKamokuZandakaZenData.C_ZaiGokeiKamokuZandaka.Select("GokeiNaibuID = " & chohyoOrderExRow(0).InyoKamokuNaibuID)
            End If


        ElseIf chohyoOrderExRow.Length > 1 Then
            Dim sb As New Text.StringBuilder
            sb.Append("(")
            For k As Integer = 0 To chohyoOrderExRow.Length - 1

                If chohyoOrderExRow(k).GyoKbn.Equals("0") Then
                    sb.Append("KamokuNaibuID = ")
                    sb.Append(chohyoOrderExRow(k).InyoKamokuNaibuID.ToString)
                    If k = chohyoOrderExRow.Length - 1 Then
                        sb.Append(") ")
                    Else
                        sb.Append(" OR ")
                    End If
                End If

            Next
            ' Both periods are selected with the same ID list, without sub-account rows, and
            ' sorted by KamokuNaibuID.
            kamokuZandakaDataRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select(sb.ToString & " And HojoNaibuID Is Null ", "KamokuNaibuID Asc")
            kamokuZandakaDataZenRow = kamokuZandakaZenData.C_ZaiKamokuZandaka.Select(sb.ToString & " And HojoNaibuID Is Null ", "KamokuNaibuID Asc")

            ' Each selected row is copied before folding so the shared tables keep their stored
            ' amounts for the next month.
            For x As Integer = 0 To kamokuZandakaDataRow.Length - 1
                kamokuZandakaDataRow(x) = Me.SetShisanhyoGensonSonshitu(Me.CopyKamokuZandakaRow(kamokuZandakaDataRow(x)), 1)
            Next
            For x As Integer = 0 To kamokuZandakaDataZenRow.Length - 1
                kamokuZandakaDataZenRow(x) = Me.SetShisanhyoGensonSonshitu(Me.CopyKamokuZandakaRow(kamokuZandakaDataZenRow(x)), 2)
            Next

            ' SetKamokuZenZandakaData runs after the current-period array has been replaced,
            ' because it reads that array to build a placeholder previous-period row.
            If 0 < kamokuZandakaDataRow.Length Then
                kamokuZandakaDataRow = Me.SetKamokuZandakaData(kamokuZandakaDataRow, kensuu)
            End If
            If 0 < kamokuZandakaDataZenRow.Length Then
                kamokuZandakaDataZenRow = Me.SetKamokuZenZandakaData(kamokuZandakaDataZenRow, kensuu)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reduces the current-period rows of a multi-row group to at most one row. Rows without
    ''' activity are dropped; if none remain, the first input row is kept only when the style prints
    ''' zero lines. One remaining row gets its opening and monthly balances sign-adjusted by
    ''' GetSeifuKingaku and the code and name of its order row, marked "CodeChanged". Several rows
    ''' are summed into one new row represented by the smallest KamokuCodeChar. kensuu is the month
    ''' number passed down from GetZandakaData.
    ''' </summary>
    Private Function SetKamokuZandakaData(ByVal kamokuZandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal kensuu As Integer) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim chohyoindex As Integer
        Dim kamokuCodeHyoki As String
        Dim dataKensuu As Integer
        Dim wkKamokuZandakaData As New CZaiKamokuZandakaData
        dataKensuu = 0
        kamokuCodeHyoki = String.Empty
        Dim datakamokuZandakaDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kamokuZandakaDataRow1() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim i As Integer
        Dim HitOrNot As Boolean
        For i = 0 To kamokuZandakaRow.Length - 1
            HitOrNot = False

            ' The previous-period row for the same account is fetched only to test whether its
            ' balance at the compared month is zero.
            kamokuZandakaDataRow1 = kamokuZandakaZenData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID={0} And HojoNaibuID Is Null ", kamokuZandakaRow(i).KamokuNaibuID))

            ' Per-month mode, month 1: the row is dropped when KishuZandaka, the month's debit,
            ' credit and balance and the previous period's balance are all zero and a
            ' previous-period row exists. An account with no previous-period row is kept in every
            ' mode, because each test requires that row.
            If zaioutputRuiseki.Equals(0) Then
                If kensuu = 1 Then
                    If kamokuZandakaRow(i).KishuZandaka = 0 AndAlso _
                        NullReplace.NDec(kamokuZandakaRow(i).Item("KarikataHasseiGaku1" & kessan)) = 0 AndAlso _
                        NullReplace.NDec(kamokuZandakaRow(i).Item("KashikataHasseiGaku1" & kessan)) = 0 AndAlso _
                        NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka1" & kessan)) = 0 AndAlso _
                        0 < kamokuZandakaDataRow1.Length AndAlso _
                        NullReplace.NDec(kamokuZandakaDataRow1(0).Item("Zandaka1" & kessan)) = 0 Then
                        Continue For
                    End If
                    wkKamokuZandakaData.C_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow(i))
                    dataKensuu = dataKensuu + 1
                Else
                    ' Example for month 5: the row is dropped when Zandaka4, KarikataHasseiGaku5,
                    ' KashikataHasseiGaku5, Zandaka5 and the previous period's Zandaka5 are all
                    ' zero; otherwise it is kept.
                    If NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & (kensuu - 1).ToString() & kessan)) = 0 AndAlso _
                        NullReplace.NDec(kamokuZandakaRow(i).Item("KarikataHasseiGaku" & kensuu.ToString() & kessan)) = 0 AndAlso _
                        NullReplace.NDec(kamokuZandakaRow(i).Item("KashikataHasseiGaku" & kensuu.ToString() & kessan)) = 0 AndAlso _
                        NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & kensuu.ToString() & kessan)) = 0 AndAlso _
                        0 < kamokuZandakaDataRow1.Length AndAlso _
                        NullReplace.NDec(kamokuZandakaDataRow1(0).Item("Zandaka" & kensuu.ToString() & kessan)) = 0 Then
                    Else
                        wkKamokuZandakaData.C_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow(i))
                        dataKensuu = dataKensuu + 1
                    End If
                End If
            Else
                ' Cumulative mode: when the opening balance (KishuZandaka from month 1, else the
                ' closing balance of the month before zaitsukisuFrom), the closing balance at
                ' zaitsukisuTo and the previous period's balance there are all zero, the row is
                ' kept only if some month in the range has a non-zero debit or credit occurrence.
                ' Example: range 4 to 6 with zero Zandaka3 and Zandaka6 but KashikataHasseiGaku5
                ' of 300 keeps the row.
                If zaitsukisuFrom = 1 Then
                    '期首残高、期末残高がなければ、発生額の有無を見る
                    If NullReplace.NDec(kamokuZandakaRow(i).KishuZandaka) = 0 AndAlso _
                        NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & zaitsukisuTo.ToString() & kessan)) = 0 AndAlso _
                        0 < kamokuZandakaDataRow1.Length AndAlso _
                        NullReplace.NDec(kamokuZandakaDataRow1(0).Item("Zandaka" & zaitsukisuTo.ToString() & kessan)) = 0 Then
                        For tu As Integer = 1 To zaitsukisuTo
                            If NullReplace.NDec(kamokuZandakaRow(i).Item("KarikataHasseiGaku" & tu.ToString() & kessan)) <> 0 Then
                                HitOrNot = True
                                Exit For
                            End If
                        Next
                        For tu As Integer = 1 To zaitsukisuTo
                            If NullReplace.NDec(kamokuZandakaRow(i).Item("KashikataHasseiGaku" & tu.ToString() & kessan)) <> 0 Then
                                HitOrNot = True
                                Exit For
                            End If
                        Next
                    Else
                        HitOrNot = True
                    End If
                Else
                    '前月残高、期末残高がなければ、発生額の有無を見る
                    If NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & (zaitsukisuFrom - 1).ToString() & kessan)) = 0 AndAlso _
                        NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & zaitsukisuTo.ToString() & kessan)) = 0 AndAlso _
                        0 < kamokuZandakaDataRow1.Length AndAlso _
                        NullReplace.NDec(kamokuZandakaDataRow1(0).Item("Zandaka" & zaitsukisuTo.ToString() & kessan)) = 0 Then
                        For tu As Integer = zaitsukisuFrom To zaitsukisuTo
                            If NullReplace.NDec(kamokuZandakaRow(i).Item("KarikataHasseiGaku" & tu.ToString() & kessan)) <> 0 Then
                                HitOrNot = True
                                Exit For
                            End If
                        Next
                        For tu As Integer = zaitsukisuFrom To zaitsukisuTo
                            If NullReplace.NDec(kamokuZandakaRow(i).Item("KashikataHasseiGaku" & tu.ToString() & kessan)) <> 0 Then
                                HitOrNot = True
                                Exit For
                            End If
                        Next
                    Else
                        HitOrNot = True
                    End If
                End If
                If HitOrNot Then
                    wkKamokuZandakaData.C_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow(i))
                    dataKensuu = dataKensuu + 1
                End If
            End If
        Next
        '出力対象の行がない場合
        If dataKensuu = 0 Then
            ' The row kept for zero-line output is imported without sign adjustment or code
            ' replacement; with the flag off the result is empty.
            If outputStyleRow.NikiHikakuShisanhyoZandakaNashiKamokuKbn Then
                '残高なしも出力する場合は、最初の行を取り込む
                wkKamokuZandakaData.C_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow(0))
            End If

        ElseIf dataKensuu = 1 Then
            ' Only KishuZandaka and the Zandaka columns of the family picked by kessan are
            ' sign-adjusted; occurrence columns keep their stored sign.
            wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KishuZandaka = GetSeifuKingaku(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuNaibuID, NullReplace.NDec(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KishuZandaka))
            For tu As Integer = 1 To 13
                wkKamokuZandakaData.C_ZaiKamokuZandaka(0)("Zandaka" & tu.ToString() & kessan) = GetSeifuKingaku(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuNaibuID, NullReplace.NDec(wkKamokuZandakaData.C_ZaiKamokuZandaka(0)("Zandaka" & tu.ToString() & kessan)))
            Next
            ' The last order row in the group referencing this account supplies the code and name;
            ' chohyoindex stays 0 if none matches.
            For chi As Integer = 0 To chohyoOrderExRow.Length - 1
                If chohyoOrderExRow(chi).InyoKamokuNaibuID.Equals(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuNaibuID) Then
                    chohyoindex = chi
                End If
            Next


            ' Only account order rows copy their code and name onto the balance row; for any other
            ' row the loaded values stay.
            If chohyoOrderExRow(chohyoindex).GyoKbn.Equals("0") Then
                wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuCode = chohyoOrderExRow(chohyoindex).KamokuCode
                wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuHyojiName = chohyoOrderExRow(chohyoindex).KamokuName
                wkKamokuZandakaData.C_ZaiKamokuZandaka(0).RowError = "CodeChanged"
            End If
        ElseIf dataKensuu > 1 Then
            ' The merged row starts from the first kept row, and each further row is added with
            ' "P" on both sides, so AddKensonKamokuZandakaData performs a plain column-by-column
            ' sum after the per-row sign adjustment above.
            Dim kensonData As New CZaiKamokuZandakaData
            Dim kensonDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

            kensonDataRow = kensonData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
            kamokuCodeHyoki = String.Empty
            dataKensuu = 0

            For H As Integer = 0 To wkKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1
                wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KishuZandaka = GetSeifuKingaku(wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KamokuNaibuID, NullReplace.NDec(wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KishuZandaka))
                For tu As Integer = 1 To 13
                    wkKamokuZandakaData.C_ZaiKamokuZandaka(H)("Zandaka" & tu.ToString() & kessan) = GetSeifuKingaku(wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KamokuNaibuID, NullReplace.NDec(wkKamokuZandakaData.C_ZaiKamokuZandaka(H)("Zandaka" & tu.ToString() & kessan)))
                Next
                If H = 0 Then
                    ' ItemArray copies every value of the first kept row, identification columns
                    ' included, before later rows are added.
                    kensonDataRow.ItemArray = wkKamokuZandakaData.C_ZaiKamokuZandaka(H).ItemArray
                Else
                    kensonDataRow = AddKensonKamokuZandakaData(kensonDataRow, "P", wkKamokuZandakaData.C_ZaiKamokuZandaka(H), "P")
                End If

                '最も小さい科目コードの行を代表とする
                If kamokuCodeHyoki.Equals(String.Empty) OrElse _
                    String.Compare(wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KamokuCodeChar, kamokuCodeHyoki) < 0 Then
                    ' dataKensuu is reset and reused as the index of the representative row, the
                    ' one with the smallest KamokuCodeChar by String.Compare. Example: codes
                    ' "1120", "1110" and "1130" make row 1 the representative.
                    kamokuCodeHyoki = wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KamokuCodeChar
                    dataKensuu = H
                End If
            Next
            ' The order row matched here is the last one referencing the first kept row, which
            ' need not be the representative.
            For chi As Integer = 0 To chohyoOrderExRow.Length - 1
                If chohyoOrderExRow(chi).InyoKamokuNaibuID.Equals(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuNaibuID) Then
                    chohyoindex = chi
                End If
            Next
            ' CodeOutputKbn "0" sets KamokuCode -9999, which CreateReportData prints as "****"
            ' with no account ID; "1", or a non-account order row, uses the representative's code
            ' and marks the row "CodeChanged".
            If chohyoOrderExRow(chohyoindex).GyoKbn.Equals("0") Then
                If chohyoOrderExRow(chohyoindex).CodeOutputKbn.Equals("0") Then
                    kensonDataRow.KamokuCode = -9999
                    kensonDataRow.KamokuHyojiName = chohyoOrderExRow(chohyoindex).KamokuName '科目の名称
                ElseIf chohyoOrderExRow(chohyoindex).CodeOutputKbn.Equals("1") Then
                    kensonDataRow.KamokuCode = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KamokuCode
                    kensonDataRow.KamokuHyojiName = chohyoOrderExRow(chohyoindex).KamokuName
                    kensonDataRow.RowError = "CodeChanged"
                End If
            Else
                kensonDataRow.KamokuCode = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KamokuCode
                kensonDataRow.KamokuHyojiName = chohyoOrderExRow(chohyoindex).KamokuName
                kensonDataRow.RowError = "CodeChanged"
            End If
            ' Identification columns, including the display name, are then taken from the
            ' representative row, while the amounts stay the sums.
            kensonDataRow.KamokuNaibuID = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KamokuNaibuID
            kensonDataRow.HojoNaibuID = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).HojoNaibuID
            kensonDataRow.HojoCode = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).HojoCode
            kensonDataRow.KamokuHyojiName = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KamokuHyojiName
            kensonDataRow.HojoHyojiName = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).HojoHyojiName
            kensonDataRow.YosoKbn = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).YosoKbn
            kensonDataRow.KariKashiKbn = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KariKashiKbn
            kensonDataRow.BSPLKbn = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).BSPLKbn
            kensonData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kensonDataRow)
            wkKamokuZandakaData = kensonData
        End If

        ' Select with an empty filter returns every row of the working table as a typed array, so
        ' the result holds zero or one row.
        datakamokuZandakaDataRow = wkKamokuZandakaData.C_ZaiKamokuZandaka.Select("")

        Return datakamokuZandakaDataRow
    End Function

    ''' <summary>減損損失を適用する</summary>
    ''' <param name="sourceRow">残高行</param>
    ''' <param name="kiKbn">1:当期、2:前期</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetShisanhyoGensonSonshitu(ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal kiKbn As Integer) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' When NikiHikakuShisanhyoGensonSonshitsuKbn is "1", adds to sourceRow the balance rows
        ' whose YosoKbn equals that of an account line in the current group with its final "2"
        ' replaced by "3". It pairs with ShoriChohyoOrderExData, which removed those "3" lines
        ' from the order, so their amounts appear only on the "2" line. The "2" line's
        ' KamokuTotalSeifuKbn signs the target and the removed line's setting signs the added
        ' amounts.
        Dim rtnZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        rtnZandakaRow = sourceRow

        '減損損失ありの場合、要素区分の末尾が「2」の勘定科目に、末尾が「3」の勘定科目の金額を加算する
        If Me.outputStyleRow.NikiHikakuShisanhyoGensonSonshitsuKbn.Equals("1") Then
            Dim seifuKbn As String
            Dim rowCntH As Integer
            Dim chohyoKakuteiRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
            Dim kamokuKakuteiRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            Dim kakuteiItemName As String
            Dim seaechYosoKbn As String
            For rowCntH = 0 To chohyoOrderExRow.Length - 1
                If chohyoOrderExRow(rowCntH).GyoKbn.Equals("0") AndAlso Right(chohyoOrderExRow(rowCntH).KamokuYosoKbn, 1).Equals("2") Then
                    seifuKbn = chohyoOrderExRow(rowCntH).KamokuTotalSeifuKbn
                    '要素区分の末尾を「3」に置き換えたデータを抽出する
                    seaechYosoKbn = Left(chohyoOrderExRow(rowCntH).KamokuYosoKbn, chohyoOrderExRow(rowCntH).KamokuYosoKbn.Length - 1) & "3"
                    If kiKbn = 1 Then
                        ' kiKbn picks the period table that supplies the "3" rows, so current and
                        ' previous copies are folded with amounts from their own period.
                        kamokuKakuteiRow = kamokuZandakaData.C_ZaiKamokuZandaka.Select(String.Format("YosoKbn = '{0}'", seaechYosoKbn))
                    Else
                        kamokuKakuteiRow = kamokuZandakaZenData.C_ZaiKamokuZandaka.Select(String.Format("YosoKbn = '{0}'", seaechYosoKbn))
                    End If

                    chohyoKakuteiRow = chohyoOrderExGData.V_ZaiChohyoOrderEx.Select("KamokuYosoKbn = '" & seaechYosoKbn & "'")

                    kakuteiItemName = ""
                    ' With no removed "3" order row, kakuteiItemName stays empty and the added
                    ' amounts keep their stored sign.
                    If chohyoKakuteiRow.Length <> 0 Then
                        kakuteiItemName = chohyoKakuteiRow(0).KamokuTotalSeifuKbn
                    End If

                    '帳票出力順の行に対応する残高行の場合、金額を加算する
                    If rtnZandakaRow.KamokuNaibuID = chohyoOrderExRow(rowCntH).InyoKamokuNaibuID AndAlso 0 < kamokuKakuteiRow.Length Then
                        ' Only the balance row belonging to the "2" account receives the amounts,
                        ' and every balance row with the "3" code is added in turn.
                        For rowCntI As Integer = 0 To kamokuKakuteiRow.Length - 1
                            rtnZandakaRow = Me.AddKensonKamokuZandakaData(rtnZandakaRow, seifuKbn, kamokuKakuteiRow(rowCntI), kakuteiItemName)
                        Next
                    End If
                End If
            Next


        End If
        Return rtnZandakaRow
    End Function

    ''' <summary>
    ''' ImportRow copies the row into a new table, so callers can change the copy without touching
    ''' the shared balance tables.
    ''' </summary>
    Private Function CopyKamokuZandakaRow(ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim copyData As New CZaiKamokuZandakaData
        copyData.C_ZaiKamokuZandaka.ImportRow(sourceRow)
        Return copyData.C_ZaiKamokuZandaka(0)
    End Function

    ''' <summary>
    ''' Negates kingaku when the first row of the current order group referencing kamokuNaibuID has
    ''' KamokuTotalSeifuKbn "M", and returns it unchanged otherwise, including when no row matches.
    ''' Example: -500 for an "M" account becomes 500. Callers outside the group loop get the setting
    ''' of whatever group chohyoOrderExRow holds at that moment.
    ''' </summary>
    Private Function GetSeifuKingaku(ByVal kamokuNaibuID As Integer, ByVal kingaku As Decimal) As Decimal
        Dim rtnKingaku As Decimal = kingaku
        Dim kamokuSeifuKbn As String = String.Empty
        ' The search stops at the first matching order row.
        For rowCnt As Integer = 0 To chohyoOrderExRow.Length - 1
            If chohyoOrderExRow(rowCnt).InyoKamokuNaibuID.Equals(kamokuNaibuID) Then
                kamokuSeifuKbn = chohyoOrderExRow(rowCnt).KamokuTotalSeifuKbn
                Exit For
            End If
        Next
        If kamokuSeifuKbn.Equals("M") Then
            rtnKingaku = kingaku * -1
        End If

        Return rtnKingaku

    End Function

    ''' <summary>
    ''' Changes targetRow in place. Every amount column, KishuZandaka and, for months 1 to 13 in
    ''' both column families, debit and credit occurrence, occurrence and balance, is first
    ''' multiplied by -1 when targetSeifuKbn is "M"; then sourceRow's value, times -1 for seifuKbn
    ''' "M" and 1 otherwise, is added. Example: target Zandaka5 1,000 with "M" and source 200 with
    ''' "P" give -800. "P" on both sides gives a plain sum.
    ''' </summary>
    Private Function AddKensonKamokuZandakaData(ByVal targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal targetSeifuKbn As String, ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal seifuKbn As String) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim sourceGendo As Integer
        Dim targetGendo As Integer
        If targetSeifuKbn.Equals("M") Then
            targetGendo = -1
        Else
            targetGendo = 1
        End If
        ' The flip block and the addition block below list the same columns; a column present in
        ' only one of them would be flipped without being summed, or summed without being flipped.
        With targetRow
            .KishuZandaka = .KishuZandaka * targetGendo
            .KarikataHasseiGaku1KessanNashi = .KarikataHasseiGaku1KessanNashi * targetGendo
            .KashikataHasseiGaku1KessanNashi = .KashikataHasseiGaku1KessanNashi * targetGendo
            .HasseiGaku1KessanNashi = .HasseiGaku1KessanNashi * targetGendo
            .Zandaka1KessanNashi = .Zandaka1KessanNashi * targetGendo
            .KarikataHasseiGaku2KessanNashi = .KarikataHasseiGaku2KessanNashi * targetGendo
            .KashikataHasseiGaku2KessanNashi = .KashikataHasseiGaku2KessanNashi * targetGendo
            .HasseiGaku2KessanNashi = .HasseiGaku2KessanNashi * targetGendo
            .Zandaka2KessanNashi = .Zandaka2KessanNashi * targetGendo
            .KarikataHasseiGaku3KessanNashi = .KarikataHasseiGaku3KessanNashi * targetGendo
            .KashikataHasseiGaku3KessanNashi = .KashikataHasseiGaku3KessanNashi * targetGendo
            .HasseiGaku3KessanNashi = .HasseiGaku3KessanNashi * targetGendo
            .Zandaka3KessanNashi = .Zandaka3KessanNashi * targetGendo
            .KarikataHasseiGaku4KessanNashi = .KarikataHasseiGaku4KessanNashi * targetGendo
            .KashikataHasseiGaku4KessanNashi = .KashikataHasseiGaku4KessanNashi * targetGendo
            .HasseiGaku4KessanNashi = .HasseiGaku4KessanNashi * targetGendo
            .Zandaka4KessanNashi = .Zandaka4KessanNashi * targetGendo
            .KarikataHasseiGaku5KessanNashi = .KarikataHasseiGaku5KessanNashi * targetGendo
            .KashikataHasseiGaku5KessanNashi = .KashikataHasseiGaku5KessanNashi * targetGendo
            .HasseiGaku5KessanNashi = .HasseiGaku5KessanNashi * targetGendo
            .Zandaka5KessanNashi = .Zandaka5KessanNashi * targetGendo
            .KarikataHasseiGaku6KessanNashi = .KarikataHasseiGaku6KessanNashi * targetGendo
            .KashikataHasseiGaku6KessanNashi = .KashikataHasseiGaku6KessanNashi * targetGendo
            .HasseiGaku6KessanNashi = .HasseiGaku6KessanNashi * targetGendo
            .Zandaka6KessanNashi = .Zandaka6KessanNashi * targetGendo
            .KarikataHasseiGaku7KessanNashi = .KarikataHasseiGaku7KessanNashi * targetGendo
            .KashikataHasseiGaku7KessanNashi = .KashikataHasseiGaku7KessanNashi * targetGendo
            .HasseiGaku7KessanNashi = .HasseiGaku7KessanNashi * targetGendo
            .Zandaka7KessanNashi = .Zandaka7KessanNashi * targetGendo
            .KarikataHasseiGaku8KessanNashi = .KarikataHasseiGaku8KessanNashi * targetGendo
            .KashikataHasseiGaku8KessanNashi = .KashikataHasseiGaku8KessanNashi * targetGendo
            .HasseiGaku8KessanNashi = .HasseiGaku8KessanNashi * targetGendo
            .Zandaka8KessanNashi = .Zandaka8KessanNashi * targetGendo
            .KarikataHasseiGaku9KessanNashi = .KarikataHasseiGaku9KessanNashi * targetGendo
            .KashikataHasseiGaku9KessanNashi = .KashikataHasseiGaku9KessanNashi * targetGendo
            .HasseiGaku9KessanNashi = .HasseiGaku9KessanNashi * targetGendo
            .Zandaka9KessanNashi = .Zandaka9KessanNashi * targetGendo
            .KarikataHasseiGaku10KessanNashi = .KarikataHasseiGaku10KessanNashi * targetGendo
            .KashikataHasseiGaku10KessanNashi = .KashikataHasseiGaku10KessanNashi * targetGendo
            .HasseiGaku10KessanNashi = .HasseiGaku10KessanNashi * targetGendo
            .Zandaka10KessanNashi = .Zandaka10KessanNashi * targetGendo
            .KarikataHasseiGaku11KessanNashi = .KarikataHasseiGaku11KessanNashi * targetGendo
            .KashikataHasseiGaku11KessanNashi = .KashikataHasseiGaku11KessanNashi * targetGendo
            .HasseiGaku11KessanNashi = .HasseiGaku11KessanNashi * targetGendo
            .Zandaka11KessanNashi = .Zandaka11KessanNashi * targetGendo
            .KarikataHasseiGaku12KessanNashi = .KarikataHasseiGaku12KessanNashi * targetGendo
            .KashikataHasseiGaku12KessanNashi = .KashikataHasseiGaku12KessanNashi * targetGendo
            .HasseiGaku12KessanNashi = .HasseiGaku12KessanNashi * targetGendo
            .Zandaka12KessanNashi = .Zandaka12KessanNashi * targetGendo
            .KarikataHasseiGaku13KessanNashi = .KarikataHasseiGaku13KessanNashi * targetGendo
            .KashikataHasseiGaku13KessanNashi = .KashikataHasseiGaku13KessanNashi * targetGendo
            .HasseiGaku13KessanNashi = .HasseiGaku13KessanNashi * targetGendo
            .Zandaka13KessanNashi = .Zandaka13KessanNashi * targetGendo
            .KarikataHasseiGaku1 = .KarikataHasseiGaku1 * targetGendo
            .KashikataHasseiGaku1 = .KashikataHasseiGaku1 * targetGendo
            .HasseiGaku1 = .HasseiGaku1 * targetGendo
            .Zandaka1 = .Zandaka1 * targetGendo
            .KarikataHasseiGaku2 = .KarikataHasseiGaku2 * targetGendo
            .KashikataHasseiGaku2 = .KashikataHasseiGaku2 * targetGendo
            .HasseiGaku2 = .HasseiGaku2 * targetGendo
            .Zandaka2 = .Zandaka2 * targetGendo
            .KarikataHasseiGaku3 = .KarikataHasseiGaku3 * targetGendo
            .KashikataHasseiGaku3 = .KashikataHasseiGaku3 * targetGendo
            .HasseiGaku3 = .HasseiGaku3 * targetGendo
            .Zandaka3 = .Zandaka3 * targetGendo
            .KarikataHasseiGaku4 = .KarikataHasseiGaku4 * targetGendo
            .KashikataHasseiGaku4 = .KashikataHasseiGaku4 * targetGendo
            .HasseiGaku4 = .HasseiGaku4 * targetGendo
            .Zandaka4 = .Zandaka4 * targetGendo
            .KarikataHasseiGaku5 = .KarikataHasseiGaku5 * targetGendo
            .KashikataHasseiGaku5 = .KashikataHasseiGaku5 * targetGendo
            .HasseiGaku5 = .HasseiGaku5 * targetGendo
            .Zandaka5 = .Zandaka5 * targetGendo
            .KarikataHasseiGaku6 = .KarikataHasseiGaku6 * targetGendo
            .KashikataHasseiGaku6 = .KashikataHasseiGaku6 * targetGendo
            .HasseiGaku6 = .HasseiGaku6 * targetGendo
            .Zandaka6 = .Zandaka6 * targetGendo
            .KarikataHasseiGaku7 = .KarikataHasseiGaku7 * targetGendo
            .KashikataHasseiGaku7 = .KashikataHasseiGaku7 * targetGendo
            .HasseiGaku7 = .HasseiGaku7 * targetGendo
            .Zandaka7 = .Zandaka7 * targetGendo
            .KarikataHasseiGaku8 = .KarikataHasseiGaku8 * targetGendo
            .KashikataHasseiGaku8 = .KashikataHasseiGaku8 * targetGendo
            .HasseiGaku8 = .HasseiGaku8 * targetGendo
            .Zandaka8 = .Zandaka8 * targetGendo
            .KarikataHasseiGaku9 = .KarikataHasseiGaku9 * targetGendo
            .KashikataHasseiGaku9 = .KashikataHasseiGaku9 * targetGendo
            .HasseiGaku9 = .HasseiGaku9 * targetGendo
            .Zandaka9 = .Zandaka9 * targetGendo
            .KarikataHasseiGaku10 = .KarikataHasseiGaku10 * targetGendo
            .KashikataHasseiGaku10 = .KashikataHasseiGaku10 * targetGendo
            .HasseiGaku10 = .HasseiGaku10 * targetGendo
            .Zandaka10 = .Zandaka10 * targetGendo
            .KarikataHasseiGaku11 = .KarikataHasseiGaku11 * targetGendo
            .KashikataHasseiGaku11 = .KashikataHasseiGaku11 * targetGendo
            .HasseiGaku11 = .HasseiGaku11 * targetGendo
            .Zandaka11 = .Zandaka11 * targetGendo
            .KarikataHasseiGaku12 = .KarikataHasseiGaku12 * targetGendo
            .KashikataHasseiGaku12 = .KashikataHasseiGaku12 * targetGendo
            .HasseiGaku12 = .HasseiGaku12 * targetGendo
            .Zandaka12 = .Zandaka12 * targetGendo
            .KarikataHasseiGaku13 = .KarikataHasseiGaku13 * targetGendo
            .KashikataHasseiGaku13 = .KashikataHasseiGaku13 * targetGendo
            .HasseiGaku13 = .HasseiGaku13 * targetGendo
            .Zandaka13 = .Zandaka13 * targetGendo
        End With

        If seifuKbn.Equals("M") Then
            sourceGendo = -1
        Else
            sourceGendo = 1
        End If
        With targetRow
            .KishuZandaka = .KishuZandaka + sourceRow.KishuZandaka * sourceGendo
            .KarikataHasseiGaku1KessanNashi = .KarikataHasseiGaku1KessanNashi + sourceRow.KarikataHasseiGaku1KessanNashi * sourceGendo
            .KashikataHasseiGaku1KessanNashi = .KashikataHasseiGaku1KessanNashi + sourceRow.KashikataHasseiGaku1KessanNashi * sourceGendo
            .HasseiGaku1KessanNashi = .HasseiGaku1KessanNashi + sourceRow.HasseiGaku1KessanNashi * sourceGendo
            .Zandaka1KessanNashi = .Zandaka1KessanNashi + sourceRow.Zandaka1KessanNashi * sourceGendo
            .KarikataHasseiGaku2KessanNashi = .KarikataHasseiGaku2KessanNashi + sourceRow.KarikataHasseiGaku2KessanNashi * sourceGendo
            .KashikataHasseiGaku2KessanNashi = .KashikataHasseiGaku2KessanNashi + sourceRow.KashikataHasseiGaku2KessanNashi * sourceGendo
            .HasseiGaku2KessanNashi = .HasseiGaku2KessanNashi + sourceRow.HasseiGaku2KessanNashi * sourceGendo
            .Zandaka2KessanNashi = .Zandaka2KessanNashi + sourceRow.Zandaka2KessanNashi * sourceGendo
            .KarikataHasseiGaku3KessanNashi = .KarikataHasseiGaku3KessanNashi + sourceRow.KarikataHasseiGaku3KessanNashi * sourceGendo
            .KashikataHasseiGaku3KessanNashi = .KashikataHasseiGaku3KessanNashi + sourceRow.KashikataHasseiGaku3KessanNashi * sourceGendo
            .HasseiGaku3KessanNashi = .HasseiGaku3KessanNashi + sourceRow.HasseiGaku3KessanNashi * sourceGendo
            .Zandaka3KessanNashi = .Zandaka3KessanNashi + sourceRow.Zandaka3KessanNashi * sourceGendo
            .KarikataHasseiGaku4KessanNashi = .KarikataHasseiGaku4KessanNashi + sourceRow.KarikataHasseiGaku4KessanNashi * sourceGendo
            .KashikataHasseiGaku4KessanNashi = .KashikataHasseiGaku4KessanNashi + sourceRow.KashikataHasseiGaku4KessanNashi * sourceGendo
            .HasseiGaku4KessanNashi = .HasseiGaku4KessanNashi + sourceRow.HasseiGaku4KessanNashi * sourceGendo
            .Zandaka4KessanNashi = .Zandaka4KessanNashi + sourceRow.Zandaka4KessanNashi * sourceGendo
            .KarikataHasseiGaku5KessanNashi = .KarikataHasseiGaku5KessanNashi + sourceRow.KarikataHasseiGaku5KessanNashi * sourceGendo
            .KashikataHasseiGaku5KessanNashi = .KashikataHasseiGaku5KessanNashi + sourceRow.KashikataHasseiGaku5KessanNashi * sourceGendo
            .HasseiGaku5KessanNashi = .HasseiGaku5KessanNashi + sourceRow.HasseiGaku5KessanNashi * sourceGendo
            .Zandaka5KessanNashi = .Zandaka5KessanNashi + sourceRow.Zandaka5KessanNashi * sourceGendo
            .KarikataHasseiGaku6KessanNashi = .KarikataHasseiGaku6KessanNashi + sourceRow.KarikataHasseiGaku6KessanNashi * sourceGendo
            .KashikataHasseiGaku6KessanNashi = .KashikataHasseiGaku6KessanNashi + sourceRow.KashikataHasseiGaku6KessanNashi * sourceGendo
            .HasseiGaku6KessanNashi = .HasseiGaku6KessanNashi + sourceRow.HasseiGaku6KessanNashi * sourceGendo
            .Zandaka6KessanNashi = .Zandaka6KessanNashi + sourceRow.Zandaka6KessanNashi * sourceGendo
            .KarikataHasseiGaku7KessanNashi = .KarikataHasseiGaku7KessanNashi + sourceRow.KarikataHasseiGaku7KessanNashi * sourceGendo
            .KashikataHasseiGaku7KessanNashi = .KashikataHasseiGaku7KessanNashi + sourceRow.KashikataHasseiGaku7KessanNashi * sourceGendo
            .HasseiGaku7KessanNashi = .HasseiGaku7KessanNashi + sourceRow.HasseiGaku7KessanNashi * sourceGendo
            .Zandaka7KessanNashi = .Zandaka7KessanNashi + sourceRow.Zandaka7KessanNashi * sourceGendo
            .KarikataHasseiGaku8KessanNashi = .KarikataHasseiGaku8KessanNashi + sourceRow.KarikataHasseiGaku8KessanNashi * sourceGendo
            .KashikataHasseiGaku8KessanNashi = .KashikataHasseiGaku8KessanNashi + sourceRow.KashikataHasseiGaku8KessanNashi * sourceGendo
            .HasseiGaku8KessanNashi = .HasseiGaku8KessanNashi + sourceRow.HasseiGaku8KessanNashi * sourceGendo
            .Zandaka8KessanNashi = .Zandaka8KessanNashi + sourceRow.Zandaka8KessanNashi * sourceGendo
            .KarikataHasseiGaku9KessanNashi = .KarikataHasseiGaku9KessanNashi + sourceRow.KarikataHasseiGaku9KessanNashi * sourceGendo
            .KashikataHasseiGaku9KessanNashi = .KashikataHasseiGaku9KessanNashi + sourceRow.KashikataHasseiGaku9KessanNashi * sourceGendo
            .HasseiGaku9KessanNashi = .HasseiGaku9KessanNashi + sourceRow.HasseiGaku9KessanNashi * sourceGendo
            .Zandaka9KessanNashi = .Zandaka9KessanNashi + sourceRow.Zandaka9KessanNashi * sourceGendo
            .KarikataHasseiGaku10KessanNashi = .KarikataHasseiGaku10KessanNashi + sourceRow.KarikataHasseiGaku10KessanNashi * sourceGendo
            .KashikataHasseiGaku10KessanNashi = .KashikataHasseiGaku10KessanNashi + sourceRow.KashikataHasseiGaku10KessanNashi * sourceGendo
            .HasseiGaku10KessanNashi = .HasseiGaku10KessanNashi + sourceRow.HasseiGaku10KessanNashi * sourceGendo
            .Zandaka10KessanNashi = .Zandaka10KessanNashi + sourceRow.Zandaka10KessanNashi * sourceGendo
            .KarikataHasseiGaku11KessanNashi = .KarikataHasseiGaku11KessanNashi + sourceRow.KarikataHasseiGaku11KessanNashi * sourceGendo
            .KashikataHasseiGaku11KessanNashi = .KashikataHasseiGaku11KessanNashi + sourceRow.KashikataHasseiGaku11KessanNashi * sourceGendo
            .HasseiGaku11KessanNashi = .HasseiGaku11KessanNashi + sourceRow.HasseiGaku11KessanNashi * sourceGendo
            .Zandaka11KessanNashi = .Zandaka11KessanNashi + sourceRow.Zandaka11KessanNashi * sourceGendo
            .KarikataHasseiGaku12KessanNashi = .KarikataHasseiGaku12KessanNashi + sourceRow.KarikataHasseiGaku12KessanNashi * sourceGendo
            .KashikataHasseiGaku12KessanNashi = .KashikataHasseiGaku12KessanNashi + sourceRow.KashikataHasseiGaku12KessanNashi * sourceGendo
            .HasseiGaku12KessanNashi = .HasseiGaku12KessanNashi + sourceRow.HasseiGaku12KessanNashi * sourceGendo
            .Zandaka12KessanNashi = .Zandaka12KessanNashi + sourceRow.Zandaka12KessanNashi * sourceGendo
            .KarikataHasseiGaku13KessanNashi = .KarikataHasseiGaku13KessanNashi + sourceRow.KarikataHasseiGaku13KessanNashi * sourceGendo
            .KashikataHasseiGaku13KessanNashi = .KashikataHasseiGaku13KessanNashi + sourceRow.KashikataHasseiGaku13KessanNashi * sourceGendo
            .HasseiGaku13KessanNashi = .HasseiGaku13KessanNashi + sourceRow.HasseiGaku13KessanNashi * sourceGendo
            .Zandaka13KessanNashi = .Zandaka13KessanNashi + sourceRow.Zandaka13KessanNashi * sourceGendo
            .KarikataHasseiGaku1 = .KarikataHasseiGaku1 + sourceRow.KarikataHasseiGaku1 * sourceGendo
            .KashikataHasseiGaku1 = .KashikataHasseiGaku1 + sourceRow.KashikataHasseiGaku1 * sourceGendo
            .HasseiGaku1 = .HasseiGaku1 + sourceRow.HasseiGaku1 * sourceGendo
            .Zandaka1 = .Zandaka1 + sourceRow.Zandaka1 * sourceGendo
            .KarikataHasseiGaku2 = .KarikataHasseiGaku2 + sourceRow.KarikataHasseiGaku2 * sourceGendo
            .KashikataHasseiGaku2 = .KashikataHasseiGaku2 + sourceRow.KashikataHasseiGaku2 * sourceGendo
            .HasseiGaku2 = .HasseiGaku2 + sourceRow.HasseiGaku2 * sourceGendo
            .Zandaka2 = .Zandaka2 + sourceRow.Zandaka2 * sourceGendo
            .KarikataHasseiGaku3 = .KarikataHasseiGaku3 + sourceRow.KarikataHasseiGaku3 * sourceGendo
            .KashikataHasseiGaku3 = .KashikataHasseiGaku3 + sourceRow.KashikataHasseiGaku3 * sourceGendo
            .HasseiGaku3 = .HasseiGaku3 + sourceRow.HasseiGaku3 * sourceGendo
            .Zandaka3 = .Zandaka3 + sourceRow.Zandaka3 * sourceGendo
            .KarikataHasseiGaku4 = .KarikataHasseiGaku4 + sourceRow.KarikataHasseiGaku4 * sourceGendo
            .KashikataHasseiGaku4 = .KashikataHasseiGaku4 + sourceRow.KashikataHasseiGaku4 * sourceGendo
            .HasseiGaku4 = .HasseiGaku4 + sourceRow.HasseiGaku4 * sourceGendo
            .Zandaka4 = .Zandaka4 + sourceRow.Zandaka4 * sourceGendo
            .KarikataHasseiGaku5 = .KarikataHasseiGaku5 + sourceRow.KarikataHasseiGaku5 * sourceGendo
            .KashikataHasseiGaku5 = .KashikataHasseiGaku5 + sourceRow.KashikataHasseiGaku5 * sourceGendo
            .HasseiGaku5 = .HasseiGaku5 + sourceRow.HasseiGaku5 * sourceGendo
            .Zandaka5 = .Zandaka5 + sourceRow.Zandaka5 * sourceGendo
            .KarikataHasseiGaku6 = .KarikataHasseiGaku6 + sourceRow.KarikataHasseiGaku6 * sourceGendo
            .KashikataHasseiGaku6 = .KashikataHasseiGaku6 + sourceRow.KashikataHasseiGaku6 * sourceGendo
            .HasseiGaku6 = .HasseiGaku6 + sourceRow.HasseiGaku6 * sourceGendo
            .Zandaka6 = .Zandaka6 + sourceRow.Zandaka6 * sourceGendo
            .KarikataHasseiGaku7 = .KarikataHasseiGaku7 + sourceRow.KarikataHasseiGaku7 * sourceGendo
            .KashikataHasseiGaku7 = .KashikataHasseiGaku7 + sourceRow.KashikataHasseiGaku7 * sourceGendo
            .HasseiGaku7 = .HasseiGaku7 + sourceRow.HasseiGaku7 * sourceGendo
            .Zandaka7 = .Zandaka7 + sourceRow.Zandaka7 * sourceGendo
            .KarikataHasseiGaku8 = .KarikataHasseiGaku8 + sourceRow.KarikataHasseiGaku8 * sourceGendo
            .KashikataHasseiGaku8 = .KashikataHasseiGaku8 + sourceRow.KashikataHasseiGaku8 * sourceGendo
            .HasseiGaku8 = .HasseiGaku8 + sourceRow.HasseiGaku8 * sourceGendo
            .Zandaka8 = .Zandaka8 + sourceRow.Zandaka8 * sourceGendo
            .KarikataHasseiGaku9 = .KarikataHasseiGaku9 + sourceRow.KarikataHasseiGaku9 * sourceGendo
            .KashikataHasseiGaku9 = .KashikataHasseiGaku9 + sourceRow.KashikataHasseiGaku9 * sourceGendo
            .HasseiGaku9 = .HasseiGaku9 + sourceRow.HasseiGaku9 * sourceGendo
            .Zandaka9 = .Zandaka9 + sourceRow.Zandaka9 * sourceGendo
            .KarikataHasseiGaku10 = .KarikataHasseiGaku10 + sourceRow.KarikataHasseiGaku10 * sourceGendo
            .KashikataHasseiGaku10 = .KashikataHasseiGaku10 + sourceRow.KashikataHasseiGaku10 * sourceGendo
            .HasseiGaku10 = .HasseiGaku10 + sourceRow.HasseiGaku10 * sourceGendo
            .Zandaka10 = .Zandaka10 + sourceRow.Zandaka10 * sourceGendo
            .KarikataHasseiGaku11 = .KarikataHasseiGaku11 + sourceRow.KarikataHasseiGaku11 * sourceGendo
            .KashikataHasseiGaku11 = .KashikataHasseiGaku11 + sourceRow.KashikataHasseiGaku11 * sourceGendo
            .HasseiGaku11 = .HasseiGaku11 + sourceRow.HasseiGaku11 * sourceGendo
            .Zandaka11 = .Zandaka11 + sourceRow.Zandaka11 * sourceGendo
            .KarikataHasseiGaku12 = .KarikataHasseiGaku12 + sourceRow.KarikataHasseiGaku12 * sourceGendo
            .KashikataHasseiGaku12 = .KashikataHasseiGaku12 + sourceRow.KashikataHasseiGaku12 * sourceGendo
            .HasseiGaku12 = .HasseiGaku12 + sourceRow.HasseiGaku12 * sourceGendo
            .Zandaka12 = .Zandaka12 + sourceRow.Zandaka12 * sourceGendo
            .KarikataHasseiGaku13 = .KarikataHasseiGaku13 + sourceRow.KarikataHasseiGaku13 * sourceGendo
            .KashikataHasseiGaku13 = .KashikataHasseiGaku13 + sourceRow.KashikataHasseiGaku13 * sourceGendo
            .HasseiGaku13 = .HasseiGaku13 + sourceRow.HasseiGaku13 * sourceGendo
            .Zandaka13 = .Zandaka13 + sourceRow.Zandaka13 * sourceGendo
        End With

        Return targetRow

    End Function

    ''' <summary>
    ''' Fills one header row. Per-month mode dates the report by KikanTo of month shoriTsuki and
    ''' leaves RuikeiKikan null; cumulative mode dates it by KikanTo of tsukisuTo and builds
    ''' RuikeiKikan from KikanFrom of tsukisuFrom to KikanTo of tsukisuTo. Missing month rows leave
    ''' the date fields unset. The local tsukisuData array hides the field of the same name, so the
    ''' field is reached through Me.
    ''' </summary>
    Private Function GetHeaderData(ByVal nikiHikakuShisanOutputHeaderRow As CZaiNikiHikakuShisanOutputHeaderData.C_ZaiNikiHikakuShisanOutputHeaderRow, ByVal shoriTsuki As Integer _
        , ByVal tsukisuFrom As Integer _
        , ByVal tsukisuTo As Integer _
        , ByVal outputRuiseki As Integer _
        , ByVal kingakuTanni As Integer _
        , ByVal outputPattern As Integer _
        , ByVal zenkiranKingaku As Integer _
        , ByVal userContext As UserContextData _
    ) As CZaiNikiHikakuShisanOutputHeaderData.C_ZaiNikiHikakuShisanOutputHeaderRow
        Dim eraDateUtil As New DateUtil
        Dim jigenJikiGengo As JapaneseEra

        Dim sJoken As String = ""
        Dim tsukisuData As CZaiTsukisuData.C_ZaiTsukisuRow()
        If outputRuiseki = 0 Then

            tsukisuData = Me.tsukisuData.C_ZaiTsukisu.Select(" Tsukisu = " & shoriTsuki)

            If 0 < tsukisuData.Length Then
                ' ToJapaneseEra splits the end date into era name, year and month for the header.
                jigenJikiGengo = eraDateUtil.ToJapaneseEra(tsukisuData(0).KikanTo)

                '出力年月に対象月の期間終了日の元号、年、月をセットする。
                nikiHikakuShisanOutputHeaderRow.ShutsuryokuGengo = jigenJikiGengo.Era
                nikiHikakuShisanOutputHeaderRow.ShutsuryokuYear = jigenJikiGengo.Year
                nikiHikakuShisanOutputHeaderRow.ShutsuryokuTsuki = jigenJikiGengo.Month
                '出力月目に月数をセットする。
                nikiHikakuShisanOutputHeaderRow.ShutsuryokuTsukime = tsukisuData(0).Tsukisu
            End If

            nikiHikakuShisanOutputHeaderRow.SetRuikeiKikanNull()

        ElseIf outputRuiseki = 1 Then
            tsukisuData = Me.tsukisuData.C_ZaiTsukisu.Select(" Tsukisu = " & tsukisuTo)

            If 0 < tsukisuData.Length Then
                jigenJikiGengo = eraDateUtil.ToJapaneseEra(tsukisuData(0).KikanTo)

                '出力年月に終了月の期間終了日の元号、年、月をセットする。
                nikiHikakuShisanOutputHeaderRow.ShutsuryokuGengo = jigenJikiGengo.Era
                nikiHikakuShisanOutputHeaderRow.ShutsuryokuYear = jigenJikiGengo.Year
                nikiHikakuShisanOutputHeaderRow.ShutsuryokuTsuki = jigenJikiGengo.Month
                '出力月目に月数をセットする。
                nikiHikakuShisanOutputHeaderRow.ShutsuryokuTsukime = tsukisuData(0).Tsukisu
            End If

            '累計期間＝開始月の期間開始日～終了月の期間終了日
            tsukisuData = Me.tsukisuData.C_ZaiTsukisu.Select(" Tsukisu = " & tsukisuFrom)
            If 0 < tsukisuData.Length Then
                jigenJikiGengo = eraDateUtil.ToJapaneseEra(tsukisuData(0).KikanFrom)
                ' Example: a date in year 1 of an era, month 4, day 1 formats as the era name, a
                ' space, "元年", " 4月" and " 1日", since {2,2} right-aligns in two characters and
                ' ChangeGannen turns year 1 into "元".
                sJoken = String.Format("{0} {1}年{2,2}月{3,2}日", jigenJikiGengo.Era, ChangeGannen(jigenJikiGengo.Year), jigenJikiGengo.Month, jigenJikiGengo.Day)
            End If

            tsukisuData = Me.tsukisuData.C_ZaiTsukisu.Select(" Tsukisu = " & tsukisuTo)
            If 0 < tsukisuData.Length Then
                jigenJikiGengo = eraDateUtil.ToJapaneseEra(tsukisuData(0).KikanTo)
                sJoken = sJoken & "～" & String.Format("{0} {1}年{2,2}月{3,2}日", jigenJikiGengo.Era, ChangeGannen(jigenJikiGengo.Year), jigenJikiGengo.Month, jigenJikiGengo.Day)
            End If

            '開始月数 <> 終了月数
            If tsukisuFrom <> tsukisuTo Then
                ' A single-month cumulative range still prints the period for outputPattern 0 to 2
                ' but not for 3; any other pattern leaves RuikeiKikan as the new row holds it.
                nikiHikakuShisanOutputHeaderRow.RuikeiKikan = sJoken
            Else
                If outputPattern = 3 Then
                    nikiHikakuShisanOutputHeaderRow.SetRuikeiKikanNull()
                ElseIf (0 <= outputPattern AndAlso outputPattern <= 2) Then
                    nikiHikakuShisanOutputHeaderRow.RuikeiKikan = sJoken
                End If

            End If

        End If

        '顧問先ID
        nikiHikakuShisanOutputHeaderRow.KomonsakiID = userContext.Komonsaki.KomonsakiID

        '顧問先名
        nikiHikakuShisanOutputHeaderRow.KomonsakiName = userContext.Komonsaki.Name

        '集計年度（開始日）の元号、年、月、日
        jigenJikiGengo = eraDateUtil.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        ' The fiscal-year start and end come from the client context, not from the month table.
        nikiHikakuShisanOutputHeaderRow.ShukeiNendoJiGengo = jigenJikiGengo.Era
        nikiHikakuShisanOutputHeaderRow.ShukeiNendoJiYear = jigenJikiGengo.Year
        nikiHikakuShisanOutputHeaderRow.ShukeiNendoJiMonth = jigenJikiGengo.Month
        nikiHikakuShisanOutputHeaderRow.ShukeiNendoJiDay = jigenJikiGengo.Day

        '集計年度（終了日）の元号、年、月、日
        jigenJikiGengo = eraDateUtil.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
        nikiHikakuShisanOutputHeaderRow.ShukeiNendoItaruGengo = jigenJikiGengo.Era
        nikiHikakuShisanOutputHeaderRow.ShukeiNendoItaruYear = jigenJikiGengo.Year
        nikiHikakuShisanOutputHeaderRow.ShukeiNendoItaruMonth = jigenJikiGengo.Month
        nikiHikakuShisanOutputHeaderRow.ShukeiNendoItaruDay = jigenJikiGengo.Day
        ' kingakuTanni 0 labels yen and 1 thousand yen, matching the division in CreateReportData;
        ' other values leave the label unset.
        If kingakuTanni = 0 Then
            nikiHikakuShisanOutputHeaderRow.KingakuTanni = "円"
        ElseIf kingakuTanni = 1 Then
            nikiHikakuShisanOutputHeaderRow.KingakuTanni = "千円"
        End If

        ' Reads the first office row, so jimushoInfoData must hold at least one row.
        nikiHikakuShisanOutputHeaderRow.KaikeiJimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName
        '前期同月残高(0)|前期期末残高(1)
        If zenkiranKingaku = 0 Then
            ' The column title follows zenkiranKingaku, the same switch MakeZandakaMeisaiData uses
            ' to choose the comparison balance.
            nikiHikakuShisanOutputHeaderRow.TitleDoKingaku = "前 期 同 月 残 高"
        ElseIf zenkiranKingaku = 1 Then
            nikiHikakuShisanOutputHeaderRow.TitleDoKingaku = "前 期 期 末 残 高"
        End If

        Return nikiHikakuShisanOutputHeaderRow
    End Function


    ''' <summary>
    ''' Fills the amounts of one detail line from a current balance row and an optional
    ''' previous-period row, both read by column name, so account, sub-account and total rows all
    ''' fit. Debit and credit are added to whatever the line already holds. Example in cumulative
    ''' mode over months 4 to 6: previous-month balance Zandaka3, debit and credit summed over
    ''' months 4 to 6, balance Zandaka6.
    ''' </summary>
    Private Function MakeZandakaMeisaiData(ByVal tsukisu As Integer, ByVal zenkiranKingaku As Integer, ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal sorceRow As DataRow, ByVal zengetsuSorceRow As DataRow, ByVal meisaiRow As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow) As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
        Dim tsukisuFrom As Integer
        Dim tsukisuTo As Integer
        ' The range comes from the fields, so amounts are cumulative only when CreateReportData
        ' has set zaioutputRuiseki to 1.
        If zaioutputRuiseki = RuisekiKbnNashi Then
            tsukisuFrom = tsukisu
            tsukisuTo = tsukisu
        ElseIf zaioutputRuiseki = RuisekiKbnRuiseki Then
            tsukisuFrom = zaitsukisuFrom
            tsukisuTo = zaitsukisuTo
        End If
        '1.前月残高
        If tsukisu = 1 Then
            '1月目は期首残高
            meisaiRow.ZengetsuZandaka = NullReplace.NDec(sorceRow("KishuZandaka"))
        ElseIf 2 <= tsukisu AndAlso tsukisu <= 13 Then
            '２月目から１３月目までは前月の残高
            meisaiRow.ZengetsuZandaka = NullReplace.NDec(sorceRow(String.Format("Zandaka{0}{1}", tsukisu - 1, kessan)))
        End If
        '2.借方、貸方の発生額
        Select Case chohyoOrderExRow.HasseiHyogenKbn
            ' Case "0" follows the style: NikiHikakuShisanhyoSonnekiKariKashiKbn "0" nets debit
            ' minus credit like case "3", "1" shows both gross totals like case "1". In the netted
            ' form a positive net stays in Karikata and a negative one moves, made positive, to
            ' Kashikata. Example: debit 300 and credit 100 give 200 and 0; debit 100 and credit
            ' 300 give 0 and 200.
            Case "0"
                If outputStyleRow.NikiHikakuShisanhyoSonnekiKariKashiKbn.Equals("0") Then
                    '借方－貸方の差額を表示する
                    For On1 As Integer = tsukisuFrom To tsukisuTo
                        meisaiRow.Karikata = meisaiRow.Karikata + (NullReplace.NDec(sorceRow(String.Format("KarikataHasseiGaku{0}{1}", On1, kessan))) - NullReplace.NDec(sorceRow(String.Format("KashikataHasseiGaku{0}{1}", On1, kessan))))
                    Next
                    meisaiRow.Kashikata = 0 - meisaiRow.Karikata

                    'マイナスのときゼロにする
                    If meisaiRow.Karikata < 0 Then meisaiRow.Karikata = 0

                    'マイナスのときゼロにする
                    If meisaiRow.Kashikata < 0 Then meisaiRow.Kashikata = 0
                ElseIf outputStyleRow.NikiHikakuShisanhyoSonnekiKariKashiKbn.Equals("1") Then
                    '借方、貸方それぞれに加算する
                    For On4 As Integer = tsukisuFrom To tsukisuTo
                        meisaiRow.Karikata = meisaiRow.Karikata + NullReplace.NDec(sorceRow(String.Format("KarikataHasseiGaku{0}{1}", On4, kessan)))
                        meisaiRow.Kashikata = meisaiRow.Kashikata + NullReplace.NDec(sorceRow(String.Format("KashikataHasseiGaku{0}{1}", On4, kessan)))
                    Next

                End If
            ' Case "1" shows the gross debit and credit totals over the range; any HasseiHyogenKbn
            ' outside "0" to "3" leaves both unchanged.
            Case "1"
                '借方、貸方それぞれに加算する
                For On2 As Integer = tsukisuFrom To tsukisuTo
                    meisaiRow.Karikata = meisaiRow.Karikata + NullReplace.NDec(sorceRow(String.Format("KarikataHasseiGaku{0}{1}", On2, kessan)))
                    meisaiRow.Kashikata = meisaiRow.Kashikata + NullReplace.NDec(sorceRow(String.Format("KashikataHasseiGaku{0}{1}", On2, kessan)))
                Next

            ' Case "2" nets credit minus debit into Karikata, so credit 300 and debit 100 give
            ' Karikata 200 and Kashikata 0, while debit 300 and credit 100 give 0 and 200.
            Case "2"
                '貸方－借方の差額を表示する
                For On3 As Integer = tsukisuFrom To tsukisuTo
                    meisaiRow.Karikata = meisaiRow.Karikata + (NullReplace.NDec(sorceRow(String.Format("KashikataHasseiGaku{0}{1}", On3, kessan))) - NullReplace.NDec(sorceRow(String.Format("KarikataHasseiGaku{0}{1}", On3, kessan))))
                Next

                meisaiRow.Kashikata = 0 - meisaiRow.Karikata
                If meisaiRow.Karikata < 0 Then meisaiRow.Karikata = 0
                If meisaiRow.Kashikata < 0 Then meisaiRow.Kashikata = 0

            Case "3"
                '借方－貸方の差額を表示する
                For On4 As Integer = tsukisuFrom To tsukisuTo
                    meisaiRow.Karikata = meisaiRow.Karikata + (NullReplace.NDec(sorceRow(String.Format("KarikataHasseiGaku{0}{1}", On4, kessan))) - NullReplace.NDec(sorceRow(String.Format("KashikataHasseiGaku{0}{1}", On4, kessan))))
                Next

                meisaiRow.Kashikata = 0 - meisaiRow.Karikata

                'マイナスのときゼロにする
                If meisaiRow.Karikata < 0 Then meisaiRow.Karikata = 0

                'マイナスのときゼロにする
                If meisaiRow.Kashikata < 0 Then meisaiRow.Kashikata = 0

        End Select
        '3.当月残高
        If zaioutputRuiseki = RuisekiKbnNashi Then
            ' Per-month mode takes the month's closing balance, cumulative mode the balance at the
            ' last month of the range.
            meisaiRow.Zandaka = NullReplace.NDec(sorceRow(String.Format("Zandaka{0}{1}", tsukisu, kessan)))
        ElseIf zaioutputRuiseki = RuisekiKbnRuiseki Then
            meisaiRow.Zandaka = NullReplace.NDec(sorceRow(String.Format("Zandaka{0}{1}", tsukisuTo, kessan)))
        End If
        '4.前期同月残高／前期期末残高
        If Not zengetsuSorceRow Is Nothing Then
            ' zenkiranKingaku 0 compares with the previous period's same month (tsukisu, or the
            ' range end when cumulative), 1 with its period-end column Zandaka13; with no previous
            ' row the comparison balance is 0.
            If zenkiranKingaku = 0 Then
                If zaioutputRuiseki.Equals(RuisekiKbnNashi) Then
                    meisaiRow.ZennenDogetsuZandaka = NullReplace.NDec(zengetsuSorceRow(String.Format("Zandaka{0}{1}", tsukisu, kessan)))
                ElseIf zaioutputRuiseki.Equals(RuisekiKbnRuiseki) Then
                    meisaiRow.ZennenDogetsuZandaka = NullReplace.NDec(zengetsuSorceRow(String.Format("Zandaka{0}{1}", tsukisuTo, kessan)))
                End If
            ElseIf zenkiranKingaku = 1 Then
                meisaiRow.ZennenDogetsuZandaka = NullReplace.NDec(zengetsuSorceRow(String.Format("Zandaka13{0}", kessan)))
            End If
        Else
            meisaiRow.ZennenDogetsuZandaka = 0
        End If
        '5.科目全体の正負区分が"M"（負）の場合、符号を反転する
        If chohyoOrderExRow.KamokuTotalSeifuKbn.Equals("M") Then
            ' Balances are negated for KamokuTotalSeifuKbn "M" except on "****" lines, and negated
            ' again for the line's SeifuKbn "M", so both set together cancel out. Debit and credit
            ' are not negated here.
            If Not meisaiRow.KamokuCode = "****" Then
                meisaiRow.ZengetsuZandaka = -1 * meisaiRow.ZengetsuZandaka
                meisaiRow.Zandaka = -1 * meisaiRow.Zandaka
                meisaiRow.ZennenDogetsuZandaka = -1 * meisaiRow.ZennenDogetsuZandaka
            End If
        End If

        '6.帳票出力順の正負区分が"M"（負）の場合、符号を反転する
        If chohyoOrderExRow.SeifuKbn.Equals("M") Then
            meisaiRow.ZengetsuZandaka = -1 * meisaiRow.ZengetsuZandaka
            meisaiRow.Zandaka = -1 * meisaiRow.Zandaka
            meisaiRow.ZennenDogetsuZandaka = -1 * meisaiRow.ZennenDogetsuZandaka
        End If

        '7.増減額、増減率
        meisaiRow.Zogengaku = meisaiRow.Zandaka - meisaiRow.ZennenDogetsuZandaka
        ' Zogenritsu is the current balance as a percentage of the comparison balance, cut to two
        ' decimals, not the percentage change: 1,200 against 1,000 gives 120. A zero comparison
        ' balance makes it null, and 10000 or more is shown as 9999.99.
        If meisaiRow.ZennenDogetsuZandaka = 0 Then
            meisaiRow.SetZogenritsuNull()
        Else
            meisaiRow.Zogenritsu = RoundDown((meisaiRow.Zandaka / meisaiRow.ZennenDogetsuZandaka) * 100, 2)
        End If
        If meisaiRow.Zogenritsu >= 10000 Then
            meisaiRow.Zogenritsu = NullReplace.NDec(9999.99)
        End If
        Return meisaiRow
    End Function

    ''' <summary>
    ''' resultDataの各項目に初期値を設定する。
    ''' </summary>
    ''' <param name="resultData">結果情報</param>
    ''' <returns>設定した結果情報</returns>
    ''' <remarks>エラー/対象なしの場合に、初期値を返す</remarks>
    Private Function MakeErrorResultData(ByVal resultData As Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtNikiHikakuShisanhyouOutputResultData) As Jalnorex.Ixvorio.Zai.Gt.Data.ZaiGtNikiHikakuShisanhyouOutputResultData
        ' Empty header and detail arrays with OutputDataFlg False mark a result with nothing to
        ' print; properties already set on resultData, such as the style set, are kept.
        resultData.NikiHikakuShisanhyoOutputHeaderDs = New CZaiNikiHikakuShisanOutputHeaderData() {}
        resultData.NikiHikakuShisanhyoOutputMeisaiDs = New CZaiNikiHikakuShisanOutputMeisaiData() {}
        resultData.OutputDataFlg = False
        Return resultData
    End Function


    ''' <summary>
    ''' Previous-period counterpart of SetKamokuZandakaData for a multi-row group: keeps rows whose
    ''' balance at the compared month is not zero, then returns an empty array, the single row or a
    ''' merged row under the same sign, code and representative rules. Occurrence amounts play no
    ''' part in this filter. It reads the current-period array kamokuZandakaDataRow, so it must run
    ''' after SetKamokuZandakaData has replaced that array.
    ''' </summary>
    Private Function SetKamokuZenZandakaData(ByVal kamokuZandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal kensuu As Integer) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim kamokuCodeHyoki As String
        Dim dataKensuu As Integer
        Dim wkKamokuZandakaData As New CZaiKamokuZandakaData
        dataKensuu = 0
        Dim datakamokuZandakaDataRow1() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim chohyoindex As Integer
        Dim hitOrNot As Boolean = False
        kamokuCodeHyoki = String.Empty
        Dim i As Integer

        For i = 0 To kamokuZandakaRow.Length - 1
            hitOrNot = False

            ' Example: per-month mode for month 5 keeps a row only if Zandaka5, with the kessan
            ' suffix, is not zero; month 1 applies the same test to Zandaka1.
            If zaioutputRuiseki.Equals(0) Then
                If kensuu = 1 Then
                    If NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka1" & kessan)) = 0 Then
                        Continue For
                    End If
                    wkKamokuZandakaData.C_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow(i))
                    dataKensuu = dataKensuu + 1
                ElseIf NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & kensuu.ToString() & kessan)) = 0 Then
                Else
                    wkKamokuZandakaData.C_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow(i))
                    dataKensuu = dataKensuu + 1
                End If
            Else
                ' Cumulative mode keeps a row only when its balance at zaitsukisuTo is not zero.
                If NullReplace.NDec(kamokuZandakaRow(i).Item("Zandaka" & zaitsukisuTo.ToString() & kessan)) <> 0 Then
                    hitOrNot = True
                End If

                If hitOrNot Then
                    wkKamokuZandakaData.C_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow(i))
                    dataKensuu = dataKensuu + 1
                End If

            End If
        Next
        '出力対象の行がない場合
        If dataKensuu = 0 Then
            ' The row kept for zero-line output is imported without sign adjustment or code
            ' replacement.
            If outputStyleRow.NikiHikakuShisanhyoZandakaNashiKamokuKbn Then
                '残高なしも出力する場合は、最初の行を取り込む
                wkKamokuZandakaData.C_ZaiKamokuZandaka.ImportRow(kamokuZandakaRow(0))
            End If
        ElseIf dataKensuu = 1 Then
            ' Same sign and code handling as the one-row case of SetKamokuZandakaData.
            wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KishuZandaka = GetSeifuKingaku(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuNaibuID, NullReplace.NDec(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KishuZandaka))
            For tu As Integer = 1 To 13
                wkKamokuZandakaData.C_ZaiKamokuZandaka(0)("Zandaka" & tu.ToString() & kessan) = GetSeifuKingaku(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuNaibuID, NullReplace.NDec(wkKamokuZandakaData.C_ZaiKamokuZandaka(0)("Zandaka" & tu.ToString() & kessan)))

            Next

            For chi As Integer = 0 To chohyoOrderExRow.Length - 1
                If chohyoOrderExRow(chi).InyoKamokuNaibuID.Equals(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuNaibuID) Then
                    chohyoindex = chi
                End If
            Next

            If chohyoOrderExRow(chohyoindex).GyoKbn.Equals("0") Then
                wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuCode = chohyoOrderExRow(chohyoindex).KamokuCode
                wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuHyojiName = chohyoOrderExRow(chohyoindex).KamokuName
                wkKamokuZandakaData.C_ZaiKamokuZandaka(0).RowError = "CodeChanged"
            End If

        ElseIf dataKensuu > 1 Then
            Dim kensonData As New CZaiKamokuZandakaData
            Dim kensonDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

            kensonDataRow = kensonData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
            kamokuCodeHyoki = String.Empty
            dataKensuu = 0

            ' Merging mirrors SetKamokuZandakaData: each row is sign-adjusted, summed with plain
            ' signs, and the smallest code picks the representative.
            For H As Integer = 0 To wkKamokuZandakaData.C_ZaiKamokuZandaka.Count - 1

                wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KishuZandaka = GetSeifuKingaku(wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KamokuNaibuID, NullReplace.NDec(wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KishuZandaka))
                For tu As Integer = 1 To 13
                    wkKamokuZandakaData.C_ZaiKamokuZandaka(H)("Zandaka" & tu.ToString() & kessan) = GetSeifuKingaku(wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KamokuNaibuID, NullReplace.NDec(wkKamokuZandakaData.C_ZaiKamokuZandaka(H)("Zandaka" & tu.ToString() & kessan)))

                Next

                If H = 0 Then
                    kensonDataRow.ItemArray = wkKamokuZandakaData.C_ZaiKamokuZandaka(H).ItemArray
                Else
                    kensonDataRow = AddKensonKamokuZandakaData(kensonDataRow, "P", wkKamokuZandakaData.C_ZaiKamokuZandaka(H), "P")
                End If

                '最も小さい科目コードの行を代表とする
                If kamokuCodeHyoki.Equals(String.Empty) OrElse _
                        String.Compare(wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KamokuCodeChar, kamokuCodeHyoki) < 0 Then
                    kamokuCodeHyoki = wkKamokuZandakaData.C_ZaiKamokuZandaka(H).KamokuCodeChar
                    dataKensuu = H
                End If

            Next

            For chi As Integer = 0 To chohyoOrderExRow.Length - 1
                If chohyoOrderExRow(chi).InyoKamokuNaibuID.Equals(wkKamokuZandakaData.C_ZaiKamokuZandaka(0).KamokuNaibuID) Then
                    chohyoindex = chi
                End If
            Next
            If chohyoOrderExRow(chohyoindex).GyoKbn.Equals("0") Then
                If chohyoOrderExRow(chohyoindex).CodeOutputKbn.Equals("0") Then
                    kensonDataRow.KamokuCode = -9999
                    kensonDataRow.KamokuHyojiName = chohyoOrderExRow(chohyoindex).KamokuName '科目の名称
                ElseIf chohyoOrderExRow(chohyoindex).CodeOutputKbn.Equals("1") Then
                    kensonDataRow.KamokuCode = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KamokuCode
                    kensonDataRow.KamokuHyojiName = chohyoOrderExRow(chohyoindex).KamokuName
                    kensonDataRow.RowError = "CodeChanged"
                End If
            Else
                kensonDataRow.KamokuCode = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KamokuCode
                kensonDataRow.KamokuHyojiName = chohyoOrderExRow(chohyoindex).KamokuName
                kensonDataRow.RowError = "CodeChanged"
            End If
            kensonDataRow.KamokuNaibuID = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KamokuNaibuID
            kensonDataRow.HojoNaibuID = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).HojoNaibuID
            kensonDataRow.HojoCode = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).HojoCode
            kensonDataRow.KamokuHyojiName = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KamokuHyojiName
            kensonDataRow.HojoHyojiName = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).HojoHyojiName
            kensonDataRow.YosoKbn = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).YosoKbn
            kensonDataRow.KariKashiKbn = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).KariKashiKbn
            kensonDataRow.BSPLKbn = wkKamokuZandakaData.C_ZaiKamokuZandaka(dataKensuu).BSPLKbn

            kensonData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(kensonDataRow)
            wkKamokuZandakaData = kensonData

        End If
        '前期の行がない場合は当期の行の科目情報で空の行を作る
        If wkKamokuZandakaData.C_ZaiKamokuZandaka.Count = 0 And kamokuZandakaDataRow.Length <> 0 Then
            ' When no previous-period row survives but the current period has one, a row carrying
            ' only the current row's IDs, names and classification is added, so the caller still
            ' receives a previous-period row for the line.
            Dim row1 As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
            row1 = wkKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
            row1.KamokuNaibuID = kamokuZandakaDataRow(0).KamokuNaibuID
            row1.HojoNaibuID = kamokuZandakaDataRow(0).HojoNaibuID
            row1.HojoCode = kamokuZandakaDataRow(0).HojoCode
            row1.KamokuHyojiName = kamokuZandakaDataRow(0).KamokuHyojiName
            row1.HojoHyojiName = kamokuZandakaDataRow(0).HojoHyojiName
            row1.YosoKbn = kamokuZandakaDataRow(0).YosoKbn
            row1.KariKashiKbn = kamokuZandakaDataRow(0).KariKashiKbn
            row1.BSPLKbn = kamokuZandakaDataRow(0).BSPLKbn
            wkKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(row1)
        End If

        ' Returns all rows of the working table: zero or one from the filter, or the placeholder
        ' when it was added.
        datakamokuZandakaDataRow1 = wkKamokuZandakaData.C_ZaiKamokuZandaka.Select("")

        Return datakamokuZandakaDataRow1
    End Function


    ''' <summary>
    ''' Builds the list of amount column names that ZaiFw2OutputCommonLogic.GetMishiteiKamoku checks
    ''' and returns its result for the given balance table and order data. For the period-end check
    ''' only Zandaka13 is listed; otherwise each month adds its opening, debit, credit and closing
    ''' columns. Example: months 3 to 4 with isKessan True give Zandaka2, KarikataHasseiGaku3,
    ''' KashikataHasseiGaku3, Zandaka3, KarikataHasseiGaku4, KashikataHasseiGaku4 and Zandaka4.
    ''' </summary>
    Protected Function MishiteiKamokuCheck(ByVal userContext As UserContextData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal isKessan As Boolean, ByVal isZenkiMatsu As Boolean, ByVal zaiChohyoOrderData As VZaiChohyoOrderExData, ByVal kamokuZandakaDs As CZaiKamokuZandakaData) As Jalnorex.Ixvorio.Zai.Fw.Data.CZaiChohyoMishiteiKamokuListData

        Dim sqlJoken As String
        Dim prmArray As New ArrayList
        sqlJoken = String.Empty

        ' sqlJoken is the column suffix: empty for isKessan True and "KessanNashi" otherwise,
        ' matching the kessan field of CreateReportData.
        If isKessan = False Then
            sqlJoken = "KessanNashi"
        End If

        If isZenkiMatsu Then
            prmArray.Add(String.Format("Zandaka{0}{1}", 13, sqlJoken))
        Else
            Dim zandakaName As String
            For tsukisu As Integer = tsukisuFrom To tsukisuTo
                If tsukisu = 1 Then
                    prmArray.Add("KishuZandaka")
                Else
                    zandakaName = String.Format("Zandaka{0}{1}", tsukisu - 1, sqlJoken)
                    ' Only the opening column can repeat, because month m's closing column is
                    ' month m+1's opening; Contains keeps it once.
                    If Not prmArray.Contains(zandakaName) Then
                        prmArray.Add(zandakaName)
                    End If
                End If
                prmArray.Add(String.Format("KarikataHasseiGaku{0}{1}", tsukisu, sqlJoken))
                prmArray.Add(String.Format("KashikataHasseiGaku{0}{1}", tsukisu, sqlJoken))
                prmArray.Add(String.Format("Zandaka{0}{1}", tsukisu, sqlJoken))
            Next
        End If

        ' The column list and the balance table passed in, not the fields, decide what is checked,
        ' so this method can run before the shared fields are filled.
        Return New ZaiFw2OutputCommonLogic().GetMishiteiKamoku(userContext, 1, prmArray, kamokuZandakaDs, zaiChohyoOrderData)
    End Function

    ''' <summary>
    ''' Year text for dates: 1 becomes "元", 0 an empty string, and any other year is right-aligned
    ''' in two characters, so 5 becomes " 5" and 12 stays "12".
    ''' </summary>
    Protected Function ChangeGannen(ByVal val As Integer) As String
        '元号の初年度の表示を考慮
        If val = 1 Then
            Return "元"
        ElseIf val = 0 Then
            Return String.Empty
        Else
            Return String.Format("{0,2}", val)
        End If
    End Function
End Class
