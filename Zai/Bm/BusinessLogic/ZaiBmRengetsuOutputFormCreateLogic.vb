' Builds the datasets for a department-by-month report: one header and one detail dataset per
' page, where a page is one month, one department and one selected page kind (P&L or manufacturing
' cost). CreateReportData loads its inputs in a fixed order: output style, period months, fiscal
' year, office, departments, report order, then balances or budget depending on HyojiKingaku. It
' then walks months, departments and page kinds, filling two parallel arrays that share one index.
' If an input is missing, CreateReportData calls one of two MakeErrorResultData overloads. One
' returns zero pages and the other returns blank placeholder pages. The department count is kept
' in the instance field bumonSu between the department lookup and the output loop.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data

'/*--------------------------------------------------------------------------------------------------*
' * 機能：
' *  <p>部門別連月の出力書式の作成を行う。</p>
' *
' * 機能詳細：
' *  [部門別連月の出力書式作成処理]
' *--------------------------------------------------------------------------------------------------*/
Partial Public Class ZaiBmRengetsuOutputFormCreateLogic
    Inherits BusinessLogicBase

#Region " 定数定義 "

    ''' <summary>
    ''' Written into TitleKbn on P&amp;L pages. In the placeholder builder it is also compared
    ''' directly against the SonnekiKeisan input flag, so its value 1 doubles as the "selected"
    ''' value there.
    ''' </summary>
    Const SonnekiKeisanTitleKbn As Integer = 1
    ''' <summary>
    ''' Written into TitleKbn on manufacturing-cost pages. Unlike the P&amp;L constant, it is never
    ''' compared against an input flag; the SeizoGenka check uses the literal 1.
    ''' </summary>
    Const SeizoGenkaTitleKbn As Integer = 2

#End Region

#Region " インスタンス変数定義 "

    ''' <summary>
    ''' Set in CreateReportData once departments are known, and used as the upper bound of both the
    ''' ID copy loop and the department loop of the output pass.
    ''' </summary>
    Private bumonSu As Integer

#End Region

#Region " メソッド "

    ''' <summary>
    ''' Builds header and detail datasets for every month in TsukisuFrom to TsukisuTo and every
    ''' matching department. Missing prerequisite data does not throw here. Instead an error
    ''' result is returned, with either zero pages or blank placeholder pages depending on how
    ''' far processing got.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal bumonRengetsuInputFormData As ZaiBumonRengetsuInputFormData) _
                                    As ZaiBmRengetsuOutputFormResultData


        '*********************
        ' 前準備、必要なデータの取得
        '*********************
        ' 指定された条件をローカル変数に格納
        Dim fromTsukisu As Integer = bumonRengetsuInputFormData.TsukisuFrom
        ' The month loop runs from fromTsukisu to toTsukisu inclusive. If fromTsukisu is greater
        ' than toTsukisu, the loop body never runs and no page is written, though the arrays are
        ' still sized.
        Dim toTsukisu As Integer = bumonRengetsuInputFormData.TsukisuTo
        Dim kessanShiwake As Integer = bumonRengetsuInputFormData.KessanShiwake
        Dim shutsuKingaku As Integer = bumonRengetsuInputFormData.ShutsuKingaku
        ' Value 1 loads balances and budget, value 2 loads only the budget, and any other value
        ' loads neither. In that last case fw2ZandakaData and ms1YosanData stay Nothing and are
        ' still passed to every detail call.
        Dim hyojiKingaku As Integer = bumonRengetsuInputFormData.HyojiKingaku
        Dim youshiShurui As Integer = bumonRengetsuInputFormData.YoushiShurui
        Dim sonnekiKeisan As Integer = bumonRengetsuInputFormData.SonnekiKeisan
        Dim seizoGenka As Integer = bumonRengetsuInputFormData.SeizoGenka
        ' Only a value of exactly 1 passes True to the balance lookup; every other value passes
        ' False.
        Dim haifuGakuSettei As Integer = bumonRengetsuInputFormData.HaifuGakuSettei
        Dim bumonKbn As Integer = bumonRengetsuInputFormData.BumonKbn
        Dim fromBumonCode As String = bumonRengetsuInputFormData.FromBumonCode
        Dim toBumonCode As String = bumonRengetsuInputFormData.ToBumonCode

        ' 常用
        Dim jigyoNendoData() As ZaiFw6JigyoNendoData
        ' Starts as Nothing so the check after the fiscal-year search can tell whether any year
        ' with KiKbn 1 was found.
        Dim jigyoNendo As ZaiFw6JigyoNendoData = Nothing
        Dim jigyoDataEraFrom As JapaneseEra
        Dim jigyoDataEraTo As JapaneseEra
        Dim jimushoInfoData As CmmJimushoInfoData
        Dim dateUtility As DateUtil

        ' 表示/印刷制御
        Dim bumonDataDs As CmmZaiKomonsakiBumonInfoData
        ' Filled in the table's row order. The output loop visits departments in this same order,
        ' so it sets the department order of the pages.
        Dim bumonNaibuID() As Integer
        ' Stays Nothing unless HyojiKingaku is 1.
        Dim fw2ZandakaData As CZaiBumonGokeiZandakaData = Nothing
        ' Stays Nothing unless HyojiKingaku is 1 or 2.
        Dim ms1YosanData As CZaiBumonGokeiKamokuYosanData = Nothing
        Dim chohyoOrderExData As VZaiChohyoOrderExData
        Dim outputStyleDr As ZaiOutputStyleData.M_ZaiOutputStyleRow

        ' 出力データの取得
        ' 出力データ部自体の取得はPG要件定義参照
        ' ソートは出力データ部自体の取得(SP作成)内で行っている
        Dim rengetsuOutputFormHeaderData() As CZaiBumonRengetsuOutputFormHeaderData
        Dim rengetsuOutputFormMeisaiData() As CZaiBumonRengetsuOutputFormMeisaiData
        Dim rengetsuOutputFormHeaderDrs As CZaiBumonRengetsuOutputFormHeaderData
        Dim resultDS As ZaiBmRengetsuOutputFormResultData

        ' 各種カウンター
        Dim bumonIndex As Integer
        Dim outputIndexCount As Integer

        '*********************
        ' 必要なデータの取得
        '*********************
        ' 出力書式スタイルを取得
        resultDS = New ZaiBmRengetsuOutputFormResultData

        ' The result dataset is created before this lookup, so even the earliest error return
        ' still carries the style dataset that was loaded here.
        resultDS.OutputStyleDs = New ZaiOutputStyleDac().SelectInfo(userContext.JimushoID, _
                                                                    userContext.Komonsaki.NaibuID, _
                                                                    Nothing, _
                                                                    Nothing, _
                                                                    0)

        ' Only the first style row is used. With no row at all, the result has zero pages.
        If resultDS.OutputStyleDs.M_ZaiOutputStyle.Count = 0 Then
            ' The zero-page overload is used because period, fiscal-year and office data needed
            ' for placeholder headers have not been loaded yet.
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        Else
            ' This single row is passed unchanged to every detail call in the output loop.
            outputStyleDr = resultDS.OutputStyleDs.M_ZaiOutputStyle.Item(0)
        End If


        '*********************
        ' 事業年度、時点月数の取得を行う 
        '*********************
        ' インスタンス生成
        Dim tsukisuCalcLogic As ZaiFwTsukisuCalcLogic = _
            New ZaiFwTsukisuCalcLogic()

        ' 時点月数の取得
        ' 時点月数データ(前期/当期を決定するためだけに使用(第二引数を1とする))
        Dim tsukisuOutputData As CZaiTsukisuData = _
            tsukisuCalcLogic.GetTsukiInfo(userContext, _
                                          1)
        ' 事業年度データ取得
        jigyoNendoData = tsukisuCalcLogic.GetJigyoNendo(userContext)

        ' インスタンス解放
        tsukisuCalcLogic = Nothing

        ' 必要なデータが取得出来なかった場合、エラーとする。
        If tsukisuOutputData Is Nothing OrElse _
           jigyoNendoData.Length = 0 Then
            ' エラーメッセージデータを戻す
            resultDS = MakeErrorResultData(resultDS)
            ' A missing period-month dataset or an empty fiscal-year list gives a zero-page
            ' result.
            Return resultDS
        End If

        ' 事業年度情報を渡し、対象となる事業年度情報取得
        For jigyoNendoIndex As Integer = 0 To jigyoNendoData.Length - 1
            ' The first year whose KiKbn is 1 is used. If no such year exists, an error result
            ' is returned below.
            If jigyoNendoData(jigyoNendoIndex).KiKbn = 1 Then
                ' Stopping at the first match means a later year with KiKbn 1 is ignored.
                jigyoNendo = jigyoNendoData(jigyoNendoIndex)
                Exit For
            End If
        Next jigyoNendoIndex

        ' Reached when the loop found no year with KiKbn 1, or when the list was walked completely
        ' without a match.
        If jigyoNendo Is Nothing Then
            ' エラーメッセージデータを戻す
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If

        ' 先ほど取得した事業年度情報から和暦で取得
        dateUtility = New DateUtil()

        ' The start and end of the chosen fiscal year, in era form. Every header, placeholder or
        ' real, gets these same two values.
        jigyoDataEraFrom = dateUtility.ToJapaneseEra(jigyoNendo.FromJigyoNendo)
        jigyoDataEraTo = dateUtility.ToJapaneseEra(jigyoNendo.ToJigyoNendo)


        '*********************
        ' 事務所データの取得
        '*********************
        jimushoInfoData = GetJimushoData(userContext)
        ' Office data is needed because every header reads JimushoName from its first row.
        If jimushoInfoData.M_CmmJimushoInfo.Count = 0 Then
            ' エラーメッセージデータを戻す
            resultDS = MakeErrorResultData(resultDS)
            ' The check runs before any header is built because headers index the first office row
            ' without checking again.
            Return resultDS
        End If


        '*********************
        ' 部門を取得
        '*********************
        bumonDataDs = GetBumonData(userContext, bumonKbn, fromBumonCode, toBumonCode)

        'データなし
        If bumonDataDs.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            ' エラーメッセージデータを戻す
            resultDS = MakeErrorResultData(resultDS, jigyoDataEraFrom, jigyoDataEraTo, _
                                       JimushoInfoData:=jimushoInfoData, _
                                       BumonRengetsuInputFormData:=bumonRengetsuInputFormData, _
                                       TsukisuOutputData:=tsukisuOutputData)
            ' No department rows are passed here, so the overload makes one page per month for
            ' each selected kind, with blank department fields. Example: months 1 to 3 with both
            ' kinds selected gives 3 * 2 = 6 pages.
            Return resultDS
        End If
        ' The count is kept in an instance field, so concurrent calls on the same instance
        ' would overwrite each other's value.
        bumonSu = bumonDataDs.M_CmmZaiKomonsakiBumonInfo.Count
        ' ReDim takes an upper bound, so bumonSu - 1 gives exactly one slot per department.
        ReDim bumonNaibuID(bumonSu - 1)
        ' Copies each department's internal ID into an array. The balance and budget lookups and
        ' the per-department filter below both take the IDs in this form.
        For bumonIndex = 0 To bumonSu - 1
            bumonNaibuID(bumonIndex) = bumonDataDs.M_CmmZaiKomonsakiBumonInfo.Item(bumonIndex).BumonNaibuID
        Next

        ' Reassigned for each department inside the output loop, then handed to both the header
        ' and the detail builder for that page.
        Dim bumonDr As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()

        '部門連番順にソート
        bumonDr = CType(bumonDataDs.M_CmmZaiKomonsakiBumonInfo.Select, CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())


        '*********************
        ' 帳票Order
        '********************

        chohyoOrderExData = GetChohyoOrderExData(userContext, sonnekiKeisan, seizoGenka)

        ' When no report order row exists, the result still gets one placeholder page per
        ' department, month and selected page kind.
        If chohyoOrderExData.V_ZaiChohyoOrderEx.Count = 0 Then
            ' エラーメッセージデータを戻す
            resultDS = MakeErrorResultData(resultDS, jigyoDataEraFrom, jigyoDataEraTo, bumonNaibuID, bumonDataDs, tsukisuOutputData, bumonRengetsuInputFormData, JimushoInfoData:=jimushoInfoData)
            ' Departments are known at this point, so the placeholder result has one page set per
            ' department per month instead of one per month.
            Return resultDS
        End If


        '*********************
        ' 残高を取得
        '********************

        If hyojiKingaku = 1 Then
            ' This branch fetches the department balance totals first and the budget totals
            ' second. Each fetch returns early when it yields no rows.
            Dim zandakaLogic As New ZaiFw2ZandakaLogic
            '表示/印刷制御用：部門合計残高から必要データを取得する
            'パラメータ：集計単位＝デフォルト(1:会計単位)
            If haifuGakuSettei = 1 Then
                ' The two calls differ only in the last argument, which follows HaifuGakuSettei.
                ' KessanShiwake is passed as its decimal string, for example 0 becomes "0".
                fw2ZandakaData = zandakaLogic.GetGokeiBumonZandakaInfo(userContext, _
                                                                       1, _
                                                                       bumonNaibuID, _
                                                                       kessanShiwake.ToString, _
                                                                       True)
            Else
                ' Reached for any HaifuGakuSettei other than 1, including unexpected values.
                fw2ZandakaData = zandakaLogic.GetGokeiBumonZandakaInfo(userContext, _
                                                                       1, _
                                                                       bumonNaibuID, _
                                                                       kessanShiwake.ToString, _
                                                                       False)
            End If
            ' Unlike the department and order errors, a missing balance or budget returns zero
            ' pages rather than placeholders.
            If fw2ZandakaData.C_ZaiBumonGokeiZandaka.Count = 0 Then
                ' エラーメッセージデータを戻す
                resultDS = MakeErrorResultData(resultDS)
                ' A zero-page result is returned even though departments and report order are
                ' already known.
                Return resultDS
            End If
            '表示/印刷制御用：部門合計予算から必要データを取得する
            'パラメータ：集計単位＝デフォルト(1:会計単位)
            Dim yosanLogic As ZaiMsYosanLogic = New ZaiMsYosanLogic
            ' Budget totals are loaded for the same department IDs, with the aggregation unit 1
            ' named in the comment above.
            ms1YosanData = yosanLogic.GetGokeiBumonYosanInfo(userContext, _
                                                             bumonNaibuID, _
                                                             1)
            ' The budget is required as well, so an empty budget result ends the call even when
            ' balances exist.
            If ms1YosanData.C_ZaiBumonGokeiKamokuYosan.Count = 0 Then
                ' エラーメッセージデータを戻す
                resultDS = MakeErrorResultData(resultDS)
                Return resultDS
            End If

        ElseIf hyojiKingaku = 2 Then
            '表示/印刷制御用：部門合計予算から必要データを取得する
            'パラメータ：集計単位＝デフォルト(1:会計単位)
            Dim yosanLogic As ZaiMsYosanLogic = New ZaiMsYosanLogic
            ' With HyojiKingaku 2, only the budget is loaded and fw2ZandakaData stays Nothing for
            ' the detail calls.
            ms1YosanData = yosanLogic.GetGokeiBumonYosanInfo(userContext, _
                                                             bumonNaibuID, _
                                                             1)

            ' The same empty-budget rule applies as in the HyojiKingaku 1 branch.
            If ms1YosanData.C_ZaiBumonGokeiKamokuYosan.Count = 0 Then
                ' エラーメッセージデータを戻す
                resultDS = MakeErrorResultData(resultDS)
                Return resultDS
            End If

        End If

        '**********************
        ' 配列の数をあらかじめ計算
        '**********************
        resultDS.HairetsuNumber = GetHairetsuNumber(userContext, fromTsukisu, toTsukisu, sonnekiKeisan, seizoGenka, bumonKbn, fromBumonCode, toBumonCode)

        ' ReDim takes an upper bound, so each array has HairetsuNumber + 1 slots. The loop
        ' below writes (months) * (departments) * (number of page kinds selected) entries, and
        ' the arrays must be at least that long or the index throws. Any slot past the pages
        ' actually written stays Nothing.
        ReDim rengetsuOutputFormHeaderData(resultDS.HairetsuNumber)
        ' The detail array is sized the same as the header array, so both share one index per
        ' page.
        ReDim rengetsuOutputFormMeisaiData(resultDS.HairetsuNumber)


        '*********************************
        '部門毎に該当月を表示
        '*********************************


        outputIndexCount = 0

        '時点月数分データを作成する
        For tsukisuIndex As Integer = fromTsukisu To toTsukisu
            'bumonDrsは部門内部ID順にソートされているため
            '順次処理されていく

            For bumonIndex = 0 To bumonSu - 1

                ' The filter value comes from this same table, so at least one row matches.
                ' The whole matching array is passed on.
                bumonDr = CType(bumonDataDs.M_CmmZaiKomonsakiBumonInfo.Select("BumonNaibuID = " + CType(bumonNaibuID(bumonIndex), String)), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())
                ' Pages are stored month first, then department, then P&L before manufacturing
                ' cost. Example: months 4 to 5, departments A and B, both kinds selected gives
                ' 4A-P&L, 4A-cost, 4B-P&L, 4B-cost, then the same four for month 5. Consumers
                ' pair header and detail entries by this shared index.
                If (sonnekiKeisan = 1) Then
                    'ヘッダーデータ
                    rengetsuOutputFormHeaderDrs = RengetsuOutputFormHeader(tsukisuIndex, userContext, SonnekiKeisanTitleKbn, hyojiKingaku, bumonDr, jigyoDataEraFrom, jigyoDataEraTo, tsukisuOutputData, jimushoInfoData)

                    'メイン部
                    rengetsuOutputFormHeaderData(outputIndexCount) = rengetsuOutputFormHeaderDrs
                    '月次出力部分を取得
                    rengetsuOutputFormMeisaiData(outputIndexCount) = RengetsuOutputFormMeisai(tsukisuIndex, userContext, bumonIndex, bumonNaibuID(bumonIndex), chohyoOrderExData, fw2ZandakaData, ms1YosanData, bumonDr, outputStyleDr, tsukisuOutputData, fromTsukisu, haifuGakuSettei, hyojiKingaku, kessanShiwake, shutsuKingaku, rengetsuOutputFormHeaderDrs)


                    ' A page counts as output only when its detail dataset exists and has
                    ' rows. Once set to True, the flag is not cleared again within this call.
                    If Not rengetsuOutputFormMeisaiData(outputIndexCount) Is Nothing AndAlso _
                      rengetsuOutputFormMeisaiData(outputIndexCount).C_ZaiBumonRengetsuOutputFormMeisai.Count <> 0 Then
                        ' OutputDataFlg starts False in a new result dataset, so it is True only
                        ' when some page got at least one detail row.
                        resultDS.OutputDataFlg = True
                    End If

                    ' The index advances even when the detail dataset is Nothing or empty. This
                    ' keeps header and detail entries at the same position for every page.
                    outputIndexCount = outputIndexCount + 1

                End If

                ' This test is independent of the P&L test, so with both flags at 1 each
                ' department gets two consecutive pages per month.
                If (seizoGenka = 1) Then
                    'ヘッダーデータ
                    rengetsuOutputFormHeaderDrs = RengetsuOutputFormHeader(tsukisuIndex, userContext, SeizoGenkaTitleKbn, hyojiKingaku, bumonDr, jigyoDataEraFrom, jigyoDataEraTo, tsukisuOutputData, jimushoInfoData)

                    'メイン部
                    rengetsuOutputFormHeaderData(outputIndexCount) = rengetsuOutputFormHeaderDrs
                    ' The header dataset just built is passed as the last argument, so the detail
                    ' call for this page sees the header with its TitleKbn set to the
                    ' manufacturing-cost value.
                    rengetsuOutputFormMeisaiData(outputIndexCount) = RengetsuOutputFormMeisai(tsukisuIndex, userContext, bumonIndex, bumonNaibuID(bumonIndex), chohyoOrderExData, fw2ZandakaData, ms1YosanData, bumonDr, outputStyleDr, tsukisuOutputData, fromTsukisu, haifuGakuSettei, hyojiKingaku, kessanShiwake, shutsuKingaku, rengetsuOutputFormHeaderDrs)


                    ' The same detail-row test as for the P&L page, so either page kind can set
                    ' the flag.
                    If Not rengetsuOutputFormMeisaiData(outputIndexCount) Is Nothing AndAlso _
                      rengetsuOutputFormMeisaiData(outputIndexCount).C_ZaiBumonRengetsuOutputFormMeisai.Count <> 0 Then
                        resultDS.OutputDataFlg = True
                    End If

                    ' This advance is shared with the P&L branch. After both kinds the index has
                    ' moved by two for this department.
                    outputIndexCount = outputIndexCount + 1

                End If
            Next
        Next

        ' Slots past outputIndexCount - 1 stay Nothing, so callers must not assume every array
        ' entry is set.
        resultDS.RengetsuOutputFormHeaderDs = rengetsuOutputFormHeaderData
        ' The detail array is assigned at the same moment as the header array, keeping both
        ' aligned by index.
        resultDS.RengetsuOutputFormMeisaiDs = rengetsuOutputFormMeisaiData

        '出力区分
        resultDS.SonnekiOutputKbn = NullReplace.NBool(IIf(sonnekiKeisan = 1, True, False))
        ' Only an input of exactly 1 gives True. IIf returns an Object, which is passed through
        ' NullReplace.NBool before it is stored as a Boolean.
        resultDS.SeizoOutputKbn = NullReplace.NBool(IIf(seizoGenka = 1, True, False))

        ' The result is the same instance that was created at the start and filled along the way.
        Return resultDS

    End Function

    ''' <summary>
    ''' エラー時用の戻り値用データセットを作成する
    ''' </summary>
    ''' <param name="resultDs">連月出力書式のデータセット</param>
    ''' <returns>ZaiBmRengetsuOutputFormResultData:連月出力書式のデータセット</returns>
    ''' <remarks></remarks>
    Private Function MakeErrorResultData(ByVal resultDS As ZaiBmRengetsuOutputFormResultData) _
                                         As ZaiBmRengetsuOutputFormResultData

        ' ReDim to -1 produces zero-length arrays, not Nothing. HairetsuNumber is left as it
        ' was.
        ReDim resultDS.RengetsuOutputFormHeaderDs(-1)
        ' Callers can read Length on both arrays without a Nothing check, and it will be 0.
        ReDim resultDS.RengetsuOutputFormMeisaiDs(-1)
        ' Both page-kind flags are forced to False, whatever the input requested.
        resultDS.SonnekiOutputKbn = False
        resultDS.SeizoOutputKbn = False
        ' No page exists in this result, so it is marked as having no output data.
        resultDS.OutputDataFlg = False

        ' Returns the same object it received, modified in place. Callers reassign resultDS only
        ' for readability.
        Return resultDS

    End Function

    ''' <summary>
    ''' This builds blank placeholder pages instead of the zero pages the one-argument overload
    ''' returns. The header fields are filled from the arguments and the detail datasets are
    ''' left empty. bumonRengetsuInputFormData is declared Optional but is read unconditionally,
    ''' so callers must always supply it. The same holds for tsukisuOutputData and for
    ''' jimushoInfoData, which needs at least one row.
    ''' </summary>
    Private Function MakeErrorResultData(ByVal resultDS As ZaiBmRengetsuOutputFormResultData, _
                                         ByVal jigyoDataEraFrom As JapaneseEra, _
                                         ByVal jigyoDataEraTo As JapaneseEra, _
                                         Optional ByVal bumonNaibuID() As Integer = Nothing, _
                                         Optional ByVal komonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData = Nothing, _
                                         Optional ByVal tsukisuOutputData As CZaiTsukisuData = Nothing, _
                                         Optional ByVal bumonRengetsuInputFormData As ZaiBumonRengetsuInputFormData = Nothing, _
                                         Optional ByVal jimushoInfoData As CmmJimushoInfoData = Nothing) _
                                         As ZaiBmRengetsuOutputFormResultData

        ' Shared by both branches of the month loop. It is the position where the next placeholder
        ' page goes in both arrays.
        Dim outputIndexCount As Integer
        ' Holds the number of pages to build. It also serves as the upper bound when the two
        ' arrays are allocated.
        Dim tsukisuLoopCount As Integer

        ' Placeholder pages carry no detail rows, so the output flag is always False here.
        resultDS.OutputDataFlg = False

        ' 出力対象となる部門（この場合は法人）が存在しない場合など
        If komonsakiBumonInfoData Is Nothing OrElse _
           komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            ' With no department rows, there is one page per month for each page kind. With
            ' department rows, that count is multiplied by the number of department IDs.
            tsukisuLoopCount = bumonRengetsuInputFormData.TsukisuTo - _
                               bumonRengetsuInputFormData.TsukisuFrom + 1
        Else
            ' Example: 2 department IDs and months 4 to 6 give 2 * (6 - 4 + 1) = 6 before the
            ' page-kind factor.
            tsukisuLoopCount = bumonNaibuID.Length * _
                               (bumonRengetsuInputFormData.TsukisuTo - bumonRengetsuInputFormData.TsukisuFrom + 1)
        End If
        ' Only a flag value of exactly 1 counts as selected. When both flags are 1, the page
        ' count doubles.
        If bumonRengetsuInputFormData.SonnekiKeisan = 1 AndAlso _
                bumonRengetsuInputFormData.SeizoGenka = 1 Then
            ' Example: the 6 from above becomes 12 when both kinds are selected.
            tsukisuLoopCount = tsukisuLoopCount * 2
        ElseIf bumonRengetsuInputFormData.SonnekiKeisan = 1 AndAlso _
                bumonRengetsuInputFormData.SeizoGenka = 0 Then
            ' A single kind keeps the count unchanged.
            tsukisuLoopCount = tsukisuLoopCount * 1
        ElseIf bumonRengetsuInputFormData.SonnekiKeisan = 0 AndAlso _
                bumonRengetsuInputFormData.SeizoGenka = 1 Then
            ' If neither flag is 1, no branch matches and the count is also unchanged, but no page
            ' is written below, so every slot stays Nothing.
            tsukisuLoopCount = tsukisuLoopCount * 1
        End If
        ' Here HairetsuNumber holds a page count. The array bound that CreateReportData computes
        ' through GetHairetsuNumber is replaced by this value.
        resultDS.HairetsuNumber = tsukisuLoopCount

        'ヘッダーデータ
        Dim rengetsuOutputFormHeaderData_Ex As CZaiBumonRengetsuOutputFormHeaderData
        ' A new detached row is created for each page, filled, and then added to that page's own
        ' header dataset.
        Dim rengetsuOutputFormHeaderDrs As CZaiBumonRengetsuOutputFormHeaderData.C_ZaiBumonRengetsuOutputFormHeaderRow
        ' Both arrays get tsukisuLoopCount + 1 slots, while the loops below write at most
        ' tsukisuLoopCount pages, so the last slot stays Nothing. Example: 3 months, 2
        ' departments and both page kinds give 3 * 2 * 2 = 12, so slots 0 to 11 are filled and
        ' slot 12 is Nothing.
        Dim rengetsuOutputFormHeaderData() As CZaiBumonRengetsuOutputFormHeaderData = New CZaiBumonRengetsuOutputFormHeaderData(tsukisuLoopCount) {}

        ' Reused for each era conversion of a period end date, for both the submission fields and
        ' the twelve month slots.
        Dim jigyoDataEraFrom_Ex As JapaneseEra
        ' One converter instance serves every page and month in this call.
        Dim dateUtility As DateUtil

        ' Reassigned twice per page: first to the single current-month row, then to all
        ' current-period rows up to that month.
        Dim tsukisuOutputDrs As CZaiTsukisuData.C_ZaiTsukisuRow()

        ' Only set on the department branch, where it holds the row matching the current
        ' department ID.
        Dim bumonDrs As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow()

        ' テーブルモジュール定義
        Dim rengetsuOutputFormMeisaiData() As CZaiBumonRengetsuOutputFormMeisaiData = New CZaiBumonRengetsuOutputFormMeisaiData(tsukisuLoopCount) {}

        '変数初期化
        dateUtility = New DateUtil

        '出力月数ループ
        For tsukisuIndex As Integer = bumonRengetsuInputFormData.TsukisuFrom To bumonRengetsuInputFormData.TsukisuTo
            ' This test does not change between months. It only picks whether each month gets
            ' one department-less page set or one page set per department.
            If komonsakiBumonInfoData Is Nothing OrElse _
                    komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then

                '決算と正味の部分を作成
                For sonnekiSeizo As Integer = 0 To 1
                    ' This compares the input flag against SonnekiKeisanTitleKbn, whose value
                    ' is 1. Changing that constant also changes which input value selects the
                    ' P&L page.
                    If (sonnekiSeizo = 0 AndAlso bumonRengetsuInputFormData.SonnekiKeisan = SonnekiKeisanTitleKbn) OrElse _
                        (sonnekiSeizo = 1 AndAlso bumonRengetsuInputFormData.SeizoGenka = 1) Then

                        'ヘッダー部
                        rengetsuOutputFormHeaderData_Ex = New CZaiBumonRengetsuOutputFormHeaderData
                        ' The row stays detached until all fields are set, and is added to its
                        ' dataset only after that.
                        rengetsuOutputFormHeaderDrs = rengetsuOutputFormHeaderData_Ex.C_ZaiBumonRengetsuOutputFormHeader.NewC_ZaiBumonRengetsuOutputFormHeaderRow

                        'データ部
                        rengetsuOutputFormHeaderDrs.Tsukisu = tsukisuIndex
                        ' There is no department on this path, so the department code and name
                        ' are blank.
                        rengetsuOutputFormHeaderDrs.BumonCode = ""
                        ' sonnekiSeizo 0 is always the P&L page and 1 is the manufacturing-cost
                        ' page, so within a month P&L comes first, matching CreateReportData.
                        If sonnekiSeizo = 0 Then
                            rengetsuOutputFormHeaderDrs.TitleKbn = SonnekiKeisanTitleKbn
                        ElseIf sonnekiSeizo = 1 Then
                            rengetsuOutputFormHeaderDrs.TitleKbn = SeizoGenkaTitleKbn
                        End If
                        ' Blank like BumonCode, because this path builds pages that have no
                        ' department.
                        rengetsuOutputFormHeaderDrs.BumonName = ""
                        ' A HyojiKingaku other than 1 or 2 leaves YosanKbn unset.
                        If bumonRengetsuInputFormData.HyojiKingaku = 1 Then
                            ' This literal is what the header shows for actual amounts when
                            ' HyojiKingaku is 1.
                            rengetsuOutputFormHeaderDrs.YosanKbn = "【実績】"
                        ElseIf bumonRengetsuInputFormData.HyojiKingaku = 2 Then
                            ' This literal is what the header shows for budget amounts when
                            ' HyojiKingaku is 2.
                            rengetsuOutputFormHeaderDrs.YosanKbn = "【予算】"
                        End If
                        ' The fiscal-year start and end come from the values the caller computed
                        ' and are identical on every page.
                        rengetsuOutputFormHeaderDrs.FromJigyoNendoEra = jigyoDataEraFrom.Era
                        rengetsuOutputFormHeaderDrs.FromJigyoNendoNen = jigyoDataEraFrom.Year
                        rengetsuOutputFormHeaderDrs.FromJigyoNendoTsuki = jigyoDataEraFrom.Month
                        rengetsuOutputFormHeaderDrs.FromJigyoNendoHi = jigyoDataEraFrom.Day
                        rengetsuOutputFormHeaderDrs.ToJigyoNendoEra = jigyoDataEraTo.Era
                        rengetsuOutputFormHeaderDrs.ToJigyoNendoNen = jigyoDataEraTo.Year
                        rengetsuOutputFormHeaderDrs.ToJigyoNendoTsuki = jigyoDataEraTo.Month
                        ' Day is copied for both ends of the fiscal year, while the submission
                        ' fields below keep only era, year and month.
                        rengetsuOutputFormHeaderDrs.ToJigyoNendoHi = jigyoDataEraTo.Day

                        ' 当年度の時点月数を求める
                        tsukisuOutputDrs = tsukisuOutputData.C_ZaiTsukisu.Select("YukoKbn = true And KiKbn = 1 And Tsukisu = " + tsukisuIndex.ToString)
                        ' The submission date shown in the header is the era-converted end
                        ' date of the current month's period.
                        jigyoDataEraFrom_Ex = dateUtility.ToJapaneseEra(tsukisuOutputDrs(0).KikanTo)

                        ' The month loop's precondition is that the current period has a valid row
                        ' for this month. The first match is indexed directly before these fields
                        ' are set.
                        rengetsuOutputFormHeaderDrs.TeishutsuEra = jigyoDataEraFrom_Ex.Era
                        rengetsuOutputFormHeaderDrs.TeishutsuNen = jigyoDataEraFrom_Ex.Year
                        ' Unlike the month slots below, this month comes from the era conversion
                        ' of KikanTo, not from the row's Tsuki field.
                        rengetsuOutputFormHeaderDrs.TeishutsuTsuki = jigyoDataEraFrom_Ex.Month

                        ' 年度の最後の月までの時点月数を計算する
                        tsukisuOutputDrs = _
                                tsukisuOutputData.C_ZaiTsukisu.Select( _
                                        "KiKbn = 1 And " & _
                                        "YukoKbn = True And " & _
                                        "Tsukisu <= " & CType(tsukisuIndex, String) _
                                        , "Tsukisu ASC")

                        ' Example: for month 3 the rows for Tsukisu 1, 2 and 3 fill Era1 to
                        ' Tsuki3, and slots 4 to 12 are left unset on this page.
                        If tsukisuOutputDrs.Length > 0 Then
                            For tsukisuRow As Integer = 0 To tsukisuOutputDrs.Length - 1
                                ' Each row's period end date is converted separately, so slots
                                ' that fall in different eras or years each get their own values.
                                jigyoDataEraFrom_Ex = dateUtility.ToJapaneseEra(tsukisuOutputDrs(tsukisuRow).KikanTo)

                                ' A Tsukisu outside 1 to 12 matches no Case, and that row is
                                ' skipped.
                                Select Case tsukisuOutputDrs(tsukisuRow).Tsukisu
                                    Case 1
                                        rengetsuOutputFormHeaderDrs.Era1 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen1 = jigyoDataEraFrom_Ex.Year
                                        ' Nen comes from the era conversion of KikanTo, but
                                        ' Tsuki is the row's own Tsuki field, not the month of
                                        ' KikanTo.
                                        rengetsuOutputFormHeaderDrs.Tsuki1 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    ' Cases 2 to 12 repeat the Case 1 pattern for their own
                                    ' numbered fields.
                                    Case 2
                                        rengetsuOutputFormHeaderDrs.Era2 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen2 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki2 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 3
                                        rengetsuOutputFormHeaderDrs.Era3 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen3 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki3 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 4
                                        rengetsuOutputFormHeaderDrs.Era4 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen4 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki4 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 5
                                        rengetsuOutputFormHeaderDrs.Era5 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen5 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki5 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 6
                                        rengetsuOutputFormHeaderDrs.Era6 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen6 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki6 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 7
                                        rengetsuOutputFormHeaderDrs.Era7 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen7 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki7 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 8
                                        rengetsuOutputFormHeaderDrs.Era8 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen8 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki8 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 9
                                        rengetsuOutputFormHeaderDrs.Era9 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen9 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki9 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 10
                                        rengetsuOutputFormHeaderDrs.Era10 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen10 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki10 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 11
                                        rengetsuOutputFormHeaderDrs.Era11 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen11 = jigyoDataEraFrom_Ex.Year
                                        rengetsuOutputFormHeaderDrs.Tsuki11 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    Case 12
                                        rengetsuOutputFormHeaderDrs.Era12 = jigyoDataEraFrom_Ex.Era
                                        rengetsuOutputFormHeaderDrs.Nen12 = jigyoDataEraFrom_Ex.Year
                                        ' Slot 12 is the last one the header row has, so months
                                        ' beyond twelve cannot be shown.
                                        rengetsuOutputFormHeaderDrs.Tsuki12 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                End Select
                            Next
                        End If

                        ' Only the month number equal to ChohyoNumber gets the settlement
                        ' label. Every other month gets an empty string.
                        If tsukisuIndex = ChohyoNumber Then
                            ' The month is compared against ChohyoNumber, and only the matching
                            ' month shows this settlement label.
                            rengetsuOutputFormHeaderDrs.KessanKbn = "【決算】"
                        Else
                            rengetsuOutputFormHeaderDrs.KessanKbn = ""
                        End If

                        ' Reads the first office row without a count check, so the caller has to
                        ' pass a non-empty office dataset.
                        rengetsuOutputFormHeaderDrs.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName

                        ' Each page gets its own header dataset that holds a single row.
                        rengetsuOutputFormHeaderData_Ex.C_ZaiBumonRengetsuOutputFormHeader.AddC_ZaiBumonRengetsuOutputFormHeaderRow(rengetsuOutputFormHeaderDrs)
                        ' The dataset goes in at outputIndexCount, the same index the empty detail
                        ' dataset uses below.
                        rengetsuOutputFormHeaderData(outputIndexCount) = rengetsuOutputFormHeaderData_Ex

                        ' The detail dataset is empty but not Nothing, so consumers can read
                        ' its row count. OutputDataFlg stays False on this path.
                        rengetsuOutputFormMeisaiData(outputIndexCount) = New CZaiBumonRengetsuOutputFormMeisaiData() '※DBへの書き込みは無いため、値は未設定

                        ' The index advances once per page written, so after the loops it equals
                        ' the number of pages built.
                        outputIndexCount = outputIndexCount + 1

                    End If
                Next
            Else
                ' The months are in the outer loop, so pages are ordered month, then department,
                ' then page kind, the same order CreateReportData uses.
                For bumonIndex As Integer = 0 To bumonNaibuID.Length - 1

                    '決算と正味の部分を作成
                    For sonnekiSeizo As Integer = 0 To 1
                        ' The same selection test as the department-less branch: P&L when
                        ' SonnekiKeisan equals the P&L constant, and cost when SeizoGenka is 1.
                        If (sonnekiSeizo = 0 AndAlso bumonRengetsuInputFormData.SonnekiKeisan = SonnekiKeisanTitleKbn) OrElse _
                            (sonnekiSeizo = 1 AndAlso bumonRengetsuInputFormData.SeizoGenka = 1) Then

                            'ヘッダー部
                            rengetsuOutputFormHeaderData_Ex = New CZaiBumonRengetsuOutputFormHeaderData
                            ' Each department page gets its own new header dataset and row, just
                            ' as on the department-less path.
                            rengetsuOutputFormHeaderDrs = rengetsuOutputFormHeaderData_Ex.C_ZaiBumonRengetsuOutputFormHeader.NewC_ZaiBumonRengetsuOutputFormHeaderRow


                            ' The ID came from the same table, so the filter matches a row and
                            ' bumonDrs(0) is present.
                            bumonDrs = CType(komonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Select("BumonNaibuID = " & CStr(bumonNaibuID(bumonIndex))), CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow())

                            'データ部
                            rengetsuOutputFormHeaderDrs.Tsukisu = tsukisuIndex
                            ' The department code and name come from the row matched by internal
                            ' ID, so placeholder pages still identify their department.
                            rengetsuOutputFormHeaderDrs.BumonCode = bumonDrs(0).BumonCode
                            If sonnekiSeizo = 0 Then
                                rengetsuOutputFormHeaderDrs.TitleKbn = SonnekiKeisanTitleKbn
                            ElseIf sonnekiSeizo = 1 Then
                                rengetsuOutputFormHeaderDrs.TitleKbn = SeizoGenkaTitleKbn
                            End If
                            ' The first matching row supplies the name as well as the code.
                            rengetsuOutputFormHeaderDrs.BumonName = bumonDrs(0).BumonName
                            If bumonRengetsuInputFormData.HyojiKingaku = 1 Then
                                rengetsuOutputFormHeaderDrs.YosanKbn = "【実績】"
                            ElseIf bumonRengetsuInputFormData.HyojiKingaku = 2 Then
                                rengetsuOutputFormHeaderDrs.YosanKbn = "【予算】"
                            End If
                            rengetsuOutputFormHeaderDrs.FromJigyoNendoEra = jigyoDataEraFrom.Era
                            rengetsuOutputFormHeaderDrs.FromJigyoNendoNen = jigyoDataEraFrom.Year
                            rengetsuOutputFormHeaderDrs.FromJigyoNendoTsuki = jigyoDataEraFrom.Month
                            rengetsuOutputFormHeaderDrs.FromJigyoNendoHi = jigyoDataEraFrom.Day
                            rengetsuOutputFormHeaderDrs.ToJigyoNendoEra = jigyoDataEraTo.Era
                            rengetsuOutputFormHeaderDrs.ToJigyoNendoNen = jigyoDataEraTo.Year
                            rengetsuOutputFormHeaderDrs.ToJigyoNendoTsuki = jigyoDataEraTo.Month
                            rengetsuOutputFormHeaderDrs.ToJigyoNendoHi = jigyoDataEraTo.Day

                            ' 当年度の時点月数を求める
                            tsukisuOutputDrs = tsukisuOutputData.C_ZaiTsukisu.Select("YukoKbn = true And KiKbn = 1 And Tsukisu = " + tsukisuIndex.ToString)
                            ' As on the department-less path, a valid current-period row must
                            ' exist for this month.
                            jigyoDataEraFrom_Ex = dateUtility.ToJapaneseEra(tsukisuOutputDrs(0).KikanTo)

                            rengetsuOutputFormHeaderDrs.TeishutsuEra = jigyoDataEraFrom_Ex.Era
                            rengetsuOutputFormHeaderDrs.TeishutsuNen = jigyoDataEraFrom_Ex.Year
                            rengetsuOutputFormHeaderDrs.TeishutsuTsuki = jigyoDataEraFrom_Ex.Month

                            ' 年度の最後の月までの時点月数を計算する
                            tsukisuOutputDrs = _
                                    tsukisuOutputData.C_ZaiTsukisu.Select( _
                                            "KiKbn = 1 And " & _
                                            "YukoKbn = True And " & _
                                            "Tsukisu <= " & CType(tsukisuIndex, String) _
                                            , "Tsukisu ASC")

                            If tsukisuOutputDrs.Length > 0 Then
                                For tsukisuRow As Integer = 0 To tsukisuOutputDrs.Length - 1
                                    jigyoDataEraFrom_Ex = dateUtility.ToJapaneseEra(tsukisuOutputDrs(tsukisuRow).KikanTo)

                                    Select Case tsukisuOutputDrs(tsukisuRow).Tsukisu
                                        Case 1
                                            rengetsuOutputFormHeaderDrs.Era1 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen1 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki1 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 2
                                            rengetsuOutputFormHeaderDrs.Era2 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen2 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki2 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 3
                                            rengetsuOutputFormHeaderDrs.Era3 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen3 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki3 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 4
                                            rengetsuOutputFormHeaderDrs.Era4 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen4 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki4 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 5
                                            rengetsuOutputFormHeaderDrs.Era5 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen5 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki5 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 6
                                            rengetsuOutputFormHeaderDrs.Era6 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen6 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki6 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 7
                                            rengetsuOutputFormHeaderDrs.Era7 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen7 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki7 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 8
                                            rengetsuOutputFormHeaderDrs.Era8 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen8 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki8 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 9
                                            rengetsuOutputFormHeaderDrs.Era9 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen9 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki9 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 10
                                            rengetsuOutputFormHeaderDrs.Era10 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen10 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki10 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 11
                                            rengetsuOutputFormHeaderDrs.Era11 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen11 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki11 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                        Case 12
                                            rengetsuOutputFormHeaderDrs.Era12 = jigyoDataEraFrom_Ex.Era
                                            rengetsuOutputFormHeaderDrs.Nen12 = jigyoDataEraFrom_Ex.Year
                                            rengetsuOutputFormHeaderDrs.Tsuki12 = tsukisuOutputDrs(tsukisuRow).Tsuki
                                    End Select
                                Next
                            End If

                            ' The settlement label follows the same ChohyoNumber rule as the
                            ' department-less pages.
                            If tsukisuIndex = ChohyoNumber Then
                                rengetsuOutputFormHeaderDrs.KessanKbn = "【決算】"
                            Else
                                rengetsuOutputFormHeaderDrs.KessanKbn = ""
                            End If

                            ' As above, the caller must pass office data that has at least one
                            ' row.
                            rengetsuOutputFormHeaderDrs.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName

                            ' Adds the finished row to this page's header dataset, just as the
                            ' department-less path does.
                            rengetsuOutputFormHeaderData_Ex.C_ZaiBumonRengetsuOutputFormHeader.AddC_ZaiBumonRengetsuOutputFormHeaderRow(rengetsuOutputFormHeaderDrs)
                            rengetsuOutputFormHeaderData(outputIndexCount) = rengetsuOutputFormHeaderData_Ex

                            rengetsuOutputFormMeisaiData(outputIndexCount) = New CZaiBumonRengetsuOutputFormMeisaiData() '※DBへの書き込みは無いため、値は未設定

                            ' The index advances once per department page written.
                            outputIndexCount = outputIndexCount + 1
                        End If
                    Next
                Next

            End If
        Next

        '戻り値へセット
        resultDS.RengetsuOutputFormHeaderDs = rengetsuOutputFormHeaderData
        ' Trailing slots past the pages written stay Nothing, as in CreateReportData.
        resultDS.RengetsuOutputFormMeisaiDs = rengetsuOutputFormMeisaiData

        '出力区分
        resultDS.SonnekiOutputKbn = NullReplace.NBool(IIf(bumonRengetsuInputFormData.SonnekiKeisan = 1, True, False))
        ' The page-kind flags follow the input even though every detail dataset is empty.
        resultDS.SeizoOutputKbn = NullReplace.NBool(IIf(bumonRengetsuInputFormData.SeizoGenka = 1, True, False))

        ' The same instance is returned, now holding the placeholder pages.
        Return resultDS

    End Function

    ''' <summary>
    ''' Selects the client's departments of the given kind within the given code range, using
    ''' the logged-in office and client IDs.
    ''' </summary>
    Private Function GetBumonData(ByVal userContext As UserContextData, _
                                  ByVal bumonKbn As Integer, _
                                  ByVal fromBumonCode As String, _
                                  ByVal toBumonCode As String) As CmmZaiKomonsakiBumonInfoData

        ' A new data-access object is created for each call, so nothing is kept between requests.
        Dim bumonDac As New CmmFw2ZaiKomonsakiBumonInfoDac
        ' The office and client IDs come from the user context, and the kind and code range come
        ' from the report input. The last three arguments follow the same pattern as the other
        ' SelectInfo-style calls in this file.
        Dim bumonDs As CmmZaiKomonsakiBumonInfoData = bumonDac.SelectBumonForRengetsuOutput(userContext.JimushoID, _
                                                                      userContext.Komonsaki.NaibuID, _
                                                                      bumonKbn, _
                                                                      fromBumonCode, _
                                                                      toBumonCode, _
                                                                      Nothing, _
                                                                      Nothing, _
                                                                      0)
        ' May return a dataset with no rows. CreateReportData treats that as an error and builds
        ' placeholder pages instead.
        Return bumonDs

    End Function

    ''' <summary>
    ''' Loads the office info, then passes it through ClearJimushoName before returning it.
    ''' Callers read JimushoName from the first row of the result.
    ''' </summary>
    Private Function GetJimushoData(ByVal userContext As UserContextData) As CmmJimushoInfoData
        ' Takes the same argument pattern as the style lookup: office ID, client internal ID, two
        ' Nothing values and 0.
        Dim jimushoInfoData As CmmJimushoInfoData = New CmmJimushoInfoDac().SelectInfo(userContext.JimushoID, _
                                                        userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' Its return value, if any, is not used, and the same dataset object is returned
        ' afterwards.
        ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)
        ' CreateReportData checks the row count of this result before any header reads
        ' JimushoName.
        Return jimushoInfoData

    End Function

#End Region

End Class
