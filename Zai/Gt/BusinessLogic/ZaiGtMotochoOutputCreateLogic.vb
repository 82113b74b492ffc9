' Turns ledger result rows into a printable header dataset and detail dataset for the general,
' subsidiary and department ledgers. CreateReportData starts from search parameters: it loads the
' output style, client info, basic financial info, account master and month info, then fetches the
' ledger rows. CreateMotochoInputReportData works from data the caller has already gathered: it
' repages the rows and sorts them by MotochoSortKey. Both paths build a map from month count to
' calendar month for the selected period kind, then hand everything to CreateMotochoReportData.
' That method walks the rows once, opening a header row at each page start and numbering detail
' rows within the page. When data is missing, MakeErrorResultData returns a placeholder result
' with OutputDataFlg False.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 財務素材　元帳出力作成ロジッククラス
''' </summary>
''' <remarks>元帳出力作成ロジッククラス</remarks>
Public Class  ZaiGtMotochoOutputCreateLogic
    Inherits BusinessLogicBase
    '****************************************************
#Region "「元帳順」元帳情報作成メソッド"
    '****************************************************

    ''' <summary>
    ''' 「元帳順」の場合の元帳出力FWDataインスタンスを作成します.
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shoriKbn"></param>
    ''' <param name="motochoData"></param>
    ''' <param name="zaiGtSearchMotochoLogicData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal shoriKbn As Integer, ByVal motochoData As ZaiGtMotochoData, ByVal zaiGtSearchMotochoLogicData As ZaiGtSearchMotochoLogicData) As ZaiGtMotochoOutputResultData

        ' resultData is passed through every later step and returned. ShoriKbn values 1, 2 and 3
        ' choose the title and classification fields in GetHeaderRow.
        Dim resultData As New ZaiGtMotochoOutputResultData
        resultData.ShoriKbn = shoriKbn

        '担保明細の情報があるか判定し、印字判断を行う
        resultData.AnMatchUmuFlg = False

        '出力表示データ詳細を取得
        Dim outputStyleDac As New ZaiOutputStyleDac
        ' The style is read by office ID and client internal ID, and CreateMotochoReportData reads
        ' its row 0. Unlike CreateMotochoInputReportData, this path does not rewrite MotoPaperKbn.
        resultData.OutputStyleDs = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        ' The client dataset is later passed to CreateMotochoReportData, which reads its row 0, so
        ' at least one client info row must exist for this client.
        Dim dsKomonsakiInfo As CmmKomonsakiInfoData
        Dim drKomonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow

        'CmmKomonsakiInfoDataを作成する
        dsKomonsakiInfo = Me.GetKomonsakiData(userContext)
        drKomonsakiInfo = dsKomonsakiInfo.M_CmmKomonsakiInfo(0)

        '財務情報を取得
        Dim zaiBasicDs As ZaiBasicInfoData = Me.GetZaiData(userContext)
        ' Without basic financial info there is no ShiwakeInputKaishiTsuki for the month lookup
        ' below. The method therefore returns the placeholder result, with one page-1 header and
        ' no details.
        If zaiBasicDs Is Nothing OrElse zaiBasicDs.M_ZaiBasicInfo.Count = 0 Then
            resultData = MakeErrorResultData(resultData, True, userContext)
            Return resultData
        End If

        ' The account master is loaded once and reused for every page header, where
        ' GetKazeiKbnData maps each account to its tax category row.
        Dim kanjoKamokuDs As ZaiKanjoKamokuData = (New ZaiFwKanjoKamokuLogic()).GetKanjoKamoku(userContext)

        ' The default of 1 only survives when both parameter objects are Nothing, and in that case
        ' the empty-result check below returns early anyway.
        Dim startMonthIndex As Integer = 1
        Dim resultLogicData As CZaiMotochoResultData

        '受け取ったパラメータ(motochoLogicData)の種類で処理を分ける
        If motochoData IsNot Nothing Then

            '起期区分を取得
            startMonthIndex = motochoData.KiKbn

            '「元帳順」検索処理にて取得した元帳情報を取得
            Dim logic As New ZaiGtMotochoLogic()

            ' When both parameter objects are supplied, motochoData takes precedence. The literal
            ' arguments are passed to GetMotochoList unchanged. zaiGtSearchMotochoLogicData is
            ' still forwarded to the report step if it is not Nothing.
            resultLogicData = logic.GetMotochoList(userContext _
                        , 1, 2, 32 _
                        , motochoData)

        ElseIf zaiGtSearchMotochoLogicData IsNot Nothing Then

            '起期区分を取得
            startMonthIndex = zaiGtSearchMotochoLogicData.KiKbn

            '「元帳順」検索処理にて取得した元帳情報を取得
            Dim logic As New ZaiGtSearchMotochoLogic()

            ' In this path the same search object is later used by GetHeaderRow to print the
            ' searched description text (Tekiyo1 to Tekiyo10) in page headers.
            resultLogicData = logic.GetMotochoList(userContext _
                        , 2, 32 _
                        , zaiGtSearchMotochoLogicData)

        Else
            'Nothing(存在しない)場合はエラー
            resultLogicData = Nothing
        End If

        ' Covers a missing parameter, a lookup that returned Nothing, and a search that matched no
        ' rows. All three produce the placeholder result rather than an empty report.
        If resultLogicData Is Nothing OrElse resultLogicData.C_ZaiMotochoResult.Count = 0 Then
            resultData = MakeErrorResultData(resultData, True, userContext)
            Return resultData
        End If

        '月数情報を取得する
        Dim tsukisuInfo As CZaiTsukisuData = New ZaiFwTsukisuCalcLogic().GetTsukiInfoDBLess(userContext, 1, zaiBasicDs.M_ZaiBasicInfo(0).ShiwakeInputKaishiTsuki)

        Dim tsukisuList As New Dictionary(Of Integer, Integer)
        ' Keeps the month rows of the chosen period kind, drops rows whose Tsuki is 0, and orders
        ' them by Tsukisu. For example, hypothetical rows (Tsukisu 1, Tsuki 4) and (Tsukisu 2,
        ' Tsuki 5) give the map {1→4, 2→5}.
        Dim tsukisuRowList As DataRow() = tsukisuInfo.C_ZaiTsukisu.Select(String.Format("KiKbn={0} AND Tsuki<>0", startMonthIndex), "Tsukisu ASC")
        For i As Integer = 0 To tsukisuRowList.Length - 1
            Dim tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow = CType(tsukisuRowList(i), CZaiTsukisuData.C_ZaiTsukisuRow)
            ' Dictionary.Add throws on a repeated key, so the month table must hold at most one
            ' row per Tsukisu for a period kind.
            tsukisuList.Add(tsukisuRow.Tsukisu, tsukisuRow.Tsuki)
        Next

        '帳票作成処理を行う
        Return Me.CreateMotochoReportData(userContext, shoriKbn, resultLogicData, zaiGtSearchMotochoLogicData, dsKomonsakiInfo, zaiBasicDs, kanjoKamokuDs, resultData, tsukisuList)

    End Function

    ''' <summary>
    ''' 「元帳入力順」の場合の元帳出力FWDataインスタンスを作成します.
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="motochoLogicData"></param>
    ''' <param name="motochoData"></param>
    ''' <param name="searchMotochoLogicData"></param>
    ''' <param name="motochoResultData"></param>
    ''' <param name="komonsakiInfoData"></param>
    ''' <param name="basicData"></param>
    ''' <param name="outputStyleData">出力スタイル</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateMotochoInputReportData(ByVal userContext As UserContextData _
        , ByVal motochoLogicData As ZaiGtMotochoLogicData _
        , ByVal motochoData As ZaiGtMotochoData _
        , ByVal searchMotochoLogicData As ZaiGtSearchMotochoLogicData _
        , ByVal motochoResultData As CZaiMotochoResultData _
        , ByVal komonsakiInfoData As CmmKomonsakiInfoData _
        , ByVal basicData As ZaiBasicInfoData _
        , ByVal outputStyleData As ZaiOutputStyleData) As ZaiGtMotochoOutputResultData

        ' DataSet.Copy gives this result its own style data. The MotoPaperKbn rewrite below
        ' therefore does not change the caller's outputStyleData.
        Dim resultData As New ZaiGtMotochoOutputResultData
        resultData.AnMatchUmuFlg = False
        resultData.OutputStyleDs = outputStyleData.Copy()

        ''出納帳入力区分が1の場合は内部的に0として扱う
        ''出納帳入力区分が3の場合は内部的に2として扱う
        Select Case resultData.OutputStyleDs.M_ZaiOutputStyle(0).MotoPaperKbn
            ' Only the values "1" and "3" are rewritten; any other value passes through unchanged.
            ' Row 0 of the style table must exist.
            Case "1"
                resultData.OutputStyleDs.M_ZaiOutputStyle(0).MotoPaperKbn = "0"
            Case "3"
                resultData.OutputStyleDs.M_ZaiOutputStyle(0).MotoPaperKbn = "2"
        End Select

        ' When the caller has only search parameters, a minimal motochoData is built from the
        ' period kind, month range and closing-entry kind. PageControl and the month lookup then
        ' get the same inputs as in the ledger-order path, so searchMotochoLogicData must not be
        ' Nothing here.
        If motochoData Is Nothing Then
            motochoData = New ZaiGtMotochoData
            motochoData.KiKbn = searchMotochoLogicData.KiKbn
            motochoData.TsukiFrom = searchMotochoLogicData.TsukiFrom
            motochoData.TsukiTo = searchMotochoLogicData.TsukiTo
            motochoData.KessanShiwakeKbn = searchMotochoLogicData.KessanShiwakeKbn
        End If

        '月数情報を作成する
        motochoLogicData.CZaiTsukisu = New ZaiFwTsukisuCalcLogic().GetTsukiInfo(userContext, motochoData.KiKbn)

        'ページング処理
        Dim motochoLogic As New ZaiGtMotochoLogic()
        ' The month info is stored on motochoLogicData before this call, so it is already in place
        ' when PageControl receives that object. The returned rows replace the ones passed in.
        motochoResultData = motochoLogic.PageControl(userContext _
                                                    , motochoData _
                                                    , motochoLogicData _
                                                    , 32 _
                                                    , 2 _
                                                    , motochoResultData)


        '元帳入力順にソート
        Dim motochoView As New DataView(motochoResultData.C_ZaiMotochoResult)
        ' CreateMotochoReportData decides page breaks from row order alone. The rows are therefore
        ' sorted by MotochoSortKey and copied into a fresh typed dataset through ToTable and
        ' Merge, so table order equals key order.
        motochoView.Sort = "MotochoSortKey"
        Dim motochoSortResultData As New CZaiMotochoResultData
        motochoSortResultData.C_ZaiMotochoResult.Merge(motochoView.ToTable)

        Dim tsukisuList As New Dictionary(Of Integer, Integer)
        ' This builds the same month map as CreateReportData, but from GetTsukiInfo keyed by
        ' motochoData.KiKbn, which was filled in above when the caller passed only search data.
        Dim tsukistuRowList As DataRow() = motochoLogicData.CZaiTsukisu.C_ZaiTsukisu.Select(String.Format("KiKbn={0} AND Tsuki<>0", motochoData.KiKbn), "Tsukisu ASC")
        For i As Integer = 0 To tsukistuRowList.Length - 1
            Dim tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow = CType(tsukistuRowList(i), CZaiTsukisuData.C_ZaiTsukisuRow)
            tsukisuList.Add(tsukisuRow.Tsukisu, tsukisuRow.Tsuki)
        Next

        '帳票作成処理を行う
        Return Me.CreateMotochoReportData(userContext, motochoLogicData.SyoriKbn, motochoSortResultData, searchMotochoLogicData, komonsakiInfoData, basicData, motochoLogicData.ZaiKanjoKamoku, resultData, tsukisuList)

    End Function

    ''' <summary>
    ''' 「元帳入力順」の場合の元帳情報を作成します.
    ''' </summary>
    ''' <param name="userContext">共通項目を格納しているDataクラス</param>
    ''' <param name="shoriKbn">処理区分</param>
    ''' <param name="motochoResultData">元帳の各明細情報</param>
    ''' <param name="zaiGtSearchMotochoLogicData"></param>
    ''' <param name="komonsakiInfoData"></param>
    ''' <param name="basicData"></param>
    ''' <param name="kanjoKamokuDs"></param>
    ''' <param name="resultData"></param>
    ''' <param name="tsukisuList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CreateMotochoReportData(ByVal userContext As UserContextData, ByVal shoriKbn As Integer _
                                            , ByVal motochoResultData As CZaiMotochoResultData _
                                            , ByVal zaiGtSearchMotochoLogicData As ZaiGtSearchMotochoLogicData _
                                            , ByVal komonsakiInfoData As CmmKomonsakiInfoData _
                                            , ByVal basicData As ZaiBasicInfoData _
                                            , ByVal kanjoKamokuDs As ZaiKanjoKamokuData _
                                            , ByVal resultData As ZaiGtMotochoOutputResultData _
                                            , ByVal tsukisuList As Dictionary(Of Integer, Integer)) _
                                            As ZaiGtMotochoOutputResultData

        ' isMaxLine starts True so the first row opens page 1. It is set True again after any row
        ' that ends a page, which makes the next row open a new header.
        Dim isMaxLine As Boolean = True

        Dim headerData As New CZaiMotochoHeaderData()
        Dim meisaiData As New CZaiMotochoMeisaiData()

        Dim komonsakiInfo As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow = komonsakiInfoData.M_CmmKomonsakiInfo(0)
        Dim basicInfo As ZaiBasicInfoData.M_ZaiBasicInfoRow = basicData.M_ZaiBasicInfo(0)

        Dim kazeiKbnDs As ZaiKazeiKbnData = (New ZaiFwKazeiKbnLogic()).GetKazeiKbn(userContext)

        Dim totalPages As Integer
        Dim isTokuteiKazeiShiireUmu As Boolean
        ' This holds the account internal ID seen at the last page start. Starting at 0 means the
        ' first row always triggers the tax check unless its own ID is 0.
        Dim lastKamokuFlag As Integer = 0
        Dim meisaiRowNum As Integer
        Dim isAnMatchUmuFlg As Boolean = False
        Dim meisaiRow As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow

        'ヘッダ部に値をセットする
        totalPages = 0
        isTokuteiKazeiShiireUmu = False

        ' This is the set of distinct (account, tax category) pairs over all rows. The per-account
        ' check below queries this smaller table instead of scanning every row.
        Dim dtUnique As DataTable = motochoResultData.C_ZaiMotochoResult.DefaultView.ToTable("DistinctTable", True, "JiKamokuNaibuID", "JiKazeiKbn")
        For i As Integer = 0 To motochoResultData.C_ZaiMotochoResult.Rows.Count - 1

            If isMaxLine Then
                totalPages = totalPages + 1
                meisaiRowNum = 1

                ' The flag is recomputed only at a page start whose account differs from the last
                ' one checked. Pages continuing the same account reuse the earlier value, and an
                ' account change in the middle of a page is not re-examined until the next page
                ' start.
                If lastKamokuFlag <> motochoResultData.C_ZaiMotochoResult(i).JiKamokuNaibuID Then
                    lastKamokuFlag = motochoResultData.C_ZaiMotochoResult(i).JiKamokuNaibuID
                    ' The flag is True when any row of this account carries tax category 42, 43,
                    ' 52, 53, 62 or 63. It goes into GetHeaderRow, which passes it on to the
                    ' footer helper.
                    If dtUnique.Select(String.Format("JiKamokuNaibuID={0} and JiKazeiKbn in(42,43,52,53,62,63)", motochoResultData.C_ZaiMotochoResult(i).JiKamokuNaibuID)).Length <> 0 Then
                        isTokuteiKazeiShiireUmu = True
                    Else
                        isTokuteiKazeiShiireUmu = False
                    End If
                End If

                'ヘッダ部とフッタ部を設定する
                headerData.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow( _
                    Me.GetHeaderRow(userContext, shoriKbn, motochoResultData.C_ZaiMotochoResult(i), headerData.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow, komonsakiInfo, basicInfo, zaiGtSearchMotochoLogicData, resultData.OutputStyleDs.M_ZaiOutputStyle(0), totalPages, isTokuteiKazeiShiireUmu, kanjoKamokuDs, kazeiKbnDs, tsukisuList))
                ' Later rows on this page add details only, until a page-ending row sets isMaxLine
                ' back to True.
                isMaxLine = False
            End If

            ' Rows of type 71, 80 or 81 end the current page. For example, take rows A (other
            ' type), B (type 80) and C (other type). A opens page 1 as row 1, B becomes row 2 and
            ' ends the page, and C opens page 2 as row 1.
            If motochoResultData.C_ZaiMotochoResult(i).Syubetsu = 71 OrElse _
               motochoResultData.C_ZaiMotochoResult(i).Syubetsu = 80 OrElse _
               motochoResultData.C_ZaiMotochoResult(i).Syubetsu = 81 Then
                isMaxLine = True
            End If

            ' A type-71 row ends the page without producing a detail line, and the in-page row
            ' counter is not advanced for it.
            If motochoResultData.C_ZaiMotochoResult(i).Syubetsu <> 71 Then
                meisaiRow = meisaiData.C_ZaiMotochoMeisai.NewC_ZaiMotochoMeisaiRow
                ' The detail row carries the current page number and its position on that page,
                ' which links it to the header added for that page.
                meisaiRow = Me.GetMeisaiRow(motochoResultData.C_ZaiMotochoResult(i), meisaiRow, totalPages, meisaiRowNum)
                meisaiData.C_ZaiMotochoMeisai.AddC_ZaiMotochoMeisaiRow(meisaiRow)
                ' The flag is only ever switched on. A single "*" row anywhere is enough to set it
                ' for the whole result.
                If meisaiRow.AnMatchKbn.Equals("*") Then
                    isAnMatchUmuFlg = True    '担保明細の行があれば中間帳票印字フラグをOnするスウィッチをON
                End If
                meisaiRowNum += 1
            End If

        Next i

        'データセット
        resultData.MotochoHeaderDs = headerData
        ' Each header and its detail rows share the same TotalPage value, which is the page
        ' counter at the moment the page opened, counting 1, 2, 3 in row order.
        resultData.MotochoMeisaiDs = meisaiData

        'エラー：データが1件も取得できなかった場合
        If meisaiData.C_ZaiMotochoMeisai.Count = 0 Then
            ' This happens, for example, when every row is of type 71. The built headers are
            ' replaced by the single placeholder header, and OutputDataFlg becomes False.
            resultData = Me.MakeErrorResultData(resultData, True, userContext)
        Else
            resultData.OutputDataFlg = True
        End If

        'エラー処理表示：ON且つ中間帳票印字OFFだった場合、中間帳票印字フラグをON
        If isAnMatchUmuFlg AndAlso Not resultData.AnMatchUmuFlg Then
            ' resultData arrives with AnMatchUmuFlg False from both callers, so this sets it
            ' whenever any "*" detail row was seen.
            resultData.AnMatchUmuFlg = True
        End If

        resultData.BumonKanriShiyoKbn = basicData.M_ZaiBasicInfo(0).BumonKanriShiyoKbn
        resultData.ProjectKanriShiyoKbn = basicData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn

        'プロジェクト管理科目を使用する場合、未成工事支出金科目を取得する
        If basicData.M_ZaiBasicInfo(0).ProjectKanriShiyoKbn Then
            Dim kamokuLogic As New ZaiFwKanjoKamokuLogic()
            ' The lookup is by element identifier rather than account ID. Only the first returned
            ' account's code is used, and MiseiKojiKamokuCode stays unset if none is found.
            Dim miseiKojiShussankinDs As ZaiKanjoKamokuData = kamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "MiseiKojiShisyutsukin")

            '未成工事支出金科目がある場合のみ科目コードをセットする
            If miseiKojiShussankinDs IsNot Nothing AndAlso miseiKojiShussankinDs.M_ZaiKanjoKamoku.Count <> 0 Then
                resultData.MiseiKojiKamokuCode = miseiKojiShussankinDs.M_ZaiKanjoKamoku(0).KamokuCode
            End If
        End If

        ' These usage flags are copied from row 0 of the basic info so the report layer can read
        ' them from the result alone.
        resultData.DenshiChoboShiyoKbn = basicData.M_ZaiBasicInfo(0).DenshiChoboShiyoKbn

        Return resultData
    End Function


    ''' <summary>
    ''' 「元帳入力順」の元帳ヘッダ部情報を作成します
    ''' </summary>
    ''' <param name="userContext">共通項目を格納しているDataクラス</param>
    ''' <param name="shorikbn">処理区分</param>
    ''' <param name="motochoResultRow">元帳の各明細情報</param>
    ''' <param name="headerRow">元帳出力帳票ヘッダ得</param>
    ''' <param name="komonsakiInfoDataRow">顧問先情報マスタ</param>
    ''' <param name="basicDataRow">財務基本情報マスタ</param>
    ''' <param name="zaiGtSearchMotochoLogicData"></param>
    ''' <param name="outputStyleDataRow">出力スタイルマスタ</param>
    ''' <param name="totalPages">総頁数</param>
    ''' <param name="isTokuteiKazeiShiireUmu">特定課税仕入取引</param>
    ''' <param name="kanjoKamokuDs"></param>
    ''' <param name="kazeiKubunDs"></param>
    ''' <param name="tsukisuList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetHeaderRow(ByVal userContext As UserContextData, _
                        ByVal shorikbn As Integer, _
                        ByVal motochoResultRow As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
                        ByVal headerRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow, _
                        ByVal komonsakiInfoDataRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow, _
                        ByVal basicDataRow As ZaiBasicInfoData.M_ZaiBasicInfoRow, _
                        ByVal zaiGtSearchMotochoLogicData As ZaiGtSearchMotochoLogicData, _
                        ByVal outputStyleDataRow As ZaiOutputStyleData.M_ZaiOutputStyleRow, _
                        ByVal totalPages As Integer, _
                        ByVal isTokuteiKazeiShiireUmu As Boolean, _
                        ByVal kanjoKamokuDs As ZaiKanjoKamokuData, _
                        ByVal kazeiKubunDs As ZaiKazeiKbnData, _
                        ByVal tsukisuList As Dictionary(Of Integer, Integer)) _
                        As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow

        'DACの共通部分の値をセットする
        headerRow.TotalPage = totalPages
        headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        headerRow.KomonsakiName = userContext.Komonsaki.Name
        headerRow.KamokuCode = motochoResultRow.JiKamokuCode
        ' Both half-width and full-width spaces are removed from the display name. The same
        ' stripping is applied to the account and subsidiary names in GetMeisaiRow.
        headerRow.KamokuHyojiName = Replace(Replace(motochoResultRow.JiHyojiName, " ", ""), "　", "")
        headerRow.Page = motochoResultRow.Page
        headerRow.Nen = motochoResultRow.MotoYY
        ' The row's month count is mapped to a calendar month through tsukisuList, and counts
        ' missing from the map give 0. For example, with the map {1→4}, Tsukisuu 1 gives 4 and
        ' Tsukisuu 13 gives 0.
        headerRow.Tsuki = If(tsukisuList.ContainsKey(motochoResultRow.Tsukisuu), tsukisuList(motochoResultRow.Tsukisuu), 0)

        'タイトル、部門、補助をセットする
        Select Case shorikbn
            ' Any shorikbn other than 1, 2 or 3 leaves Title and the classification fields as the
            ' new row had them.
            Case 1
                headerRow.Title = "総勘定元帳"
                headerRow.SetBunruiNull()
                headerRow.SetBunruiCodeNull()
                headerRow.SetBunruiHyojiNameNull()
            Case 2
                headerRow.Title = "補助元帳"
                headerRow.Bunrui = "補助:"
                headerRow.BunruiCode = motochoResultRow.JiHojoCode
                headerRow.BunruiHyojiName = Replace(Replace(motochoResultRow.JiHojoHyojiName, " ", ""), "　", "")
            Case 3
                headerRow.Title = "部門別元帳"
                headerRow.Bunrui = "部門:"
                headerRow.BunruiCode = motochoResultRow.JiBumonCode
                headerRow.BunruiHyojiName = motochoResultRow.JiBumonName
        End Select

        '課税区分をセットする
        Dim kazeiKbnRow As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Me.GetKazeiKbnData(userContext, shorikbn, motochoResultRow, kanjoKamokuDs, kazeiKubunDs)

        ' With no tax row, the name and footer are blank. The search description and the
        ' detail-display flag are also left as the new row had them.
        If kazeiKbnRow Is Nothing Then
            headerRow.KazeiKbnName = ""
            headerRow.Footer = ""
        Else
            '顧問先情報マスタで部分課税対応フラグが0(部分課税対応無し)かつ財務基本情報マスタの免税事業者を採用するフラグがON、
            '又は、部分課税対応無し(0)で無い場合には、課税区分に値をセットする
            If (Not komonsakiInfoDataRow.KazeiKbn.Equals("0") _
                OrElse basicDataRow.MenzeiShohizeiCalcKbn) _
                AndAlso kazeiKbnRow.KazeiKbn <> 0 Then
                If Not komonsakiInfoDataRow.ShirekojoAnbunKbn Then
                    '仕入控除税額を按分しない
                    headerRow.KazeiKbnName = kazeiKbnRow.HyojiName1   '百分率用表示名称
                Else
                    '仕入控除税額を按分する
                    headerRow.KazeiKbnName = kazeiKbnRow.HyojiName3   '個別対応方式用名称
                End If
            Else
                headerRow.KazeiKbnName = ""
            End If

            'フッタをセットする
            Dim outputCmLogic As New ZaiFw2OutputCommonLogic()
            ' The footer text comes from the shared output helper, combining the style's output
            ' switches, the tax row, the client and basic-info flags, and the per-account flag
            ' computed in CreateMotochoReportData. The last argument is always False here.
            headerRow.Footer = outputCmLogic.GetOutputKazeiKbnInfo( _
                outputStyleDataRow.MotoShohizeiOutputKbn, _
                outputStyleDataRow.MotoKazeiKbnOutputKbn, _
                kazeiKbnRow.SeikyuYukoKbn, _
                komonsakiInfoDataRow.ShirekojoAnbunKbn, _
                komonsakiInfoDataRow.KazeiKbn, _
                basicDataRow.MenzeiShohizeiCalcKbn, _
                kazeiKbnRow.KazeiKbn, _
                isTokuteiKazeiShiireUmu, _
                False)

            '検索されていればヘッダーに検索摘要を設定する
            Dim sKensakuTekiyo As String = ""

            ' TekiyoMotochoNo 0 to 9 is shifted by one to pick Tekiyo1 to Tekiyo10, so 0 gives
            ' Tekiyo1 and 9 gives Tekiyo10. Values outside that range, or a Nothing search object,
            ' leave KensakuTekiyo untouched.
            If zaiGtSearchMotochoLogicData IsNot Nothing _
                AndAlso 0 <= motochoResultRow.TekiyoMotochoNo AndAlso motochoResultRow.TekiyoMotochoNo <= 9 Then
                '摘要番号対する検索摘要の取得
                Select Case motochoResultRow.TekiyoMotochoNo + 1
                    Case 1
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo1
                    Case 2
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo2
                    Case 3
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo3
                    Case 4
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo4
                    Case 5
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo5
                    Case 6
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo6
                    Case 7
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo7
                    Case 8
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo8
                    Case 9
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo9
                    Case 10
                        sKensakuTekiyo = zaiGtSearchMotochoLogicData.Tekiyo10
                End Select
                '検索されていなければ空文字
                If sKensakuTekiyo = "" Then
                    headerRow.KensakuTekiyo = ""
                Else
                    ' The searched text is wrapped in the label. For example, a Tekiyo3 of "abc"
                    ' gives "摘要【abc】".
                    headerRow.KensakuTekiyo = "摘要【" & sKensakuTekiyo & "】"
                End If
            End If

            '仕入控除税額を按分する、かつ帳票課税区分に仕入集計区分が存在するならtrue
            If komonsakiInfoDataRow.ShirekojoAnbunKbn AndAlso IsShireKazeiKbn(kazeiKbnRow.KazeiKbn) Then
                ' The detail-display flag needs both the client's apportioning setting and a tax
                ' category that IsShireKazeiKbn accepts. Either one alone gives False.
                headerRow.KazeiKbnShosaiDispKbn = True
            Else
                headerRow.KazeiKbnShosaiDispKbn = False
            End If

        End If

        Return headerRow

    End Function

    ''' <summary>
    ''' 「元帳入力順」の元帳明細情報を作成します
    ''' </summary>
    ''' <param name="motochoResultRow">元帳の各明細情報</param>
    ''' <param name="meisaiRow">元帳出力帳票明細行</param>
    ''' <param name="totalPages">総頁数</param>
    ''' <param name="meisaiRowNum">明細行</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetMeisaiRow(ByVal motochoResultRow As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
                        ByVal meisaiRow As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow, _
                        ByVal totalPages As Integer, _
                        ByVal meisaiRowNum As Integer) _
                        As CZaiMotochoMeisaiData.C_ZaiMotochoMeisaiRow

        ' TotalPage ties this detail to the header with the same value, and Row is its 1-based
        ' position on that page.
        meisaiRow.TotalPage = totalPages
        meisaiRow.Row = meisaiRowNum
        meisaiRow.Tsukihi = motochoResultRow.MotoMMDD
        meisaiRow.SerialNumber = motochoResultRow.SerialNumber
        meisaiRow.DenpyoNumber = motochoResultRow.DenpyoNumber
        meisaiRow.KamokuCode = motochoResultRow.AiteKamokuCode
        meisaiRow.KamokuHyojiName = Replace(Replace(motochoResultRow.AiteHyojiName, " ", ""), "　", "")
        meisaiRow.JiBumonCode = motochoResultRow.JiBumonCode
        meisaiRow.AiteBumonCode = motochoResultRow.AiteBumonCode
        meisaiRow.HojoShiyoKbn = motochoResultRow.AiteHojoShiyoKbn
        meisaiRow.HojoCode = motochoResultRow.AiteHojoCode
        meisaiRow.HojoHyojiName = Replace(Replace(motochoResultRow.AiteHojoHyojiName, " ", ""), "　", "")
        meisaiRow.Tekiyo = motochoResultRow.Tekiyo
        meisaiRow.JiJodanInputKazeiKbnName = motochoResultRow.JiJodanInputKazeiKbnName
        meisaiRow.JiGedanZeiritsuKbnName = motochoResultRow.JiGedanZeiritsuKbnName
        meisaiRow.NKariKingaku = motochoResultRow.NMotoKariKingaku
        meisaiRow.NKashiKingaku = motochoResultRow.NMotoKashiKingaku

        ' Consumption tax amounts are only considered for rows with input kind "2" that are not
        ' tax-exempt. All other rows keep whatever the new row held for those columns.
        If motochoResultRow.JiInputKbn = "2" AndAlso Not motochoResultRow.IsMenzei Then
            If Not meisaiRow.IsKariKingakuNull Then
                meisaiRow.NKariShohizeiKingaku = motochoResultRow.NMotoKariShohizeiKingaku
            Else
                meisaiRow.IsKariShohizeiKingakuNull()
            End If

            If Not meisaiRow.IsKashiKingakuNull Then
                meisaiRow.NKashiShohizeiKingaku = motochoResultRow.NMotoKashiShohizeiKingaku
            Else
                meisaiRow.IsKashiShohizeiKingakuNull()
            End If
        End If

        ' The row type and the "*" marker are copied through. The caller reads AnMatchKbn from the
        ' returned row to set its flag.
        meisaiRow.NZandaka = motochoResultRow.NZandaka
        meisaiRow.Syubetsu = motochoResultRow.Syubetsu
        meisaiRow.AnMatchKbn = motochoResultRow.AnMatchKbn
        meisaiRow.IsMenzei = motochoResultRow.IsMenzei

        meisaiRow.JiInvoceAddName = motochoResultRow.JiInvoceAddName

        Return meisaiRow
    End Function

    ''' <summary>
    ''' エラーの場合の元帳出力FWDataインスタンスを作成します.
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="resultData">元帳出力FWデータクラス</param>
    ''' <param name="flg"></param>
    ''' <returns>元帳出力FWデータクラス</returns>
    ''' <remarks></remarks>
    Private Function MakeErrorResultData(ByVal resultData As ZaiGtMotochoOutputResultData, _
                                Optional ByVal flg As Boolean = False, _
                                 Optional ByVal userContext As UserContextData = Nothing _
                                ) As ZaiGtMotochoOutputResultData
        '表示データがない場合は空のインスタンスを作成します.
        If flg = False Then
            ' This branch returns empty header and detail datasets. Every call in this class
            ' passes True, so this branch is not reached from here.
            resultData.MotochoHeaderDs = New CZaiMotochoHeaderData()
            resultData.MotochoMeisaiDs = New CZaiMotochoMeisaiData()

        Else
            ' This builds one placeholder header, page 1 of 1, with the general ledger title, the
            ' client code and name, and a null account code. The print still has a header page
            ' when there is nothing to show. userContext must not be Nothing here despite its
            ' Optional default.
            Dim headerData As New CZaiMotochoHeaderData()
            Dim headerRow As CZaiMotochoHeaderData.C_ZaiMotochoHeaderRow
            headerRow = headerData.C_ZaiMotochoHeader.NewC_ZaiMotochoHeaderRow

            'ヘッダ部に値をセットする
            headerRow.TotalPage = 1
            headerRow.Title = "総勘定元帳"
            headerRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID
            headerRow.KomonsakiName = userContext.Komonsaki.Name
            headerRow.Page = 1
            headerRow.SetKamokuCodeNull()

            headerData.C_ZaiMotochoHeader.AddC_ZaiMotochoHeaderRow(headerRow)
            resultData.MotochoHeaderDs = headerData

            resultData.MotochoMeisaiDs = New CZaiMotochoMeisaiData()

        End If
        ' Both branches end with OutputDataFlg False, which is what callers use to tell a
        ' placeholder result from real output.
        resultData.OutputDataFlg = False

        Return resultData

    End Function

    ''' <summary>
    ''' 顧問先情報マスタのデータを取得
    ''' </summary>
    ''' <param name="userContext">共通項目を格納しているDataクラス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKomonsakiData(ByVal userContext As UserContextData) As CmmKomonsakiInfoData
        Dim dac As New CmmKomonsakiInfoDac
        ' The client info is selected by office ID and client internal ID, the same key used for
        ' the style and basic info.
        Dim ds As CmmKomonsakiInfoData = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        Return ds
    End Function

    ''' <summary>
    ''' 財務基本情報マスタのデータを取得
    ''' </summary>
    ''' <param name="userContext">共通項目を格納しているDataクラス</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetZaiData(ByVal userContext As UserContextData) As ZaiBasicInfoData
        Dim dac As New ZaiBasicInfoDac
        ' The result may be Nothing or empty; CreateReportData checks for both before using row 0.
        Dim ds As ZaiBasicInfoData = dac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)
        Return ds
    End Function

    ''' <summary>
    ''' 課税区分マスタデータを取得
    ''' </summary>
    ''' <param name="userContext">共通項目を格納しているDataクラス</param>
    ''' <param name="shorikbn">処理統括区分</param>
    ''' <param name="row">元帳の各明細情報</param>
    ''' <param name="kanjoKamokuDs">科目マスタ</param>
    ''' <param name="kazeiKubunDs">課税区分マスタ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKazeiKbnData(ByVal userContext As UserContextData, _
                                     ByVal shorikbn As Integer,
                                     ByVal row As CZaiMotochoResultData.C_ZaiMotochoResultRow, _
                                     ByVal kanjoKamokuDs As ZaiKanjoKamokuData, _
                                     ByVal kazeiKubunDs As ZaiKazeiKbnData) _
                              As ZaiKazeiKbnData.M_ZaiKazeiKbnRow

        ' The method returns Nothing when the account master is Nothing, when the row's account is
        ' not in it, or when that account's tax category has no row in kazeiKubunDs.
        Dim kazeiKbnDr As ZaiKazeiKbnData.M_ZaiKazeiKbnRow = Nothing

        If kanjoKamokuDs IsNot Nothing Then
            '科目マスタ情報の取得
            Dim kamokuDr As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            ' The typed-dataset FindBy method searches by primary key (office, client, account
            ' internal ID) and returns Nothing when there is no match.
            kamokuDr = kanjoKamokuDs.M_ZaiKanjoKamoku.FindByJimushoIDNaibuIDKamokuNaibuID(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.JiKamokuNaibuID)

            '科目マスタ情報から取得すべき課税区分を取得
            If kamokuDr IsNot Nothing Then
                kazeiKbnDr = kazeiKubunDs.M_ZaiKazeiKbn.FindByJimushoIDNaibuIDKazeiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, kamokuDr.KazeiKbn)
            End If

            '納税協力費などの科目は科目マスタの課税区分ではなく、補助てきようマスタの課税区分を設定しなければならない
            '科目マスタで取得する課税区分が99の場合、科目マスタから補助てきようマスタを取得し、課税区分を上書きする
            If shorikbn = 2 AndAlso kazeiKbnDr IsNot Nothing AndAlso kazeiKbnDr.KazeiKbn = 99 Then
                Dim kazeiKbnDs As ZaiKazeiKbnData = (New ZaiFw2KazeiKbnDac).SelectInfoHojoKazeiKbn(userContext.JimushoID, userContext.Komonsaki.NaibuID, row.JiKamokuNaibuID, row.JiHojoNaibuID)

                If 0 < kazeiKbnDs.M_ZaiKazeiKbn.Count Then
                    kazeiKbnDr = kazeiKbnDs.M_ZaiKazeiKbn(0)
                End If
            End If
        End If

        Return kazeiKbnDr
    End Function


    ''' <summary>
    ''' 仕入上の課税区分かを返します
    ''' </summary>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function IsShireKazeiKbn(ByVal kazeiKbn As Integer) As Boolean
        ' The accepted codes are 40 to 45, 50 to 55, 60 to 65, and 74 to 76. For example, 42 gives
        ' True, while 46 and 70 give False.
        Select Case kazeiKbn
            Case 40, 41, 42, 43, 44, 45, _
                 50, 51, 52, 53, 54, 55, _
                 60, 61, 62, 63, 64, 65, _
                 74, 75, 76
                Return True
            Case Else
                Return False
        End Select
    End Function

#End Region
End Class
