' Builds the print data for a department budget management report: it checks the prerequisites,
' gathers shared lookup data once, then fills one header and one detail dataset for each month in
' the requested range and each department. CreateReportData first loads the office info, the
' output style, the fiscal period, the departments, their headcount and area, and the report order
' data. If any required piece is missing, it returns early through MakeErrorResultData. Otherwise
' it collects account and total-account IDs, balances and budgets, and passes them to the
' per-department builders. The two arrays it fills are matched by index.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

''' <summary>
''' 部門予算管理表(その2)印刷クラス
''' 　NS-0005(BM-0004) 　部門予算管理表(その2)印刷 
''' 　NS-0006(BM-0006) 　前3期比較部門予算管理表(その2)印刷 
''' ---------------------------------------------------------------------------------------------------------
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiBmYosanKanriFormOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Report number written into the result at the very start of CreateReportData, before any
    ''' check, so error results also carry it.
    ''' </summary>
    Private Const ChohyoNumber As Integer = 13 '帳票番号
    ''' <summary>
    ''' Code sent to the department balance lookup when the print instruction's KessanShiwakeKbn is
    ''' False; KessanFukumu ("1") is sent when it is True.
    ''' </summary>
    Private Const KessanFukumanai As String = "0"
    Private Const KessanFukumu As String = "1"
    ''' <summary>
    ''' Instance state set from KessanShiwakeKbn during CreateReportData, after the balance and
    ''' budget lookups and before the month and department loop.
    ''' </summary>
    Private kessanFlg As Boolean
    Private chohyoOrderExDataY As VZaiChohyoOrderExData
    Private chohyoOrderExDataZ As VZaiChohyoOrderExData

#Region "部門予算管理表の印刷データを作成"
    ''' <summary>
    ''' 部門予算管理表の印刷データを作成
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="shijiData">印刷指示データ</param> 
    ''' <returns>帳票印刷オブジェクト</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal shijiData As ZaiBmYosanKanriShijiData) As ZaiBmYosanKanriFormOutputResultData

        ' Created and partly filled before any validation, so every early return, normal or error,
        ' hands back this same object with the report number and the two output classifications
        ' already set.
        Dim resultDS As New ZaiBmYosanKanriFormOutputResultData
        Dim i As Integer
        Dim j As Integer
        Dim YosanKanriFormOutputHeaderDsIdx As Integer
        Dim YosanKanriFormOutputHeaderDs As CZaiBumonYosanKanriFormOutputHeaderData()
        Dim YosanKanriFormOutputMeisaiDs As CZaiBumonYosanKanriFormOutputMeisaiData()
        Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim bumonNaibuIDs() As Integer
        Dim bumonNinzuMenseki As ZaiBumonNinzuMensekiData
        Dim chohyoOrderExData As VZaiChohyoOrderExData
        Dim kamokuZandakaInfo As CZaiKamokuZandakaData
        Dim gokeiKamokuZandakaInfo As CZaiGokeiKamokuZandakaData
        Dim JigyoNendoJohoData As ZaiFw6JigyoNendoData = Nothing
        Dim FromJpar As JapaneseEra
        Dim ToJpar As JapaneseEra
        Dim JimushoInfo As CmmJimushoInfoData
        Dim DataAccessDate As DateUtil
        Dim kessanKbn As String
        Dim bumonGokeiKamokuZidou As CZaiBumonGokeiKamokuYosanData
        Dim bumonGokeiZandaka As CZaiBumonGokeiZandakaData
        Dim bumonGokeiZandakaDataRows() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim bumonGokeiZandakaKingaku As Decimal
        Dim bumonGokeiYosan As Decimal
        Dim bumonGokeiZandaka1 As Decimal
        Dim ShurushiDataY2 As ZaiGokeiKamokuData '前々期
        Dim shurushiDataY1 As ZaiGokeiKamokuData '通期計上額
        Dim computeNaibuIDs As ArrayList
        Dim totalNaibuIDs As ArrayList
        Dim kamokuNaibuIDs As ArrayList
        Dim zandakaInfo As ZaiFw2ZandakaLogic
        Dim bumonInfo As CmmZaiKomonsakiBumonInfoData
        Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

        resultDS.ChohyoNumber = ChohyoNumber '帳票番号
        resultDS.SonnekiOutputKbn = shijiData.SonnekiOutputKbn
        resultDS.SeizoOutputKbn = shijiData.SeizoOutputKbn

        ' Office info is read by office ID and client internal ID, then passed through
        ' ClearJimushoName before it reaches the header builder and the error-result overload that
        ' takes context.
        JimushoInfo = DirectCast(New CmmJimushoInfoDac() _
                           .SelectInfo(userContext.JimushoID, _
                                       userContext.Komonsaki.NaibuID, _
                                       Nothing, Nothing, 0), _
                           CmmJimushoInfoData)
        ZaiFwCommonLogic.ClearJimushoName(userContext, JimushoInfo)

        ' The output style is the first prerequisite checked; when no style row exists, the bare
        ' one-argument error result is returned before any fiscal-period work is done.
        resultDS.OutputStyleDs = CType(New ZaiOutputStyleDac() _
                                           .SelectInfo(userContext.JimushoID, _
                                                       userContext.Komonsaki.NaibuID, _
                                                       Nothing, Nothing, 0), _
                                       ZaiOutputStyleData)
        If resultDS.OutputStyleDs.M_ZaiOutputStyle.Count = 0 Then
            '帳票に対する出力スタイルが登録されていない場合
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If

        ' Only the first style row is used; any further rows are ignored.
        outputStyleRow = resultDS.OutputStyleDs.M_ZaiOutputStyle(0)

        ' 事業年度を事業年度マスタから取得	
        Dim logic As New Fw.BusinessLogic.ZaiFwTsukisuCalcLogic()
        ' A Nothing or empty fiscal-year list ends processing with the bare error result, because
        ' the era and month data that the richer error overload needs do not exist yet.
        Dim ArrJigyoNendo() As ZaiFw6JigyoNendoData = logic.GetJigyoNendo(userContext)
        If ArrJigyoNendo Is Nothing OrElse _
           ArrJigyoNendo.Length = 0 Then
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If
        ' Linear search in which the first year whose KiKbn equals the requested one wins; later
        ' entries with the same KiKbn are never considered.
        For i = 0 To ArrJigyoNendo.Length - 1
            If ArrJigyoNendo(i).KiKbn = shijiData.KiKbn Then
                JigyoNendoJohoData = ArrJigyoNendo(i)
                Exit For
            End If
        Next

        ' No year matched the requested KiKbn, so the same bare error result is returned.
        If JigyoNendoJohoData Is Nothing = True Then
            resultDS = MakeErrorResultData(resultDS)
            Return resultDS
        End If

        '表示年度情報の取得 
        DataAccessDate = New DateUtil
        ' The start and end of the chosen fiscal year are converted to Japanese-era values, which
        ' are used only for display in the headers and the error results.
        FromJpar = DataAccessDate.ToJapaneseEra(JigyoNendoJohoData.FromJigyoNendo)
        ToJpar = DataAccessDate.ToJapaneseEra(JigyoNendoJohoData.ToJigyoNendo)
        ' 通期月数情報取得	
        Dim TsukiInfo As CZaiTsukisuData = logic.GetTsukiInfo(userContext, shijiData.KiKbn)

        ' The reference is dropped only after GetTsukiInfo, the last call that needs this logic
        ' object, has run.
        logic = Nothing

        '[FW4.帳票]5.部門社員数面積を取得
        bumonInfo = GetBumonData(userContext, shijiData)
        ' From here on, error results receive the era, month and office data gathered so far, so
        ' the output still has a populated context even when there are no departments.
        If bumonInfo.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            'エラーデータを作成
            resultDS = MakeErrorResultData(resultDS, FromJpar, ToJpar, Nothing, Nothing, TsukiInfo, Nothing, shijiData, JimushoInfo)
            Return resultDS
        End If
        ' The ID array keeps the row order of the department info; index j in the loop below
        ' refers to the same position in both bumonNaibuIDs and bumonInfo.
        ReDim bumonNaibuIDs(bumonInfo.M_CmmZaiKomonsakiBumonInfo.Count - 1)
        For i = 0 To bumonInfo.M_CmmZaiKomonsakiBumonInfo.Count - 1
            bumonNaibuIDs(i) = bumonInfo.M_CmmZaiKomonsakiBumonInfo(i).BumonNaibuID
        Next

        ' Headcount and area are fetched once for all departments and handed to each header build.
        bumonNinzuMenseki = New Fw2.BusinessLogic.ZaiFw2BumonLogic().GetBumonNinzuInfo(userContext, bumonNaibuIDs)

        '[FW1.帳票]4.印刷指示より、帳票固有の発行月数、部門を取得する。
        chohyoOrderExData = GetChohyoOrderExData(userContext, shijiData)


        ' Empty report order data stops processing; this error result also includes the department
        ' list and the headcount data.
        If chohyoOrderExData.V_ZaiChohyoOrderEx.Count = 0 Then
            'エラーデータを作成
            resultDS = MakeErrorResultData(resultDS, FromJpar, ToJpar, bumonNaibuIDs, bumonInfo, TsukiInfo, bumonNinzuMenseki, shijiData, JimushoInfo)
            Return resultDS
        End If

        ' kamokuNaibuIDs collects IDs from the account master (kamoku rows) and totalNaibuIDs
        ' collects IDs from the total-account master; both are passed unchanged to every detail
        ' build.
        kamokuNaibuIDs = New ArrayList
        totalNaibuIDs = New ArrayList

        '様式マスタの『取引区分』に【項目集計計算区分】が"0"である科目内部IDサーチ用キーを取得
        '        3-1-1  「仕掛品期首棚卸高」取得
        Dim shikakarihinKishuKanjoKamokuDs As ZaiKanjoKamokuData = Nothing
        ' Each lookup by element identifier may return Nothing, and that element is then skipped.
        ' Matches are appended in lookup order and duplicates are kept, so an ID returned by two
        ' identifiers appears twice.
        shikakarihinKishuKanjoKamokuDs = GetKamokuDataByYosoShikibetsuID(userContext, "ShikakarihinKishuTanaoroshi")
        If shikakarihinKishuKanjoKamokuDs IsNot Nothing Then
            For i = 0 To shikakarihinKishuKanjoKamokuDs.M_ZaiKanjoKamoku.Count - 1
                kamokuNaibuIDs.Add(shikakarihinKishuKanjoKamokuDs.M_ZaiKanjoKamoku(i).KamokuNaibuID)
            Next
        End If
        '        3-1-2  「仕掛品期末棚卸高」取得
        Dim shikakarihinKimatsuKanjoKamokuDs As ZaiKanjoKamokuData = Nothing
        shikakarihinKimatsuKanjoKamokuDs = GetKamokuDataByYosoShikibetsuID(userContext, "ShikakarihinKimatsuTanaoroshi")
        If shikakarihinKimatsuKanjoKamokuDs IsNot Nothing Then
            For i = 0 To shikakarihinKimatsuKanjoKamokuDs.M_ZaiKanjoKamoku.Count - 1
                kamokuNaibuIDs.Add(shikakarihinKimatsuKanjoKamokuDs.M_ZaiKanjoKamoku(i).KamokuNaibuID)
            Next
        End If

        '        3-1-3  「他勘定受入額」取得
        Dim TakanjoUkeireKanjoKamokuDs As ZaiKanjoKamokuData = Nothing
        TakanjoUkeireKanjoKamokuDs = GetKamokuDataByYosoShikibetsuID(userContext, "TakanjoUkeiredaka")
        If TakanjoUkeireKanjoKamokuDs IsNot Nothing Then
            For i = 0 To TakanjoUkeireKanjoKamokuDs.M_ZaiKanjoKamoku.Count - 1
                kamokuNaibuIDs.Add(TakanjoUkeireKanjoKamokuDs.M_ZaiKanjoKamoku(i).KamokuNaibuID)
            Next
        End If

        '        3-1-4  「他勘定振替額」取得
        Dim TakanjoFurikaeKanjoKamokuDs As ZaiKanjoKamokuData = Nothing
        TakanjoFurikaeKanjoKamokuDs = GetKamokuDataByYosoShikibetsuID(userContext, "TakanjoFurikaedaka")
        If TakanjoFurikaeKanjoKamokuDs IsNot Nothing Then
            For i = 0 To TakanjoFurikaeKanjoKamokuDs.M_ZaiKanjoKamoku.Count - 1
                kamokuNaibuIDs.Add(TakanjoFurikaeKanjoKamokuDs.M_ZaiKanjoKamoku(i).KamokuNaibuID)
            Next
        End If

        '      3-2. 合計科目マスタの『要素識別ID』に下記が設定される科目内部ID【項目集計計算区分】が"0"である科目内部IDを取得

        '      3-2-１.「売上原価」取得
        Dim uriageGenkaGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        ' The same pattern as above, but reading GokeiNaibuID from total-account rows into
        ' totalNaibuIDs, starting with the cost-of-sales identifier.
        uriageGenkaGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "UriageGenka")
        If uriageGenkaGokeiKamokuDs IsNot Nothing Then
            For i = 0 To uriageGenkaGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(uriageGenkaGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '      3-2-２.「純売上」取得
        Dim junUriageGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        junUriageGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        If junUriageGokeiKamokuDs IsNot Nothing Then
            For i = 0 To junUriageGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(junUriageGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '      3-2-7.「販管費（一般管理費・商品管理費）」取得
        Dim hankanhiGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        hankanhiGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Hankanhi")
        If hankanhiGokeiKamokuDs IsNot Nothing Then
            For i = 0 To hankanhiGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(hankanhiGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '      3-2-8.「営業外収益」取得
        Dim eigyogaiShuekiGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        eigyogaiShuekiGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiShueki")
        If eigyogaiShuekiGokeiKamokuDs IsNot Nothing Then
            For i = 0 To eigyogaiShuekiGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(eigyogaiShuekiGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '      3-2-9.「営業外費用」取得
        Dim eigyogaiHiyoGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        eigyogaiHiyoGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "EigyogaiHiyo")
        If eigyogaiHiyoGokeiKamokuDs IsNot Nothing Then
            For i = 0 To eigyogaiHiyoGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(eigyogaiHiyoGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '      3-2-10.「特別損失」取得
        Dim tokubetsuSonshitsuGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        tokubetsuSonshitsuGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuSonshitsu")
        If tokubetsuSonshitsuGokeiKamokuDs IsNot Nothing Then
            For i = 0 To tokubetsuSonshitsuGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(tokubetsuSonshitsuGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '      3-2-11.「特別利益」取得
        Dim tokubetsuRiekiGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        tokubetsuRiekiGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokubetsuRieki")
        If tokubetsuRiekiGokeiKamokuDs IsNot Nothing Then
            For i = 0 To tokubetsuRiekiGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(tokubetsuRiekiGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '      3-2-12.「材料費」ロジック呼出
        Dim zairyohiGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        zairyohiGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Zairyohi")
        If zairyohiGokeiKamokuDs IsNot Nothing Then
            For i = 0 To zairyohiGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(zairyohiGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '      3-2-13.「労務費」ロジック呼出
        Dim romuhiGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        romuhiGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Romuhi")
        If romuhiGokeiKamokuDs IsNot Nothing Then
            For i = 0 To romuhiGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(romuhiGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '      3-2-14.「経費」ロジック呼出
        Dim keihiGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        keihiGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Keihi")
        If keihiGokeiKamokuDs IsNot Nothing Then
            For i = 0 To keihiGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(keihiGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '   3-2-15.「外注費」ロジック呼出
        Dim gaichuhiGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        gaichuhiGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "Gaichuhi")
        If gaichuhiGokeiKamokuDs IsNot Nothing Then
            For i = 0 To gaichuhiGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(gaichuhiGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '   3-2-16.「当期製品製造原価」ロジック呼出
        Dim TokiSeizoGenkaGokeiKamokuDs As ZaiGokeiKamokuData = Nothing
        TokiSeizoGenkaGokeiKamokuDs = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka")
        If TokiSeizoGenkaGokeiKamokuDs IsNot Nothing Then
            For i = 0 To TokiSeizoGenkaGokeiKamokuDs.M_ZaiGokeiKamoku.Count - 1
                totalNaibuIDs.Add(TokiSeizoGenkaGokeiKamokuDs.M_ZaiGokeiKamoku(i).GokeiNaibuID)
            Next
        End If

        '科目内部IDサーチ用キー取得
        ShurushiDataY2 = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage") '前々期
        shurushiDataY1 = GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka") '通期計上額

        '[FW2.残高]　3-4. 科目残高情報を取得(通期分)
        zandakaInfo = New ZaiFw2ZandakaLogic

        ' Account balances and total-account balances for the requested period are loaded once and
        ' shared by every month and department.
        kamokuZandakaInfo = zandakaInfo.GetKamokuZandakaInfo(userContext, shijiData.KiKbn, Nothing, Nothing, 0)
        gokeiKamokuZandakaInfo = zandakaInfo.GetGokeiKamokuZandakaInfo(userContext, shijiData.KiKbn)

        ' Maps the Boolean flag to the string code that the department balance lookup expects:
        ' False becomes "0" and True becomes "1".
        If shijiData.KessanShiwakeKbn = False Then
            kessanKbn = KessanFukumanai
        Else
            kessanKbn = KessanFukumu
        End If
        '[FW2.残高]　3-5. 部門別合計残高情報取得		
        bumonGokeiZandaka = zandakaInfo.GetGokeiBumonZandakaInfo(userContext, shijiData.KiKbn, bumonNaibuIDs, kessanKbn, shijiData.HaifuKbn)

        '[MS.予算]　3-6. 部門別合計科目予算情報を取得
        bumonGokeiKamokuZidou = New ZaiMsYosanLogic().GetGokeiBumonYosanInfo(userContext, _
                                                                             bumonNaibuIDs, shijiData.KiKbn)

        ' The two branches cover both Boolean values, so kessanFlg simply mirrors
        ' KessanShiwakeKbn.
        If shijiData.KessanShiwakeKbn = True Then
            '決算振替をする
            kessanFlg = True
        ElseIf shijiData.KessanShiwakeKbn = False Then
            '決算振替をしない
            kessanFlg = False
        End If

        ' One slot per month and department. For example, 3 departments with TsukisuFrom 4 and
        ' TsukisuTo 6 give 3 × (6 − 4 + 1) = 9 slots, indexed 0 to 8. They are filled month-major:
        ' month 4 uses slots 0 to 2, month 5 uses 3 to 5, and month 6 uses 6 to 8.
        ReDim YosanKanriFormOutputHeaderDs((bumonNaibuIDs.Length _
                                                * (shijiData.TsukisuTo - shijiData.TsukisuFrom + 1)) - 1)
        ' The detail array is sized from the header array so that header k and detail k always
        ' describe the same month and department.
        ReDim YosanKanriFormOutputMeisaiDs(YosanKanriFormOutputHeaderDs.Length - 1)

        ' A single running index writes both arrays, keeping headers and details paired.
        YosanKanriFormOutputHeaderDsIdx = 0

        '========================[2.繰り返し処理]========================
        '月数を与える部門数回繰り返す処理（ループ１）
        For i = shijiData.TsukisuFrom To shijiData.TsukisuTo
            ' Selects the month rows whose Tsukisu equals the current month and whose YukoKbn is
            ' 1. Each header for this month receives this row set.
            tsukisuRows = CType(TsukiInfo _
                          .C_ZaiTsukisu _
                          .Select(String.Format("Tsukisu = {0} AND YukoKbn = 1", i)), _
                          CZaiTsukisuData.C_ZaiTsukisuRow())


            For j = 0 To bumonNaibuIDs.Length - 1
                '【帳票】部門予算管理表(その２)_ヘッダー取得処理
                YosanKanriFormOutputHeaderDs(YosanKanriFormOutputHeaderDsIdx) = MakeBumonYosanKanriFormOutputHeader(userContext, bumonNaibuIDs, _
                                                                                                                    j, bumonInfo, i, FromJpar, ToJpar, _
                                                                                                                    tsukisuRows, bumonNinzuMenseki, shijiData, JimushoInfo)

                '部門別合計残高情報取得
                '　部門別合計残高情報取得
                '　繰越
                computeNaibuIDs = New ArrayList
                ' The list is rebuilt from the same master data on every department pass, so each
                ' department is filtered with an identical set of IDs.
                If ShurushiDataY2.M_ZaiGokeiKamoku.Count <> 0 Then
                    For idx As Integer = 0 To ShurushiDataY2.M_ZaiGokeiKamoku.Count - 1
                        computeNaibuIDs.Add(ShurushiDataY2.M_ZaiGokeiKamoku(idx).GokeiNaibuID)
                    Next
                End If
                ' Keeps only the balance rows for this department and the listed total-account
                ' IDs; the amount for month i is then read from the "Zandaka" column with the
                ' report order data.
                bumonGokeiZandakaDataRows = GetBumonGokeiZandakaDataRow(computeNaibuIDs, _
                                                                        bumonNaibuIDs(j), _
                                                                        bumonGokeiZandaka)

                bumonGokeiZandakaKingaku = GetBumonGokeiZandakaKingaku(bumonGokeiZandakaDataRows, _
                                                                       chohyoOrderExData, _
                                                                       i, _
                                                                       2, _
                                                                       "Zandaka")

                ' Rebuilt from the other total-account set; this list is also used by the budget
                ' lookup below.
                computeNaibuIDs = New ArrayList
                If shurushiDataY1.M_ZaiGokeiKamoku.Count <> 0 Then
                    For idx As Integer = 0 To shurushiDataY1.M_ZaiGokeiKamoku.Count - 1
                        computeNaibuIDs.Add(shurushiDataY1.M_ZaiGokeiKamoku(idx).GokeiNaibuID)
                    Next
                End If
                bumonGokeiZandakaDataRows = GetBumonGokeiZandakaDataRow(computeNaibuIDs, _
                                                                        bumonNaibuIDs(j), _
                                                                        bumonGokeiZandaka)

                ' Same lookup as above, applied to the second ID set, which gives the second
                ' balance figure passed to the detail build.
                bumonGokeiZandaka1 = GetBumonGokeiZandakaKingaku(bumonGokeiZandakaDataRows, _
                                                                 chohyoOrderExData, _
                                                                 i, _
                                                                 2, _
                                                                 "Zandaka")


                '部門別合計科目予算情報読み込み
                Dim bumonGokeiKamokuZidouDataRows() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
                ' Budget rows are filtered with whatever computeNaibuIDs holds at this point,
                ' which is the list built from shurushiDataY1. Moving this call above the rebuild
                ' at 371 would change which budget rows are selected.
                bumonGokeiKamokuZidouDataRows = GetBumonGokeiKamokuYosanDataRow(computeNaibuIDs, _
                                                                                bumonNaibuIDs(j), _
                                                                                bumonGokeiKamokuZidou)
                '部門別予算金額
                bumonGokeiYosan = GetBumonGokeiKamokuYosanKingaku(bumonGokeiKamokuZidouDataRows, _
                                                                  chohyoOrderExData, _
                                                                  i, _
                                                                  2, _
                                                                  "YosanGaku")

                '【帳票】部門予算管理表(その２)_明細取得処理
                YosanKanriFormOutputMeisaiDs(YosanKanriFormOutputHeaderDsIdx) = MakeBumonYosanKanriFormOutputMeisai(userContext, chohyoOrderExData, kamokuZandakaInfo, gokeiKamokuZandakaInfo _
                                                                                                                    , bumonGokeiZandaka, bumonGokeiKamokuZidou, YosanKanriFormOutputHeaderDs(YosanKanriFormOutputHeaderDsIdx) _
                                                                                                                    , bumonGokeiZandakaKingaku, bumonGokeiZandaka1, bumonGokeiYosan, bumonNaibuIDs, j, i, kamokuNaibuIDs, totalNaibuIDs _
                                                                                                                    , shijiData)

                ' OutputDataFlg is set to True as soon as any detail dataset has rows and is never
                ' cleared in this loop, so one non-empty detail anywhere marks the whole result as
                ' having output.
                If YosanKanriFormOutputMeisaiDs(YosanKanriFormOutputHeaderDsIdx).C_ZaiBumonYosanKanriFormOutputMeisai.Count <> 0 Then
                    resultDS.OutputDataFlg = True
                End If

                ' Advanced only after both the header and the detail for this slot are stored,
                ' keeping the two arrays in step.
                YosanKanriFormOutputHeaderDsIdx = YosanKanriFormOutputHeaderDsIdx + 1

            Next
        Next

        ' Both arrays are attached whole after the loops, including any slots whose detail dataset
        ' has no rows.
        resultDS.YosanKanriHeaderDs = YosanKanriFormOutputHeaderDs
        resultDS.YosanKanriMeisaiDs = YosanKanriFormOutputMeisaiDs

        '印刷用データを返す 
        Return resultDS

    End Function
#End Region

#Region "帳票の印刷するデータが存在しない場合"
    ''' <summary>
    ''' 帳票の印刷するデータが存在しない場合
    ''' </summary>
    ''' <param name="resultDS"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeErrorResultData(ByVal resultDS As ZaiBmYosanKanriFormOutputResultData) As ZaiBmYosanKanriFormOutputResultData
        ' Builds a placeholder result from the given object: the flag is set to False and each
        ' array holds one empty dataset, so any reader of element 0 finds an object rather than
        ' Nothing. The object passed in is modified and returned.
        Dim YosanKanriFormOutputHeaderDs(0) As CZaiBumonYosanKanriFormOutputHeaderData
        Dim YosanKanriFormOutputMeisaiDs(0) As CZaiBumonYosanKanriFormOutputMeisaiData

        resultDS.OutputDataFlg = False

        ' Each slot gets a new empty dataset instead of being left as Nothing.
        YosanKanriFormOutputHeaderDs(0) = New CZaiBumonYosanKanriFormOutputHeaderData
        YosanKanriFormOutputMeisaiDs(0) = New CZaiBumonYosanKanriFormOutputMeisaiData

        resultDS.YosanKanriHeaderDs = YosanKanriFormOutputHeaderDs
        resultDS.YosanKanriMeisaiDs = YosanKanriFormOutputMeisaiDs

        ' Returns the same instance that was passed in, now carrying the placeholder arrays and
        ' the False flag.
        Return resultDS
    End Function
#End Region

End Class
