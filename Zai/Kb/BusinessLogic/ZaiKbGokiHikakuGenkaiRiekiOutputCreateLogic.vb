' Builds the data for a five-period comparison report of marginal profit, with one header dataset
' and one detail dataset for each month number from tsukisuFrom to tsukisuTo. GetData loads the
' output settings, the display-order view, the net-sales total definition and the balances for the
' current period and four earlier ones into fields, once per call. For each month, SetHeaderData
' sets the column titles and the dataUmu flags, and GetKoseihiJunUriage sums net sales for each
' period. SetMeisaiData then fills the per-row amount arrays kingaku1 to kingaku5, and
' SetMeisaiKoumokuData derives subtotals, ratios and output rows from them. These steps share
' state only through class fields, so they must run in that order, and nothing clears the amount
' arrays between months. Column 5 always holds the current period and column 1 the period four
' before it.
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 五期比較（限界利益）出力処理
''' </summary>
''' <remarks></remarks>
Public Class ZaiKbGokiHikakuGenkaiRiekiOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase


    ''' <summary>
    ''' Compared with Kb5kiGenkaiHasseiKbn. "0" makes the amount methods read per-month occurrence
    ''' columns (HasseiGaku, Hendohi, Koteihi), and "1" makes them read cumulative columns (Zandaka,
    ''' HendohiRuikei, KoteihiRuikei). The same setting also chooses the header label KeiKbn and the
    ''' title suffix returned by GetHeaderKiTitle.
    ''' </summary>
    Private Const Hassei As String = "0"
    Private Const Ruikei As String = "1"
    ''' <summary>
    ''' Compared with Kb5kiGenkaiZennnenOutput. With "0", the earlier periods read their month-13
    ''' columns while the current period reads the chosen month. With "1", every period reads the
    ''' chosen month number.
    ''' </summary>
    Private Const KakuKimatsu As String = "0"
    Private Const ZennnenDogetsu As String = "1"
    ''' <summary>
    ''' Suffixes returned by GetHeaderKiTitle for the cumulative setting only; the occurrence
    ''' setting always gets an empty title.
    ''' </summary>
    Private Const Ki As String = "期"
    Private Const Made As String = "迄"
    ''' <summary>
    ''' When GyoshuKbn equals "2", GetData fetches the total with YosoShikibetsuID JunUriageKei as
    ''' the net-sales definition. Any other GyoshuKbn uses JunUriage.
    ''' </summary>
    Private Const GyoshuKensetsu As String = "2"
    Private Const JunUriage As String = "JunUriage"
    Private Const JunUriageKensetsu As String = "JunUriageKei"
    ''' <summary>
    ''' Compared with userContext.Komonsaki.Kubun in SetKobetuKingakuData. Only the value 0 is
    ''' tested, so any other Kubun takes the individual branch for rows 38 and 40.
    ''' </summary>
    Private Const HojinKojinKbnHojin As Integer = 0
    Private Const HojinKojinKbnKojin As Integer = 1

    ''' <summary>
    ''' Loaded by GetData. Only row 0 is used, and it acts as the settings source for almost every
    ''' method, so GetData must run before any of them.
    ''' </summary>
    Private outputStyleData As Zai.Fw.Data.ZaiOutputStyleData
    Private outputStyleDataRow As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' Set to 12 in CreateReportData and only copied into the result.
    ''' </summary>
    Private chohyoNumber As Integer
    ''' <summary>
    ''' Display-order view loaded once by GetData. Each row ties a subject or total
    ''' (InyoKamokuNaibuID) to a report row number GyoRenban, with usage flags, a row kind GyoKbn,
    ''' display names and the sign codes SeifuKbn and KamokuTotalSeifuKbn.
    ''' </summary>
    Private chohyoOrderExData As Zai.Fw.Data.VZaiChohyoOrderExData
    ''' <summary>
    ''' Holds the used display rows of the GyoRenban group that SetMeisaiData is processing.
    ''' SetKamokuKingakuData takes element 0's GyoRenban from this field to pick its column family,
    ''' so the field must point at the current group before every call to it, including the calls
    ''' made from ShoriKamokuZandakaData.
    ''' </summary>
    Private chohyoOrderExDataRowNN As Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
    Private chohyoOrderExRowRowC As Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    ''' <summary>
    ''' Net-sales total definition fetched by YosoShikibetsuID in GetData. Element 0's GokeiNaibuID
    ''' is the only key used to find the sales balances in GetGokeiKamokuZandakaDataRow and the sign
    ''' in GetKouseihiData.
    ''' </summary>
    Private kamokuZandakaDataJunUriage As Zai.Fw.Data.ZaiGokeiKamokuData
    Private kamokuZandakaDataRowJunUriage As Zai.Fw.Data.ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()

    ''' <summary>
    ''' Month table from ZaiFwTsukisuCalcLogic. SetHeaderData reloads it for each period index and
    ''' filters it by KiKbn, Tsukisu and YukoKbn; no other method reads it.
    ''' </summary>
    Private tsukisuData As Zai.Fw.Data.CZaiTsukisuData
    Private tsukisuDataRow As Zai.Fw.Data.CZaiTsukisuData.C_ZaiTsukisuRow()

    ''' <summary>
    ''' Total-level balances, loaded by GetData with period index 1 to 5 in the order current,
    ''' previous, two before, three before, four before. Every method's kikbn parameter uses this
    ''' same numbering.
    ''' </summary>
    Private gokeiKamokuZandakaTokiData As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandakaZenkiData As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandakaZenzenkiData As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandaka3kimaeData As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandaka4kimaeData As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
    Private gokeiKamokuZandakaTokiDataRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
    Private gokeiKamokuZandakaZenkiDataRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
    Private gokeiKamokuZandakaZenzenkiDataRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
    Private gokeiKamokuZandaka3kimaeDataRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
    Private gokeiKamokuZandaka4kimaeDataRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

    ''' <summary>
    ''' Subject-level balances that also carry the variable-cost (Hendohi) and fixed-cost (Koteihi)
    ''' columns. They are loaded with the same 1-to-5 period numbering and are used for subject rows
    ''' of the detail.
    ''' </summary>
    Private kamokuZandakaAndKoteihiTokiData As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData
    Private kamokuZandakaAndKoteihiZenkiData As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData
    Private kamokuZandakaAndKoteihiZenzenkiData As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData
    Private kamokuZandakaAndKoteihi3kimaeData As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData
    Private kamokuZandakaAndKoteihi4kimaeData As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData

    ''' <summary>
    ''' Net sales of each period for the month being processed, written by GetKoseihiJunUriage. They
    ''' feed row 41, enter row 12 as sales minus row 11, and are the ratio base in
    ''' GetMeisaiKoseihiData for rows outside 2 to 33.
    ''' </summary>
    Private koseihiJunUriageToki As Decimal
    Private koseihiJunUriageZenki As Decimal
    Private koseihiJunUriageZenzenki As Decimal
    Private koseihiJunUriage3kimae As Decimal
    Private koseihiJunUriage4kimae As Decimal
    ''' <summary>
    ''' These display-attribute arrays are indexed directly by GyoRenban, so valid report rows are 1
    ''' to 46 and index 0 is left unused. They are written only for rows that SetMeisaiData
    ''' produced, or by SetMeisaiKoumokuData for its computed rows.
    ''' </summary>
    Private bHyoKbn(46) As Integer
    Private bGyoRenban(46) As Integer
    Private bGyoKbn(46) As String
    Private bKamokuName(46) As String
    ''' <summary>
    ''' Amounts per report row, before scaling to thousands. Column 1 is the period four before
    ''' (kikbn 5) and column 5 the current period (kikbn 1), so column n corresponds to kikbn 6 - n.
    ''' SetMeisaiData, ShoriKamokuZandakaData, SetKobetuKingakuData and SetMeisaiKoumokuData all
    ''' read and write these shared arrays.
    ''' </summary>
    Private kingaku1(46) As Decimal
    Private kingaku2(46) As Decimal
    Private kingaku3(46) As Decimal
    Private kingaku4(46) As Decimal
    Private kingaku5(46) As Decimal
    ''' <summary>
    ''' dataUmu(n) is 1 when SetHeaderData found a month row for column n, and 0 otherwise; it uses
    ''' the same column numbering as kingaku1 to kingaku5, and index 0 is unused. Amount steps skip
    ''' any column whose flag is 0.
    ''' </summary>
    Private dataUmu(5) As Integer
    ''' <summary>
    ''' Set to 1 for each GyoRenban that SetMeisaiData recorded. SetMeisaiKoumokuData outputs those
    ''' rows plus its fixed list of computed rows. Nothing in this class sets an entry back to 0.
    ''' </summary>
    Private dataHantei(46) As Integer
    ''' <summary>
    ''' Row 0's GyoShuKbn chooses the net-sales total in GetData and the cost heading in
    ''' SetKomokuTitle.
    ''' </summary>
    Private basicInfoData As Zai.Fw.Data.ZaiBasicInfoData

    ''' <summary>
    ''' Subjects fetched by YosoShikibetsuID "RangeSonnekiChosei". ShoriKamokuZandakaData checks
    ''' membership to choose which sign code reverses an amount. The field may be Nothing, and that
    ''' method tests for it.
    ''' </summary>
    Private kanjoRangeSonnekiChosei As Zai.Fw.Data.ZaiKanjoKamokuData


    ''' <summary>
    ''' 主処理
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="tsukisuFrom">月数FROM</param>
    ''' <param name="tsukisuTo">月数TO</param>
    ''' <returns>帳票データ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, _
                                    ByVal tsukisuFrom As Integer, _
                                    ByVal tsukisuTo As Integer) As Kb.Data.ZaiKbGokiHikakuGenkaiRiekiOutputResultData
        Dim loopTsukisuNum As Integer
        Dim headerDataRowC As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiHeaderData.C_ZaiGokiHikakuGenkaiRiekiHeaderRow
        Dim meisaiDataRowC As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiMeisaiData.C_ZaiGokiHikakuGenkaiRiekiMeisaiRow
        Dim resultDs As New Data.ZaiKbGokiHikakuGenkaiRiekiOutputResultData

        Dim tsukisu As Integer  '月数（月数FROM～TOをループ）

        ' The report number is fixed here and passed through to the result unchanged.
        chohyoNumber = 12

        ' GetData runs once for the whole month range, so every month reuses the same settings and
        ' balances; only the month number changes what is read from them.
        GetData(userContext)
        ' The month range is inclusive: tsukisuFrom 4 and tsukisuTo 6 give 3 passes. Both dataset
        ' arrays are sized count - 1, so their indexes 0 to count - 1 line up with the loop
        ' counter.
        loopTsukisuNum = tsukisuTo - tsukisuFrom + 1

        Dim headerDs(loopTsukisuNum - 1) As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiHeaderData
        Dim meisaiDs(loopTsukisuNum - 1) As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiMeisaiData
        '月数ごとにループ
        For i As Integer = 0 To loopTsukisuNum - 1

            ' Each month gets its own fresh header and detail datasets, but the amount arrays and
            ' flags they are built from are class fields shared by all months.
            headerDs(i) = New Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiHeaderData
            meisaiDs(i) = New Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiMeisaiData

            ' Month number for this pass. With tsukisuFrom 4, pass i = 1 handles month 5.
            tsukisu = tsukisuFrom + i

            'ヘッダーデータ作成
            headerDataRowC = headerDs(i).C_ZaiGokiHikakuGenkaiRiekiHeader.NewC_ZaiGokiHikakuGenkaiRiekiHeaderRow   '退避用
            ' Besides the header row, SetHeaderData writes dataUmu for this month.
            ' GetKoseihiJunUriage then fills the net-sales fields, and SetMeisaiData reads both.
            ' Changing the order of these three calls would make SetMeisaiData use the previous
            ' month's flags and sales.
            headerDataRowC = SetHeaderData(userContext, _
                                           tsukisu, _
                                           headerDataRowC)
            headerDs(i).C_ZaiGokiHikakuGenkaiRiekiHeader.AddC_ZaiGokiHikakuGenkaiRiekiHeaderRow(headerDataRowC)

            'メイン処理の際に必要となる売上高（純売上高）取得
            GetKoseihiJunUriage(tsukisu)

            'メイン処理及び明細データ作成
            meisaiDs(i) = SetMeisaiData(userContext, _
                                        tsukisu, _
                                        i, _
                                        meisaiDs, _
                                        meisaiDataRowC)
        Next i

        ' The result carries all months' datasets in month order, index 0 being tsukisuFrom.
        resultDs.GokiHikakuGenkaiRiekiHeaderDs = headerDs
        resultDs.GokiHikakuGenkaiRiekiMeisaiDs = meisaiDs
        ' Starts at no data and becomes True at the first detail row in any month with a non-zero
        ' Kingaku column. These columns hold the values already scaled to thousands by
        ' SetMeisaiKoumokuData.
        resultDs.OutputDataFlg = False  '出力データなし
        For i As Integer = 0 To meisaiDs.Length - 1
            If meisaiDs(i).C_ZaiGokiHikakuGenkaiRiekiMeisai.Select("Kingaku1 <> 0 Or Kingaku2 <> 0 Or Kingaku3 <> 0 Or Kingaku4 <> 0 Or Kingaku5 <> 0 ").Length <> 0 Then
                resultDs.OutputDataFlg = True       '出力データあり
                Exit For
            End If
        Next
        ' The settings dataset and report number go out with the data so the report side uses the
        ' same output style that drove the amounts.
        resultDs.OutputStyleDs = outputStyleData
        resultDs.ChohyoNumber = chohyoNumber
        ' Heading text chosen from the basic-info industry code; see SetKomokuTitle.
        resultDs.KomokuTitle = SetKomokuTitle(userContext)

        Return resultDs
    End Function


    ''' <summary>
    ''' 各種データ取得
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <remarks></remarks>
    Private Sub GetData(ByVal userContext As Framework.Data.UserContextData)
        Dim outputStyleDac As New Zai.Fw.DataAccess.ZaiOutputStyleDac                           '最適化条件マスタ
        Dim chohyoOrderExDac As Zai.Fw2.DataAccess.ZaiFw2VChohyoOrderExDac                     '表示順管理テーブル（拡張）
        Dim gokeiKamokuLogic As Zai.Fw.BusinessLogic.ZaiFwGokeiKamokuLogic                     '合計科目ビジネスロジック
        Dim zandakaLogic As Zai.Fw2.BusinessLogic.ZaiFw2ZandakaLogic                           '残高ビジネスロジック
        Dim basicInfoDac As Zai.Fw.DataAccess.ZaiBasicInfoDac                                  '基本情報テーブル
        Dim kanjoKamokuLogic As Zai.Fw.BusinessLogic.ZaiFwKanjoKamokuLogic


        ' Only row 0 of the result is used as settings, so at least one output-style row must
        ' exist for the client. With none, indexing row 0 throws.
        outputStyleData = outputStyleDac.SelectInfo(userContext.JimushoID, _
                                                    userContext.Komonsaki.NaibuID, _
                                                    Nothing, _
                                                    Nothing, _
                                                    0)
        outputStyleDataRow = outputStyleData.M_ZaiOutputStyle(0)
        chohyoOrderExDac = New Zai.Fw2.DataAccess.ZaiFw2VChohyoOrderExDac
        ' Display-order view for the marginal-profit layout. Its row groups define which report
        ' rows receive amounts and with which sign.
        chohyoOrderExData = chohyoOrderExDac.SelectInfoFw2VChohyoOrderExGenkaiRieki(userContext.JimushoID, _
                                                                                    userContext.Komonsaki.NaibuID, _
                                                                                    Nothing, _
                                                                                    Nothing, _
                                                                                    0)
        basicInfoDac = New Zai.Fw.DataAccess.ZaiBasicInfoDac
        ' Row 0 of this basic info supplies GyoshuKbn both here and in SetKomokuTitle.
        basicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, _
                                                userContext.Komonsaki.NaibuID, _
                                                Nothing, _
                                                Nothing, _
                                                0)
        basicInfoDac = Nothing

        kanjoKamokuLogic = New Zai.Fw.BusinessLogic.ZaiFwKanjoKamokuLogic()
        ' Subjects listed here follow a separate sign rule in ShoriKamokuZandakaData.
        kanjoRangeSonnekiChosei = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, _
                                                                                   "RangeSonnekiChosei")

        gokeiKamokuLogic = New Zai.Fw.BusinessLogic.ZaiFwGokeiKamokuLogic
        Dim yosoShikibetsuID As String
        ' Example: GyoshuKbn "2" fetches the total defined as JunUriageKei, and GyoshuKbn "0"
        ' fetches JunUriage. The choice decides every sales figure and every sales-based ratio in
        ' the report.
        If (basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoshuKensetsu) = True) Then
            yosoShikibetsuID = JunUriageKensetsu
        Else
            yosoShikibetsuID = JunUriage
        End If
        kamokuZandakaDataJunUriage = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, _
                                                                                           yosoShikibetsuID)
        ' When no definition is returned, kamokuZandakaDataRowJunUriage stays unset.
        ' GetGokeiKamokuZandakaDataRow and GetKouseihiData read its element 0, so a net-sales
        ' total definition is a precondition for building the report.
        If Not kamokuZandakaDataJunUriage Is Nothing Then
            kamokuZandakaDataRowJunUriage = kamokuZandakaDataJunUriage.M_ZaiGokeiKamoku.Select()
        End If


        zandakaLogic = New Zai.Fw2.BusinessLogic.ZaiFw2ZandakaLogic

        ' The second argument is the period index: 1 is the current period and 5 the period four
        ' before. Each later kikbn value refers to one of these five datasets.
        gokeiKamokuZandakaTokiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, _
                                                                            1)     '当期
        gokeiKamokuZandakaZenkiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, _
                                                                             2)    '前期
        gokeiKamokuZandakaZenzenkiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, _
                                                                                3) '前々期
        gokeiKamokuZandaka3kimaeData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, _
                                                                              4)   '3期前
        gokeiKamokuZandaka4kimaeData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, _
                                                                              5)   '4期前

        ' Subject-level balances are loaded with the same five period indexes, for the subject
        ' rows of the detail.
        kamokuZandakaAndKoteihiTokiData = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, _
                                                                                      1)       '当期
        kamokuZandakaAndKoteihiZenkiData = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, _
                                                                                      2)       '前期
        kamokuZandakaAndKoteihiZenzenkiData = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, _
                                                                                          3)   '前々期
        kamokuZandakaAndKoteihi3kimaeData = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, _
                                                                                  4)           '3期前
        kamokuZandakaAndKoteihi4kimaeData = zandakaLogic.GetKamokuZandakaAndKoteihiInfo(userContext, _
                                                                                  5)           '4期前

    End Sub

    ''' <summary>
    ''' ヘッダー項目の設定
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="gokiHikakuGenkaiRiekiHeaderDataRow">ヘッダー１行分データ</param>
    ''' <returns>ヘッダー１行分データ</returns>
    ''' <remarks></remarks>
    Private Function SetHeaderData(ByVal userContext As Framework.Data.UserContextData, _
                                   ByVal tsukisu As Integer, _
                                   ByVal gokiHikakuGenkaiRiekiHeaderDataRow As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiHeaderData.C_ZaiGokiHikakuGenkaiRiekiHeaderRow) _
                                    As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiHeaderData.C_ZaiGokiHikakuGenkaiRiekiHeaderRow
        Dim dateUtil As New Framework.Library.DateUtil
        Dim japaneseEra As Framework.Library.JapaneseEra

        '-------------------------------------------
        '基本項目
        '-------------------------------------------
        gokiHikakuGenkaiRiekiHeaderDataRow.KomonsakiID = userContext.Komonsaki.KomonsakiID          '顧問先ID
        ' Client identity is copied straight from the login context, so every month's header
        ' carries the same client.
        gokiHikakuGenkaiRiekiHeaderDataRow.KomonsakiName = userContext.Komonsaki.Name              '顧問先名

        ' The label follows the occurrence/cumulative setting. A setting value other than "0" or
        ' "1" leaves KeiKbn unset.
        If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then        '発生
            gokiHikakuGenkaiRiekiHeaderDataRow.KeiKbn = "発生"
        ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then    '累計
            gokiHikakuGenkaiRiekiHeaderDataRow.KeiKbn = "累計"
        End If

        Dim tsukisuHaba As Integer      '月数
        Dim tsukisuCalcLogic As New Zai.Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
        ' The submission date comes from the current-period month row for the chosen month.
        ' tsukisu must match a valid row with KiKbn 1, otherwise indexing row 0 throws. KikanTo of
        ' that row is converted by DateUtil.ToJapaneseEra into era, year and month.
        tsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, _
                                                            1)
        tsukisuDataRow = tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 AND Tsukisu = {0} AND YukoKbn = True", _
                                                                       tsukisu))
        tsukisuHaba = tsukisuDataRow(0).Tsukisu
        japaneseEra = dateUtil.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
        gokiHikakuGenkaiRiekiHeaderDataRow.TeishutsuGengo = japaneseEra.Era         '提出年月(元号)
        gokiHikakuGenkaiRiekiHeaderDataRow.TeishutsuNen = japaneseEra.Year          '提出年月(年)
        gokiHikakuGenkaiRiekiHeaderDataRow.TeishutsuTsuki = japaneseEra.Month       '提出年月(月)

        'タイトルの設定（会計期間）
        For i As Integer = 5 To 1 Step -1
            ' Walks from period index 5 (four before) down to 1 (current), reloading the month
            ' table for each period before filtering it.
            tsukisuData = tsukisuCalcLogic.GetTsukiInfo(userContext, _
                                                                i)
            ' With the period-end setting, the current period uses the chosen month and earlier
            ' periods use month 13. For example, tsukisu 6 selects month 6 of the current period
            ' and month 13 of the previous one. With the same-month setting, all periods use month
            ' 6.
            If outputStyleDataRow.Kb5kiGenkaiZennnenOutput = KakuKimatsu Then           '各期末
                If i = 1 Then   '当期
                    tsukisuDataRow = tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsukisu = {1} AND YukoKbn = True", _
                                                                                   i, _
                                                                                   tsukisu))
                Else            '前期～4期前
                    tsukisuDataRow = tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsukisu = 13 AND YukoKbn = True", _
                                                                                   i))
                End If
            ElseIf outputStyleDataRow.Kb5kiGenkaiZennnenOutput = ZennnenDogetsu Then    '前年同月
                tsukisuDataRow = tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = {0} AND Tsukisu = {1} AND YukoKbn = True", _
                                                                               i, _
                                                                               tsukisu))
            End If

            ' With no valid month row, the period's column gets blank titles and its dataUmu flag
            ' drops to 0, so no amounts are written to it. Period index i maps to header slot and
            ' column 6 - i: i = 1 fills slot 5, and i = 5 fills slot 1.
            If tsukisuDataRow.Length = 0 Then
                Select Case i
                    Case 1
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra5 = String.Empty
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen5 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki5 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle5 = ""
                        dataUmu(5) = 0
                    Case 2
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra4 = String.Empty
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen4 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki4 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle4 = ""
                        dataUmu(4) = 0
                    Case 3
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra3 = String.Empty
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen3 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki3 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle3 = ""
                        dataUmu(3) = 0
                    Case 4
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra2 = String.Empty
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen2 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki2 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle2 = ""
                        dataUmu(2) = 0
                    Case 5
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra1 = String.Empty
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen1 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki1 = 0
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle1 = ""
                        dataUmu(1) = 0
                End Select
            Else
                ' The column title date is the KikanTo of the selected month row, so in period-end
                ' mode earlier columns show their period's closing month. The suffix comes from
                ' GetHeaderKiTitle, and dataUmu(6 - i) = 1 enables the column.
                japaneseEra = dateUtil.ToJapaneseEra(tsukisuDataRow(0).KikanTo)
                Select Case i
                    Case 1
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra5 = japaneseEra.Era
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen5 = japaneseEra.Year
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki5 = japaneseEra.Month
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle5 = GetHeaderKiTitle(i, tsukisu)
                        dataUmu(5) = 1
                    Case 2
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra4 = japaneseEra.Era
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen4 = japaneseEra.Year
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki4 = japaneseEra.Month
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle4 = GetHeaderKiTitle(i, tsukisu)
                        dataUmu(4) = 1
                    Case 3
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra3 = japaneseEra.Era
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen3 = japaneseEra.Year
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki3 = japaneseEra.Month
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle3 = GetHeaderKiTitle(i, tsukisu)
                        dataUmu(3) = 1
                    Case 4
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra2 = japaneseEra.Era
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen2 = japaneseEra.Year
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki2 = japaneseEra.Month
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle2 = GetHeaderKiTitle(i, tsukisu)
                        dataUmu(2) = 1
                    Case 5
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleEra1 = japaneseEra.Era
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleNen1 = japaneseEra.Year
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitleTsuki1 = japaneseEra.Month
                        gokiHikakuGenkaiRiekiHeaderDataRow.GyoTitle1 = GetHeaderKiTitle(i, tsukisu)
                        dataUmu(1) = 1
                End Select
            End If
        Next i

        ' Returns the same row object it was given, now filled. The caller adds it to its header
        ' table.
        Return gokiHikakuGenkaiRiekiHeaderDataRow
    End Function

    ''' <summary>
    ''' （１）売上高の取得
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <remarks></remarks>
    Private Sub GetKoseihiJunUriage(ByVal tsukisu As Integer)
        Dim kamokuDataRow3kimae As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim kamokuDataRow4kimae As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim kamokuDataRowToki As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim kamokuDataRowZenki As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim kamokuDataRowZenzenki As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim koseihiJunUriage As Decimal = 0


        ' Each period's net sales is found the same way: select the sales total's balance rows for
        ' that period, then sum their signed amounts for the month. The result is stored in the
        ' matching field, for example kikbn 2 into koseihiJunUriageZenki.
        kamokuDataRowToki = GetGokeiKamokuZandakaDataRow(1)
        koseihiJunUriage = GetKouseihiData(tsukisu, kamokuDataRowToki, 1)
        koseihiJunUriageToki = koseihiJunUriage
        koseihiJunUriage = 0


        kamokuDataRowZenki = GetGokeiKamokuZandakaDataRow(2)
        koseihiJunUriage = GetKouseihiData(tsukisu, kamokuDataRowZenki, 2)
        koseihiJunUriageZenki = koseihiJunUriage
        koseihiJunUriage = 0

        kamokuDataRowZenzenki = GetGokeiKamokuZandakaDataRow(3)
        koseihiJunUriage = GetKouseihiData(tsukisu, kamokuDataRowZenzenki, 3)
        koseihiJunUriageZenzenki = koseihiJunUriage
        koseihiJunUriage = 0

        kamokuDataRow3kimae = GetGokeiKamokuZandakaDataRow(4)
        koseihiJunUriage = GetKouseihiData(tsukisu, kamokuDataRow3kimae, 4)
        koseihiJunUriage3kimae = koseihiJunUriage
        koseihiJunUriage = 0


        kamokuDataRow4kimae = GetGokeiKamokuZandakaDataRow(5)
        koseihiJunUriage = GetKouseihiData(tsukisu, kamokuDataRow4kimae, 5)
        koseihiJunUriage4kimae = koseihiJunUriage
    End Sub

    ''' <summary>
    ''' 構成比の売上高取得
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kamokuZandakaDataRow">科目残高データテーブル行の配列</param>
    ''' <param name="kikbn">期区分</param>
    ''' <returns>構成比計算用売上高</returns>
    ''' <remarks></remarks>
    Private Function GetKouseihiData(ByVal tsukisu As Integer, _
                                     ByVal kamokuZandakaDataRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                     ByVal kikbn As Integer) As Decimal
        Dim kingakuTotal As Decimal = 0
        Dim kingaku As Decimal = 0

        ' With no balance row for the sales total, the period's sales stay 0. Sales-based ratios
        ' for that column then become 0 in GetMeisaiKoseihiData.
        If kamokuZandakaDataRow.Length <> 0 Then
            For i As Integer = 0 To kamokuZandakaDataRow.Length - 1
                ' Each row's amount is read for the month and setting, signed by the display row
                ' that shows the net-sales total, and added up. For example, two rows of 5,000,000
                ' and 1,000,000 under a display row with SeifuKbn "M" give -6,000,000.
                kingaku = GetKingakuFromGokei(tsukisu, kamokuZandakaDataRow(i), kikbn)                  '科目残高データ行から金額の算出
                kingaku = GetSeifuKingaku(chohyoOrderExData, kamokuZandakaDataRowJunUriage(0).GokeiNaibuID, kingaku)    '符合を求める
                kingakuTotal = kingakuTotal + kingaku                                                   '金額を計算

            Next i
        End If
        Return kingakuTotal
    End Function

    ''' <summary>
    ''' 科目残高データテーブル行データの取得
    ''' </summary>
    ''' <param name="kikbn">期区分</param>
    ''' <returns>科目残高データ行データ配列</returns>
    ''' <remarks></remarks>
    Private Function GetGokeiKamokuZandakaDataRow(ByVal kikbn As Integer) As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim kamokuDataRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim whereString As New Text.StringBuilder
        ' Builds a filter such as "GokeiNaibuID = 57" from the net-sales total's internal ID.
        whereString.Append("GokeiNaibuID = ")
        whereString.Append(kamokuZandakaDataRowJunUriage(0).GokeiNaibuID.ToString())

        ' kikbn picks one of the five total-level datasets loaded by GetData. Only the values 1 to
        ' 5 are passed in, all from GetKoseihiJunUriage.
        If kikbn = 1 Then       '当期

            kamokuDataRow = gokeiKamokuZandakaTokiData.C_ZaiGokeiKamokuZandaka.Select(whereString.ToString())
        ElseIf kikbn = 2 Then   '前期

            kamokuDataRow = gokeiKamokuZandakaZenkiData.C_ZaiGokeiKamokuZandaka.Select(whereString.ToString())
        ElseIf kikbn = 3 Then   '前々期

            kamokuDataRow = gokeiKamokuZandakaZenzenkiData.C_ZaiGokeiKamokuZandaka.Select(whereString.ToString())
        ElseIf kikbn = 4 Then   '3期前

            kamokuDataRow = gokeiKamokuZandaka3kimaeData.C_ZaiGokeiKamokuZandaka.Select(whereString.ToString())
        ElseIf kikbn = 5 Then   '4期前

            kamokuDataRow = gokeiKamokuZandaka4kimaeData.C_ZaiGokeiKamokuZandaka.Select(whereString.ToString())
        End If
        Return kamokuDataRow
    End Function

    ''' <summary>
    ''' 金額取得
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="gokeiKamokuZandakaDataRow">合計科目残高データテーブル行</param>
    ''' <param name="kikbn">期区分</param>
    ''' <returns>金額</returns>
    ''' <remarks></remarks>
    Private Function GetKingakuFromGokei(ByVal tsukisu As Integer, _
                                         ByVal gokeiKamokuZandakaDataRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                         ByVal kikbn As Integer) As Decimal
        Dim kingaku As Decimal = 0
        Dim loopNum As Integer

        ' The month number becomes part of the column name, so it has to be one of the months that
        ' the balance table has columns for.
        loopNum = tsukisu                 '月数

        ' Earlier periods in period-end mode read month-13 columns. The occurrence setting reads
        ' HasseiGaku13 and the cumulative setting reads Zandaka13. The "KessanNashi" variant,
        ' which omits closing-adjustment entries, is used when Kb5kiGenkaiKessanShiwakeKbn is
        ' False.
        If 1 < kikbn AndAlso outputStyleDataRow.Kb5kiGenkaiZennnenOutput = KakuKimatsu Then             '当期以外かつ各期末出力
            If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then                                    '発生
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku13KessanNashi"))
                Else                                                                                    '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku13"))
                    End If
                End If
            ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then                                '累計
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka13KessanNashi"))
                Else                                                                                    '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka13"))
                    End If
                End If
            End If

        ElseIf kikbn = 1 OrElse outputStyleDataRow.Kb5kiGenkaiZennnenOutput = ZennnenDogetsu Then       '当期又は前年同月出力
            If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then                                    '発生
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & loopNum.ToString & "KessanNashi"))
                Else                                                                                    '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & loopNum.ToString()))
                    End If
                End If
            ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then                                '累計
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & loopNum.ToString & "KessanNashi"))
                Else                                                                                    '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & loopNum.ToString()))
                    End If
                End If
            End If
        End If

        Return kingaku

    End Function

    ''' <summary>
    ''' 帳票定義順用符号による符合判定
    ''' </summary>
    ''' <param name="chohyoOrderExData">帳票定義用ビュークラス</param>
    ''' <param name="kamokuNaibuID">科目内部ID、小科目内部ID</param>
    ''' <param name="kingaku">金額</param>
    ''' <returns>金額</returns>
    ''' <remarks></remarks>
    Private Function GetSeifuKingaku(ByVal chohyoOrderExData As Zai.Fw.Data.VZaiChohyoOrderExData, _
                                     ByVal kamokuNaibuID As Integer, _
                                     ByVal kingaku As Decimal) As Decimal
        Dim chohyoOrderExDataRow() As Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim kingakuRev As Decimal = kingaku
        ' The sign is taken from the first display row whose InyoKamokuNaibuID equals the given
        ' ID. SeifuKbn "M" turns 250,000 into -250,000. With no matching row, or any other code,
        ' the amount is returned unchanged.
        chohyoOrderExDataRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & kamokuNaibuID.ToString)
        If chohyoOrderExDataRow.Length <> 0 Then
            If chohyoOrderExDataRow(0).SeifuKbn.Equals("M") = True Then
                kingakuRev = kingaku * -1
            End If
        End If
        Return kingakuRev
    End Function

    ''' <summary>
    ''' 明細データの設定
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="count">ループカウント</param>
    ''' <param name="gokiHikakuGenkaiRiekiMeisaiData">明細データテーブル配列</param>
    ''' <param name="gokiHikakuGenkaiRiekiMeisaiDataRow">明細データテーブル行データ</param>
    ''' <returns>明細データテーブル配列</returns>
    ''' <remarks></remarks>
    Private Function SetMeisaiData(ByVal userContext As Framework.Data.UserContextData, _
                            ByVal tsukisu As Integer, _
                            ByVal count As Integer, _
                            ByVal gokiHikakuGenkaiRiekiMeisaiData() As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiMeisaiData, _
                            ByVal gokiHikakuGenkaiRiekiMeisaiDataRow As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiMeisaiData.C_ZaiGokiHikakuGenkaiRiekiMeisaiRow) _
                            As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiMeisaiData
        Dim maisaiCount As Integer = 1                              '明細の行を取るカウント
        Dim chohyoOrderExDataRow() As DataRow
        Dim chohyoOrderExDataRowMin() As Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim kamokuZandakaZandakaAndKoteihiDataToki() As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
        Dim kamokuZandakaZandakaAndKoteihiDataZenki() As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
        Dim kamokuZandakaZandakaAndKoteihiDataZenzenki() As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
        Dim kamokuZandakaZandakaAndKoteihiData3kimae() As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
        Dim kamokuZandakaZandakaAndKoteihiData4kimae() As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow

        Dim kamokuZandakaDataToki() As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim kamokuZandakaDataZenki() As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim kamokuZandakaDataZenzenki() As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim kamokuZandakaData3kimae() As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim kamokuZandakaData4kimae() As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow


        ' Placeholders for the lowest-code choice in a group of several rows, indexed by period
        ' kikbn 1 to 5. Index 0 is not used.
        Dim koumoku() As String = New String(5) {}
        Dim tmpID() As Integer = New Integer(5) {}
        Dim flg As Boolean

        ' Walks the display-order rows one GyoRenban group at a time. Inside the loop, the counter
        ' is moved past the rest of each handled group.
        For i As Integer = 0 To chohyoOrderExData.V_ZaiChohyoOrderEx.Count - 1

            '帳票定義順行連番が同じ行を取得
            chohyoOrderExDataRowNN = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", _
                                                                                  chohyoOrderExData.V_ZaiChohyoOrderEx(i).GyoRenban), _
                                                                                  "GyoRenban ASC")
            chohyoOrderExDataRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0}", _
                                                                                  chohyoOrderExData.V_ZaiChohyoOrderEx(i).GyoRenban))
            ' A group with exactly one used row gives its amounts directly: subject rows from
            ' subject-level balances, total rows from total-level balances.
            If chohyoOrderExDataRowNN.Length = 1 Then               '科目行
                If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '科目
                    ' Looks up each period's balance rows for this subject by its internal ID.
                    kamokuZandakaZandakaAndKoteihiDataToki = Me.kamokuZandakaAndKoteihiTokiData.C_ZaiKamokuZandakaAndKoteihi.Select(String.Format("KamokuNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
                    kamokuZandakaZandakaAndKoteihiDataZenki = Me.kamokuZandakaAndKoteihiZenkiData.C_ZaiKamokuZandakaAndKoteihi.Select(String.Format("KamokuNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
                    kamokuZandakaZandakaAndKoteihiDataZenzenki = Me.kamokuZandakaAndKoteihiZenzenkiData.C_ZaiKamokuZandakaAndKoteihi.Select(String.Format("KamokuNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
                    kamokuZandakaZandakaAndKoteihiData3kimae = Me.kamokuZandakaAndKoteihi3kimaeData.C_ZaiKamokuZandakaAndKoteihi.Select(String.Format("KamokuNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
                    kamokuZandakaZandakaAndKoteihiData4kimae = Me.kamokuZandakaAndKoteihi4kimaeData.C_ZaiKamokuZandakaAndKoteihi.Select(String.Format("KamokuNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))


                    ' Each enabled column reads element 0 of its period's rows, so the subject
                    ' must exist in that period's data whenever the column's dataUmu is 1. Column
                    ' 1 uses the four-before data with kikbn 5, and column 5 the current data with
                    ' kikbn 1.
                    If dataUmu(1) = 1 Then
                        kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaZandakaAndKoteihiData4kimae(0), tsukisu, 5)
                    End If
                    If dataUmu(2) = 1 Then
                        kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaZandakaAndKoteihiData3kimae(0), tsukisu, 4)
                    End If
                    If dataUmu(3) = 1 Then
                        kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaZandakaAndKoteihiDataZenzenki(0), tsukisu, 3)
                    End If
                    If dataUmu(4) = 1 Then
                        kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaZandakaAndKoteihiDataZenki(0), tsukisu, 2)
                    End If
                    If dataUmu(5) = 1 Then
                        kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaZandakaAndKoteihiDataToki(0), tsukisu, 1)
                    End If
                    ' KamokuTotalSeifuKbn "M" reverses all five columns of this row, including
                    ' columns whose dataUmu is 0, which keep whatever the arrays already held.
                    If chohyoOrderExDataRowNN(0).KamokuTotalSeifuKbn = "M" Then
                        kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) * -1
                        kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) * -1
                        kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) * -1
                        kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) * -1
                        kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) * -1
                    End If
                ElseIf chohyoOrderExDataRowNN(0).GyoKbn = "2" Then   '合計科目
                    kamokuZandakaDataToki = Me.gokeiKamokuZandakaTokiData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
                    kamokuZandakaDataZenki = Me.gokeiKamokuZandakaZenkiData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
                    kamokuZandakaDataZenzenki = Me.gokeiKamokuZandakaZenzenkiData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
                    kamokuZandakaData3kimae = Me.gokeiKamokuZandaka3kimaeData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))
                    kamokuZandakaData4kimae = Me.gokeiKamokuZandaka4kimaeData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", _
                    chohyoOrderExDataRowNN(0).InyoKamokuNaibuID))


                    If dataUmu(1) = 1 Then
                        kingaku1(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(kamokuZandakaData4kimae(0), tsukisu, 5)
                    End If
                    If dataUmu(2) = 1 Then
                        kingaku2(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(kamokuZandakaData3kimae(0), tsukisu, 4)
                    End If
                    If dataUmu(3) = 1 Then
                        kingaku3(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(kamokuZandakaDataZenzenki(0), tsukisu, 3)
                    End If
                    If dataUmu(4) = 1 Then
                        kingaku4(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(kamokuZandakaDataZenki(0), tsukisu, 2)
                    End If
                    If dataUmu(5) = 1 Then
                        kingaku5(chohyoOrderExDataRowNN(0).GyoRenban) = SetGokeiKingakuData(kamokuZandakaDataToki(0), tsukisu, 1)
                    End If
                End If
                ' Marks the row for recording below. The counter then jumps over the group's other
                ' rows: a 3-row group starting at index 7 moves i to 9, and Next moves it to 10.
                ' This relies on the rows of one GyoRenban being adjacent in the view.
                flg = True
                chohyoOrderExRowRowC = chohyoOrderExDataRowNN(0)
                '科目行以外の行をスキップ
                i = i + (chohyoOrderExDataRow.Length - 1)
            ElseIf 1 < chohyoOrderExDataRowNN.Length Then   '小科目行
                ' Several used rows share this report row. Their balances are merged per period,
                ' and the lowest code found decides which display row supplies the name.
                Dim sChkCode20 As String = String.Empty
                Dim tmpNaibuID As Integer = 0

                For n As Integer = 1 To 5
                    ' Each period starts with placeholder code "9999" and ID -1. A period whose
                    ' lookup returns no rows keeps these values into the comparison below.
                    koumoku(n) = "9999"
                    tmpID(n) = -1
                Next
                ' Only groups whose first used row is a subject are merged here. A group of total
                ' rows with several used rows gets no amounts in this branch.
                If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '科目
                    'あたらしい科目残高テーブル作成
                    Dim whereString As New Text.StringBuilder
                    ' Builds an OR filter over all used subjects of the group, for example
                    ' "(KamokuNaibuID = 101 OR KamokuNaibuID = 102) ".
                    whereString.Append("(")
                    For j As Integer = 0 To chohyoOrderExDataRowNN.Length - 1
                        whereString.Append("KamokuNaibuID = ")
                        whereString.Append(chohyoOrderExDataRowNN(j).InyoKamokuNaibuID.ToString)
                        If j = chohyoOrderExDataRowNN.Length - 1 Then
                            whereString.Append(") ")
                        Else
                            whereString.Append(" OR ")

                        End If
                    Next j
                    ' Rows come back sorted by KamokuCodeChar. ShoriKamokuZandakaData depends on
                    ' this order: the first non-zero row gives the merged row its code and ID.
                    kamokuZandakaZandakaAndKoteihiDataToki = Me.kamokuZandakaAndKoteihiTokiData.C_ZaiKamokuZandakaAndKoteihi.Select(whereString.ToString(), _
                                                                                                          "KamokuCodeChar ASC")
                    kamokuZandakaZandakaAndKoteihiDataZenki = Me.kamokuZandakaAndKoteihiZenkiData.C_ZaiKamokuZandakaAndKoteihi.Select(whereString.ToString(), _
                                                                                                          "KamokuCodeChar ASC")
                    kamokuZandakaZandakaAndKoteihiDataZenzenki = Me.kamokuZandakaAndKoteihiZenzenkiData.C_ZaiKamokuZandakaAndKoteihi.Select(whereString.ToString(), _
                                                                                                          "KamokuCodeChar ASC")
                    kamokuZandakaZandakaAndKoteihiData3kimae = Me.kamokuZandakaAndKoteihi3kimaeData.C_ZaiKamokuZandakaAndKoteihi.Select(whereString.ToString(), _
                                                                                                          "KamokuCodeChar ASC")
                    kamokuZandakaZandakaAndKoteihiData4kimae = Me.kamokuZandakaAndKoteihi4kimaeData.C_ZaiKamokuZandakaAndKoteihi.Select(whereString.ToString(), _
                                                                                                          "KamokuCodeChar ASC")
                    'あたらしい科目残高テーブルから最小コードを取得(別の科目称である（コードは同じ）場合がある
                    kamokuZandakaZandakaAndKoteihiDataToki = MakeKamokuZandakaData(tsukisu, _
                                                                                         chohyoOrderExDataRowNN(0).GyoRenban, _
                                                                                         kamokuZandakaZandakaAndKoteihiDataToki, _
                                                                                         1)
                    ' Besides returning the period's resulting rows, MakeKamokuZandakaData writes
                    ' this period's column amount through ShoriKamokuZandakaData. Row 0 of the
                    ' result provides the period's code and ID for the choice below.
                    If kamokuZandakaZandakaAndKoteihiDataToki.Length <> 0 Then
                        koumoku(1) = kamokuZandakaZandakaAndKoteihiDataToki(0).KamokuCodeChar
                        tmpID(1) = kamokuZandakaZandakaAndKoteihiDataToki(0).KamokuNaibuID
                    End If
                    kamokuZandakaZandakaAndKoteihiDataZenki = MakeKamokuZandakaData(tsukisu, _
                                                                                          chohyoOrderExDataRowNN(0).GyoRenban, _
                                                                                          kamokuZandakaZandakaAndKoteihiDataZenki, _
                                                                                          2)
                    If kamokuZandakaZandakaAndKoteihiDataZenki.Length <> 0 Then
                        koumoku(2) = kamokuZandakaZandakaAndKoteihiDataZenki(0).KamokuCodeChar
                        tmpID(2) = kamokuZandakaZandakaAndKoteihiDataZenki(0).KamokuNaibuID
                    End If
                    kamokuZandakaZandakaAndKoteihiDataZenzenki = MakeKamokuZandakaData(tsukisu, _
                                                                                             chohyoOrderExDataRowNN(0).GyoRenban, _
                                                                                             kamokuZandakaZandakaAndKoteihiDataZenzenki, _
                                                                                             3)
                    If kamokuZandakaZandakaAndKoteihiDataZenzenki.Length <> 0 Then
                        koumoku(3) = kamokuZandakaZandakaAndKoteihiDataZenzenki(0).KamokuCodeChar
                        tmpID(3) = kamokuZandakaZandakaAndKoteihiDataZenzenki(0).KamokuNaibuID
                    End If
                    kamokuZandakaZandakaAndKoteihiData3kimae = MakeKamokuZandakaData(tsukisu, _
                                                                                           chohyoOrderExDataRowNN(0).GyoRenban, _
                                                                                           kamokuZandakaZandakaAndKoteihiData3kimae, _
                                                                                           4)
                    If kamokuZandakaZandakaAndKoteihiData3kimae.Length <> 0 Then
                        koumoku(4) = kamokuZandakaZandakaAndKoteihiData3kimae(0).KamokuCodeChar
                        tmpID(4) = kamokuZandakaZandakaAndKoteihiData3kimae(0).KamokuNaibuID
                    End If
                    kamokuZandakaZandakaAndKoteihiData4kimae = MakeKamokuZandakaData(tsukisu, _
                                                                                           chohyoOrderExDataRowNN(0).GyoRenban, _
                                                                                           kamokuZandakaZandakaAndKoteihiData4kimae, _
                                                                                           5)
                    If kamokuZandakaZandakaAndKoteihiData4kimae.Length <> 0 Then
                        koumoku(5) = kamokuZandakaZandakaAndKoteihiData4kimae(0).KamokuCodeChar
                        tmpID(5) = kamokuZandakaZandakaAndKoteihiData4kimae(0).KamokuNaibuID
                    End If
                    ' Recorded even when some periods found no rows. Only the display row chosen
                    ' below is needed for the row's attributes.
                    flg = True

                    ' Keeps the smallest code across the five periods using String.Compare. For
                    ' example, codes "5110", "9999", "5100", "5110", "5120" select "5100" together
                    ' with its ID.
                    For k As Integer = 1 To 5
                        If sChkCode20.Equals(String.Empty) OrElse String.Compare(koumoku(k), sChkCode20) < 0 Then
                            sChkCode20 = koumoku(k)
                            tmpNaibuID = tmpID(k)
                        End If
                    Next
                    ' Finds the display row of this group for the chosen subject and puts it at
                    ' element 0 of NN, so the recorded kind and name come from that subject. With
                    ' no match, indexing row 0 throws.
                    chohyoOrderExDataRowMin = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", _
                    chohyoOrderExDataRowNN(0).GyoRenban, tmpNaibuID))

                    chohyoOrderExDataRowNN(0) = chohyoOrderExDataRowMin(0)
                    chohyoOrderExRowRowC = chohyoOrderExDataRowNN(0)

                End If

                '科目行以外の行をスキップ
                i = i + (chohyoOrderExDataRow.Length - 1)
            Else
                flg = False
            End If
            If flg = True Then
                bHyoKbn(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).HyoKbn            '表区分
                bGyoRenban(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).GyoRenban                '行連番
                bGyoKbn(chohyoOrderExDataRowNN(0).GyoRenban) = chohyoOrderExDataRowNN(0).GyoKbn            '行区分
                If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '科目
                    bKamokuName(chohyoOrderExDataRowNN(0).GyoRenban) = Replace(Replace(chohyoOrderExDataRowNN(0).KamokuHyojiName, " ", ""), "　", "")
                ElseIf chohyoOrderExDataRowNN(0).GyoKbn = "2" Then   '合計科目
                    bKamokuName(chohyoOrderExDataRowNN(0).GyoRenban) = Replace(Replace(chohyoOrderExDataRowNN(0).GokeiHyojiName, " ", ""), "　", "")
                End If
                ' Lets SetMeisaiKoumokuData output this row even when it is not one of the
                ' computed rows.
                dataHantei(chohyoOrderExDataRowNN(0).GyoRenban) = 1
            End If
        Next i
        ' Once all groups are done, the month's output rows are built from the shared arrays into
        ' this month's dataset, which is also returned.
        gokiHikakuGenkaiRiekiMeisaiData(count) = SetMeisaiKoumokuData(userContext, gokiHikakuGenkaiRiekiMeisaiData(count))
        Return gokiHikakuGenkaiRiekiMeisaiData(count)

    End Function

    ''' <summary>
    ''' 行ごとの金額データを設定する	科目レベル
    ''' </summary>
    ''' <param name="kamokuZandakaAndKoteihiDataRow">科目残高データテーブル行データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kikbn">期区分</param>
    ''' <returns>設定した金額</returns>
    ''' <remarks></remarks>
    Private Function SetKamokuKingakuData(ByVal kamokuZandakaAndKoteihiDataRow As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow, _
                                          ByVal tsukisu As Integer, _
                                          ByVal kikbn As Integer) As Decimal
        ' The column family depends on the report row held in chohyoOrderExDataRowNN, not on the
        ' row passed in, so callers must have set that field to the right group first.
        Dim loopNum As Integer
        Dim kingaku As Decimal = 0

        loopNum = tsukisu                 '月数

        ' Report rows 2 to 10 read variable-cost columns, rows 13 to 29 and 33 read fixed-cost
        ' columns, and all other rows read occurrence or balance columns. Inside each family, the
        ' current period reads the chosen month, earlier periods read month 13 in period-end mode,
        ' and any other mode reads the chosen month.
        Select Case chohyoOrderExDataRowNN(0).GyoRenban
            ' Example: row 5, current period, occurrence setting, closing entries included,
            ' tsukisu 6 reads "Hendohi6". With the cumulative setting and no closing entries it
            ' reads "HendohiRuikei6KessanNashi".
            Case 2 To 10
                If kikbn = 1 Then                                                       '当期
                    If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then            '発生
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & loopNum.ToString & "KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & loopNum.ToString))
                            End If
                        End If
                    ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then        '累計
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & loopNum.ToString & "KessanNashi"))
                        Else                                                                                    '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & loopNum.ToString()))
                            End If
                        End If
                    End If
                ElseIf outputStyleDataRow.Kb5kiGenkaiZennnenOutput = KakuKimatsu Then   '各期末
                    If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then    '発生
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi13KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi13"))
                            End If
                        End If
                    ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then    '累計
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei13KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei13"))
                            End If
                        End If
                    End If
                Else                                                                    '前年同月
                    If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then            '発生
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & loopNum.ToString & "KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Hendohi" & loopNum.ToString))
                            End If
                        End If
                    ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then        '累計
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & loopNum.ToString & "KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HendohiRuikei" & loopNum.ToString))
                            End If
                        End If
                    End If
                End If
            ' Example: row 20 for the previous period in period-end mode with the occurrence
            ' setting reads "Koteihi13" or "Koteihi13KessanNashi", whatever the chosen month.
            Case 13 To 29, 33
                If kikbn = 1 Then                                                       '当期
                    If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then            '発生
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & loopNum.ToString & "KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & loopNum.ToString))
                            End If
                        End If
                    ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then        '累計
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & loopNum.ToString & "KessanNashi"))
                        Else                                                                                    '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & loopNum.ToString()))
                            End If
                        End If
                    End If
                ElseIf outputStyleDataRow.Kb5kiGenkaiZennnenOutput = KakuKimatsu Then       '各期末
                    If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then                '発生
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then      '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi13KessanNashi"))
                        Else                                                                    '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi13"))
                            End If
                        End If
                    ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then                '累計
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then          '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei13KessanNashi"))
                        Else                                                                    '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei13"))
                            End If
                        End If
                    End If
                Else                                                                    '前年同月
                    If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then            '発生
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & loopNum.ToString & "KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Koteihi" & loopNum.ToString))
                            End If
                        End If
                    ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then        '累計
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & loopNum.ToString & "KessanNashi"))
                        Else                                                                                    '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("KoteihiRuikei" & loopNum.ToString()))
                            End If
                        End If
                    End If
                End If

            ' All other rows use the same column names as GetKingakuFromGokei. For example, row 36
            ' in the current period with the cumulative setting and tsukisu 3 reads "Zandaka3".
            Case Else
                If kikbn = 1 Then                                                       '当期
                    If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then            '発生
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & loopNum.ToString & "KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & loopNum.ToString))
                            End If
                        End If
                    ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then        '累計
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & loopNum.ToString & "KessanNashi"))
                        Else                                                                                    '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & loopNum.ToString()))
                            End If
                        End If
                    End If
                ElseIf outputStyleDataRow.Kb5kiGenkaiZennnenOutput = KakuKimatsu Then       '各期末
                    If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then                '発生
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then      '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku13KessanNashi"))
                        Else                                                                '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku13"))
                            End If
                        End If
                    ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then        '累計
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka13KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka13"))
                            End If
                        End If
                    End If
                Else                                                                    '前年同月
                    If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then            '発生
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & loopNum.ToString & "KessanNashi"))
                        Else                                                            '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("HasseiGaku" & loopNum.ToString))
                            End If
                        End If
                    ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then        '累計
                        If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                            kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & loopNum.ToString & "KessanNashi"))
                        Else                                                                                    '決算整理仕訳あり
                            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                                kingaku = NullReplace.NDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & loopNum.ToString()))
                            End If
                        End If
                    End If
                End If
        End Select
        Return kingaku

    End Function

    ''' <summary>
    ''' 行ごとの金額データを設定する	合計科目レベル
    ''' </summary>
    ''' <param name="gokeiKamokuZandakaDataRow">合計科目残高データテーブル行データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kikbn">期区分</param>
    ''' <returns>設定した金額</returns>
    ''' <remarks></remarks>
    Private Function SetGokeiKingakuData(ByVal gokeiKamokuZandakaDataRow As Zai.Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                         ByVal tsukisu As Integer, _
                                         ByVal kikbn As Integer) As Decimal
        Dim kingaku As Decimal = 0
        Dim loopNum As Integer

        loopNum = tsukisu                 '月数

        ' Total rows have no variable/fixed split, so only occurrence or balance columns are read.
        ' For example, the previous period in same-month mode with tsukisu 4 and the occurrence
        ' setting reads "HasseiGaku4".
        If kikbn = 1 Then                                                       '当期
            If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then            '発生
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & loopNum.ToString & "KessanNashi"))
                Else                                                            '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & loopNum.ToString()))
                    End If
                End If
            ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then        '累計
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & loopNum.ToString & "KessanNashi"))
                Else                                                                                    '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & loopNum.ToString()))
                    End If
                End If
            End If
        ElseIf outputStyleDataRow.Kb5kiGenkaiZennnenOutput = KakuKimatsu Then   '各期末
            If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then    '発生
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then      '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku13KessanNashi"))
                Else                                                                '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku13"))
                    End If
                End If
            ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then    '累計
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then      '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka13KessanNashi"))
                Else                                                                '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka13"))
                    End If
                End If
            End If
        Else                                                                    '前年同月
            If outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Hassei Then            '発生
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & loopNum.ToString & "KessanNashi"))
                Else                                                            '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("HasseiGaku" & loopNum.ToString()))
                    End If
                End If
            ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn = Ruikei Then        '累計
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then                          '決算整理仕訳なし
                    kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & loopNum.ToString & "KessanNashi"))
                Else                                                                                    '決算整理仕訳あり
                    If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                        kingaku = NullReplace.NDec(gokeiKamokuZandakaDataRow.Item("Zandaka" & loopNum.ToString()))
                    End If
                End If
            End If
        End If

        Return kingaku
    End Function

    ''' <summary>
    ''' Copies one period's balance rows of a multi-subject group into a new table and lets
    ''' ShoriKamokuZandakaData reduce them to at most one row. As a side effect, it writes that
    ''' period's column amount for gyoRenban. The caller receives the remaining rows.
    ''' </summary>
    Private Function MakeKamokuZandakaData(ByVal tsukisu As Integer, _
                                           ByVal gyoRenban As Integer, _
                                           ByVal kamokuZandakaAndKoteihiDataRow() As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow, _
                                           ByVal kikbn As Integer) As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow()
        Dim kamokuZandakaAndKoteihiTempData As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData

        ' Empty input yields an empty table. The caller then keeps the "9999" placeholders for
        ' this period, and no amount is written for it here.
        If kamokuZandakaAndKoteihiDataRow.Length = 0 Then

            kamokuZandakaAndKoteihiTempData = New Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData

        Else
            kamokuZandakaAndKoteihiTempData = New Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData
            Dim kamokuZandakaAndKoteihiDataRowTemp As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow

            ' Each source row is copied into a new row of a fresh table through
            ' CopyKamokuZandakaData, so the loaded period datasets are never changed by the merge.
            For i As Integer = 0 To kamokuZandakaAndKoteihiDataRow.Length - 1

                kamokuZandakaAndKoteihiDataRowTemp = kamokuZandakaAndKoteihiTempData.C_ZaiKamokuZandakaAndKoteihi.NewC_ZaiKamokuZandakaAndKoteihiRow()
                kamokuZandakaAndKoteihiDataRowTemp = CopyKamokuZandakaData(kamokuZandakaAndKoteihiDataRowTemp, _
                                                   kamokuZandakaAndKoteihiDataRow(i))
                kamokuZandakaAndKoteihiTempData.C_ZaiKamokuZandakaAndKoteihi.AddC_ZaiKamokuZandakaAndKoteihiRow(kamokuZandakaAndKoteihiDataRowTemp)

            Next

        End If


        Dim kamokuZandakaAndKoteihiDataRow2() As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
        kamokuZandakaAndKoteihiDataRow2 = kamokuZandakaAndKoteihiTempData.C_ZaiKamokuZandakaAndKoteihi.Select()

        ' The merge runs only when there is at least one row. The returned table replaces the
        ' copy, and its rows are what the caller reads.
        If kamokuZandakaAndKoteihiDataRow2.Length <> 0 Then
            kamokuZandakaAndKoteihiTempData = ShoriKamokuZandakaData(kamokuZandakaAndKoteihiTempData, _
                                                                     tsukisu, _
                                                                     gyoRenban, _
                                                                     kikbn)
            kamokuZandakaAndKoteihiDataRow2 = kamokuZandakaAndKoteihiTempData.C_ZaiKamokuZandakaAndKoteihi.Select()
        End If
        Return kamokuZandakaAndKoteihiDataRow2
    End Function

    ''' <summary>
    ''' 内容コピー
    ''' </summary>
    ''' <param name="kamokuZandakaAndKoteihiDataRowC">コピー先</param>
    ''' <param name="kamokuZandakaAndKoteihiDataRow">コピー元</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CopyKamokuZandakaData(ByVal kamokuZandakaAndKoteihiDataRowC As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow, _
                                           ByVal kamokuZandakaAndKoteihiDataRow As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow) As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow

        ' ItemArray copies values by column position. Both rows belong to the same typed table
        ' type, so the columns line up. The target row is returned without being added to any
        ' table.
        kamokuZandakaAndKoteihiDataRowC.ItemArray = kamokuZandakaAndKoteihiDataRow.ItemArray
        Return kamokuZandakaAndKoteihiDataRowC

    End Function

    ''' <summary>
    ''' Splits a period's rows into zero-balance rows (per ChkKingaku) and non-zero rows, then acts
    ''' on the number of non-zero rows: with none it keeps one zero row, with one it writes that
    ''' row's amount, and with several it sums them into one signed row before writing the amount.
    ''' The returned table holds what the caller uses for the lowest-code choice.
    ''' </summary>
    Private Function ShoriKamokuZandakaData(ByVal kamokuZandakaAndKoteihiData As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData, _
                                          ByVal tsukisu As Integer, _
                                           ByVal gyoRenban As Integer, _
                                           ByVal kikbn As Integer) As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData
        Dim sChkCode20 As String = String.Empty
        Dim chkFlg As Boolean
        Dim tourokuCnt As Integer
        Dim kamokuZandakaDataW As New Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData
        Dim kamokuZandakaDataC As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
        Dim kamokuZandakaDataN As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
        Dim kamokuZandakaDataRow() As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
        Dim chohyoOrderExDataRow2() As Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' Rows keep the KamokuCodeChar order set by SetMeisaiData's select.
        kamokuZandakaDataRow = kamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.Select()

        For i As Integer = 0 To kamokuZandakaDataRow.Length - 1

            ' True means the row's balance for the compared month is zero.
            chkFlg = ChkKingaku(kamokuZandakaDataRow(i), _
                                tsukisu)

            If chkFlg = True Then
                ' For zero-balance rows, only the smallest code is remembered, using
                ' String.Compare. For example, codes "5120" then "5110" leave "5110" in
                ' sChkCode20.
                If sChkCode20.Equals(String.Empty) OrElse String.Compare(kamokuZandakaDataRow(i).KamokuCodeChar, sChkCode20) < 0 Then
                    kamokuZandakaDataC = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi.NewC_ZaiKamokuZandakaAndKoteihiRow()
                    sChkCode20 = kamokuZandakaDataRow(i).KamokuCodeChar

                    kamokuZandakaDataC = CopyKamokuZandakaData(kamokuZandakaDataC, _
                                                       kamokuZandakaDataRow(i))
                End If
            Else
                ' Non-zero rows go into the result table in their sorted order, and tourokuCnt
                ' counts them.
                kamokuZandakaDataN = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi.NewC_ZaiKamokuZandakaAndKoteihiRow()
                kamokuZandakaDataN = CopyKamokuZandakaData(kamokuZandakaDataN, _
                                                            kamokuZandakaDataRow(i))

                kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi.AddC_ZaiKamokuZandakaAndKoteihiRow(kamokuZandakaDataN)
                tourokuCnt = tourokuCnt + 1
            End If

        Next i

        '該当データがなかった場合は最小コードの行を返す
        If tourokuCnt = 0 Then
            ' Reached only with at least one input row, all with a zero balance, so sChkCode20
            ' holds their lowest code. The period's column gets 0, so an amount of an earlier
            ' month does not stay. The returned row only offers its code and ID to the caller's
            ' choice of display row, and nothing is returned when this lookup finds no row.
            If kikbn = 1 Then
                kingaku5(gyoRenban) = 0
            ElseIf kikbn = 2 Then
                kingaku4(gyoRenban) = 0
            ElseIf kikbn = 3 Then
                kingaku3(gyoRenban) = 0
            ElseIf kikbn = 4 Then
                kingaku2(gyoRenban) = 0
            ElseIf kikbn = 5 Then
                kingaku1(gyoRenban) = 0
            End If
            ' ImportRow adds a copy of the first match to W, which holds no rows at this point, so
            ' the caller receives the lowest-code zero row alone.
            kamokuZandakaDataRow = kamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihi.Select(String.Format("KamokuCode = {0}", sChkCode20))
            If kamokuZandakaDataRow.Length > 0 Then
                kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi.ImportRow(kamokuZandakaDataRow(0))
            End If
        Else
            '該当データが１件の場合
            If tourokuCnt = 1 Then
                ' With one non-zero subject, its display row of this group is looked up, and its
                ' amount goes into the period's column when dataUmu enables it. A missing display
                ' row makes indexing row 0 throw.
                chohyoOrderExDataRow2 = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", _
                                                                     gyoRenban.ToString, kamokuZandakaDataN.KamokuNaibuID.ToString), _
                                                                     "KamokuCodeChar ASC")

                If kikbn = 1 Then   '当期
                    If dataUmu(5) = 1 Then
                        kingaku5(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataN, _
                                                        tsukisu, _
                                                        kikbn)
                    End If
                ElseIf kikbn = 2 Then   '前期
                    If dataUmu(4) = 1 Then
                        kingaku4(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataN, _
                                                        tsukisu, _
                                                        kikbn)
                    End If
                ElseIf kikbn = 3 Then   '前々期
                    If dataUmu(3) = 1 Then
                        kingaku3(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataN, _
                                                        tsukisu, _
                                                        kikbn)
                    End If
                ElseIf kikbn = 4 Then   '3期前
                    If dataUmu(2) = 1 Then
                        kingaku2(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataN, _
                                                        tsukisu, _
                                                        kikbn)
                    End If
                ElseIf kikbn = 5 Then   '4期前
                    If dataUmu(1) = 1 Then
                        kingaku1(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataN, _
                                                        tsukisu, _
                                                        kikbn)
                    End If
                End If

                ' For subjects listed as range adjustments, the amount is reversed only when
                ' KamokuTotalSeifuKbn is "P". For other subjects it is reversed only when that
                ' code is "M". For example, a listed subject with "P" and 80,000 becomes -80,000,
                ' while a listed subject with "M" keeps 80,000.
                Dim sign As Boolean = False
                If Not kanjoRangeSonnekiChosei Is Nothing Then
                    For idx As Integer = 0 To kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku.Count - 1

                        '勘定科目内部IDが範囲損益調整勘定のものであれば、正負逆にする
                        If chohyoOrderExDataRow2(0).InyoKamokuNaibuID = kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku(idx).KamokuNaibuID Then
                            sign = True
                            If chohyoOrderExDataRow2(0).KamokuTotalSeifuKbn.Equals("P") = True Then
                                If kikbn = 1 Then   '当期
                                    kingaku5(chohyoOrderExDataRow2(0).GyoRenban) = kingaku5(chohyoOrderExDataRow2(0).GyoRenban) * -1
                                ElseIf kikbn = 2 Then   '前期
                                    kingaku4(chohyoOrderExDataRow2(0).GyoRenban) = kingaku4(chohyoOrderExDataRow2(0).GyoRenban) * -1
                                ElseIf kikbn = 3 Then   '前々期
                                    kingaku3(chohyoOrderExDataRow2(0).GyoRenban) = kingaku3(chohyoOrderExDataRow2(0).GyoRenban) * -1
                                ElseIf kikbn = 4 Then   '3期前
                                    kingaku2(chohyoOrderExDataRow2(0).GyoRenban) = kingaku2(chohyoOrderExDataRow2(0).GyoRenban) * -1
                                ElseIf kikbn = 5 Then   '4期前
                                    kingaku1(chohyoOrderExDataRow2(0).GyoRenban) = kingaku1(chohyoOrderExDataRow2(0).GyoRenban) * -1
                                End If
                            End If
                            Exit For
                        End If
                    Next
                End If


                '科目総括符号で[-]なら全て符号を逆に
                If sign = False Then
                    If chohyoOrderExDataRow2(0).KamokuTotalSeifuKbn.Equals("M") = True Then
                        If kikbn = 1 Then   '当期
                            kingaku5(chohyoOrderExDataRow2(0).GyoRenban) = kingaku5(chohyoOrderExDataRow2(0).GyoRenban) * -1
                        ElseIf kikbn = 2 Then   '前期
                            kingaku4(chohyoOrderExDataRow2(0).GyoRenban) = kingaku4(chohyoOrderExDataRow2(0).GyoRenban) * -1
                        ElseIf kikbn = 3 Then   '前々期
                            kingaku3(chohyoOrderExDataRow2(0).GyoRenban) = kingaku3(chohyoOrderExDataRow2(0).GyoRenban) * -1
                        ElseIf kikbn = 4 Then   '3期前
                            kingaku2(chohyoOrderExDataRow2(0).GyoRenban) = kingaku2(chohyoOrderExDataRow2(0).GyoRenban) * -1
                        ElseIf kikbn = 5 Then   '4期前
                            kingaku1(chohyoOrderExDataRow2(0).GyoRenban) = kingaku1(chohyoOrderExDataRow2(0).GyoRenban) * -1
                        End If
                    End If
                End If
            ElseIf 1 < tourokuCnt Then
                ' With several non-zero subjects, their balances are summed into one new row, CC.
                ' The result table is replaced by a table holding only that row.
                If 1 < kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi.Count Then

                    Dim kamokuZandakaDataWC As New Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData
                    Dim kamokuZandakaDataCC As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow
                    Dim sign2 As Integer
                    kamokuZandakaDataCC = kamokuZandakaDataWC.C_ZaiKamokuZandakaAndKoteihi.NewC_ZaiKamokuZandakaAndKoteihiRow()

                    For i As Integer = 0 To kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi.Count - 1

                        ' Each non-zero subject's own display row decides its sign before it is
                        ' added to the sum.
                        chohyoOrderExDataRow2 = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", _
                                                                     gyoRenban.ToString, kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).KamokuNaibuID.ToString), _
                                                                     "KamokuCodeChar ASC")

                        '範囲損益調整勘定符号
                        sign2 = 1
                        ' Uses the same sign rule as the single-subject case, but applied to each
                        ' subject before summing. For example, 100 from an unlisted subject marked
                        ' "P" and 40 from an unlisted subject marked "M" sum to 60 in the signed
                        ' columns.
                        Dim sign3 As Boolean = False
                        If Not kanjoRangeSonnekiChosei Is Nothing Then
                            For idx As Integer = 0 To kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku.Count - 1

                                '勘定科目内部IDが範囲損益調整勘定のものであれば、符号を逆にする
                                If chohyoOrderExDataRow2(0).InyoKamokuNaibuID = kanjoRangeSonnekiChosei.M_ZaiKanjoKamoku(idx).KamokuNaibuID Then
                                    sign3 = True
                                    If chohyoOrderExDataRow2(0).KamokuTotalSeifuKbn.Equals("P") = True Then
                                        sign2 = -1
                                    End If
                                    Exit For
                                End If
                            Next
                        End If

                        '科目総括符号
                        If sign3 = False Then
                            If chohyoOrderExDataRow2(0).KamokuTotalSeifuKbn.Equals("M") = True Then
                                sign2 = -1
                            End If
                        End If

                        ' The opening balance is signed the same way as the monthly amounts.
                        kamokuZandakaDataCC.KishuZandaka = kamokuZandakaDataCC.KishuZandaka + kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).KishuZandaka * sign2

                        ' Months 1 to 13 are summed for every amount family, both with and without
                        ' closing entries. Debit and credit occurrence columns are added without a
                        ' sign. Occurrence, balance, fixed and variable columns and their
                        ' cumulative versions are multiplied by sign2.
                        For tsukisuCnt As Integer = 1 To 13
                            kamokuZandakaDataCC.Item("KarikataHasseiGaku" & tsukisuCnt.ToString & "KessanNashi") = NullReplace.NDec(kamokuZandakaDataCC.Item("KarikataHasseiGaku" & tsukisuCnt.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("KarikataHasseiGaku" & tsukisuCnt.ToString & "KessanNashi"))
                            kamokuZandakaDataCC.Item("KashikataHasseiGaku" & tsukisuCnt.ToString & "KessanNashi") = NullReplace.NDec(kamokuZandakaDataCC.Item("KashikataHasseiGaku" & tsukisuCnt.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("KashikataHasseiGaku" & tsukisuCnt.ToString & "KessanNashi"))
                            kamokuZandakaDataCC.Item("HasseiGaku" & tsukisuCnt.ToString & "KessanNashi") = NullReplace.NDec(kamokuZandakaDataCC.Item("HasseiGaku" & tsukisuCnt.ToString & "KessanNashi")) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("HasseiGaku" & tsukisuCnt.ToString & "KessanNashi")) * sign2)

                            kamokuZandakaDataCC.Item("Zandaka" & tsukisuCnt.ToString & "KessanNashi") = NullReplace.NDec(kamokuZandakaDataCC.Item("Zandaka" & tsukisuCnt.ToString & "KessanNashi")) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("Zandaka" & tsukisuCnt.ToString & "KessanNashi")) * sign2)
                            kamokuZandakaDataCC.Item("Koteihi" & tsukisuCnt.ToString & "KessanNashi") = NullReplace.NDec(kamokuZandakaDataCC.Item("Koteihi" & tsukisuCnt.ToString & "KessanNashi")) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("Koteihi" & tsukisuCnt.ToString & "KessanNashi")) * sign2)
                            kamokuZandakaDataCC.Item("Hendohi" & tsukisuCnt.ToString & "KessanNashi") = NullReplace.NDec(kamokuZandakaDataCC.Item("Hendohi" & tsukisuCnt.ToString & "KessanNashi")) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("Hendohi" & tsukisuCnt.ToString & "KessanNashi")) * sign2)
                            kamokuZandakaDataCC.Item("KoteihiRuikei" & tsukisuCnt.ToString & "KessanNashi") = NullReplace.NDec(kamokuZandakaDataCC.Item("KoteihiRuikei" & tsukisuCnt.ToString & "KessanNashi")) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("KoteihiRuikei" & tsukisuCnt.ToString & "KessanNashi")) * sign2)
                            kamokuZandakaDataCC.Item("HendohiRuikei" & tsukisuCnt.ToString & "KessanNashi") = NullReplace.NDec(kamokuZandakaDataCC.Item("HendohiRuikei" & tsukisuCnt.ToString & "KessanNashi")) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("HendohiRuikei" & tsukisuCnt.ToString & "KessanNashi")) * sign2)

                            kamokuZandakaDataCC.Item("KarikataHasseiGaku" & tsukisuCnt.ToString) = NullReplace.NDec(kamokuZandakaDataCC.Item("KarikataHasseiGaku" & tsukisuCnt.ToString)) + NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("KarikataHasseiGaku" & tsukisuCnt.ToString))
                            kamokuZandakaDataCC.Item("KashikataHasseiGaku" & tsukisuCnt.ToString) = NullReplace.NDec(kamokuZandakaDataCC.Item("KashikataHasseiGaku" & tsukisuCnt.ToString)) + NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("KashikataHasseiGaku" & tsukisuCnt.ToString))
                            kamokuZandakaDataCC.Item("HasseiGaku" & tsukisuCnt.ToString) = NullReplace.NDec(kamokuZandakaDataCC.Item("HasseiGaku" & tsukisuCnt.ToString)) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("HasseiGaku" & tsukisuCnt.ToString)) * sign2)

                            kamokuZandakaDataCC.Item("Zandaka" & tsukisuCnt.ToString) = NullReplace.NDec(kamokuZandakaDataCC.Item("Zandaka" & tsukisuCnt.ToString)) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("Zandaka" & tsukisuCnt.ToString)) * sign2)
                            kamokuZandakaDataCC.Item("Koteihi" & tsukisuCnt.ToString) = NullReplace.NDec(kamokuZandakaDataCC.Item("Koteihi" & tsukisuCnt.ToString)) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("Koteihi" & tsukisuCnt.ToString)) * sign2)
                            kamokuZandakaDataCC.Item("Hendohi" & tsukisuCnt.ToString) = NullReplace.NDec(kamokuZandakaDataCC.Item("Hendohi" & tsukisuCnt.ToString)) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("Hendohi" & tsukisuCnt.ToString)) * sign2)

                            kamokuZandakaDataCC.Item("KoteihiRuikei" & tsukisuCnt.ToString) = NullReplace.NDec(kamokuZandakaDataCC.Item("KoteihiRuikei" & tsukisuCnt.ToString)) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("KoteihiRuikei" & tsukisuCnt.ToString)) * sign2)
                            kamokuZandakaDataCC.Item("HendohiRuikei" & tsukisuCnt.ToString) = NullReplace.NDec(kamokuZandakaDataCC.Item("HendohiRuikei" & tsukisuCnt.ToString)) + (NullReplace.NDec(kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).Item("HendohiRuikei" & tsukisuCnt.ToString)) * sign2)
                        Next
                        ' Identity fields come from the first non-zero row. Because the rows are
                        ' sorted by code, the merged row reports the lowest non-zero code and its
                        ' ID back to SetMeisaiData.
                        If i = 0 Then
                            kamokuZandakaDataCC.KamokuNaibuID = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).KamokuNaibuID
                            kamokuZandakaDataCC.HojoNaibuID = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).HojoNaibuID
                            kamokuZandakaDataCC.KamokuCode = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).KamokuCode
                            kamokuZandakaDataCC.KamokuCodeChar = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).KamokuCodeChar
                            kamokuZandakaDataCC.HojoCode = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).HojoCode
                            kamokuZandakaDataCC.KamokuHyojiName = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).KamokuHyojiName
                            kamokuZandakaDataCC.HojoHyojiName = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).HojoHyojiName
                            kamokuZandakaDataCC.YosoKbn = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).YosoKbn
                            kamokuZandakaDataCC.KariKashiKbn = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).KariKashiKbn
                            kamokuZandakaDataCC.BSPLKbn = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).BSPLKbn
                            kamokuZandakaDataCC.TotalHyoKbn = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).TotalHyoKbn
                            kamokuZandakaDataCC.TotalLevelKbn = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).TotalLevelKbn
                            kamokuZandakaDataCC.TotalSeifuKbn = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).TotalSeifuKbn
                            kamokuZandakaDataCC.ShukeisakiNaibuID = kamokuZandakaDataW.C_ZaiKamokuZandakaAndKoteihi(i).ShukeisakiNaibuID
                        End If

                    Next
                    ' The merged row is added once, after all subjects have been summed.
                    kamokuZandakaDataWC.C_ZaiKamokuZandakaAndKoteihi.AddC_ZaiKamokuZandakaAndKoteihiRow(kamokuZandakaDataCC)

                    ' The amount read from the merged row is already signed, so no further
                    ' reversal follows. The target row comes from the last lookup, and that
                    ' lookup's filter fixes it to gyoRenban.
                    If kikbn = 1 Then   '当期
                        If dataUmu(5) = 1 Then
                            kingaku5(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataCC, _
                                                            tsukisu, _
                                                            kikbn)
                        End If
                    ElseIf kikbn = 2 Then   '前期
                        If dataUmu(4) = 1 Then
                            kingaku4(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataCC, _
                                                            tsukisu, _
                                                            kikbn)
                        End If
                    ElseIf kikbn = 3 Then   '前々期
                        If dataUmu(3) = 1 Then
                            kingaku3(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataCC, _
                                                            tsukisu, _
                                                            kikbn)
                        End If
                    ElseIf kikbn = 4 Then   '3期前
                        If dataUmu(2) = 1 Then
                            kingaku2(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataCC, _
                                                            tsukisu, _
                                                            kikbn)
                        End If
                    ElseIf kikbn = 5 Then   '4期前
                        If dataUmu(1) = 1 Then
                            kingaku1(chohyoOrderExDataRow2(0).GyoRenban) = SetKamokuKingakuData(kamokuZandakaDataCC, _
                                                            tsukisu, _
                                                            kikbn)
                        End If
                    End If

                    ' The caller sees the single merged row instead of the individual subjects.
                    kamokuZandakaDataW = kamokuZandakaDataWC
                End If
            End If

            Return kamokuZandakaDataW
        End If
        Return kamokuZandakaDataW
    End Function

    ''' <summary>
    ''' Reports whether a subject's balance is zero for the month being compared: month 13 in
    ''' period-end mode, and the chosen month in same-month mode. It always reads balance columns,
    ''' whatever the occurrence setting or the period. Any other mode value returns False, so the
    ''' row counts as non-zero.
    ''' </summary>
    Private Function ChkKingaku(ByVal kamokuZandakaAndKoteihiDataRow As Zai.Fw2.Data.CZaiKamokuZandakaAndKoteihiData.C_ZaiKamokuZandakaAndKoteihiRow, _
                                ByVal tsukisu As Integer) As Boolean
        Dim chkFlg As Boolean = False
        If outputStyleDataRow.Kb5kiGenkaiZennnenOutput = KakuKimatsu Then   '各期末
            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then      '決算整理仕訳なし

                If kamokuZandakaAndKoteihiDataRow.Zandaka13KessanNashi = 0 Then
                    chkFlg = True
                End If
            Else                                                                '決算整理仕訳あり
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                    If kamokuZandakaAndKoteihiDataRow.Zandaka13 = 0 Then
                        chkFlg = True
                    End If
                End If
            End If
        ElseIf outputStyleDataRow.Kb5kiGenkaiZennnenOutput = ZennnenDogetsu Then    '前年同月
            If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = False Then  '決算整理仕訳なし
                ' Example: tsukisu 6 without closing entries tests the column
                ' "Zandaka6KessanNashi".
                If CDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & tsukisu.ToString & "KessanNashi")) = 0 Then
                    chkFlg = True
                End If
            Else                                                            '決算整理仕訳あり
                If outputStyleDataRow.Kb5kiGenkaiKessanShiwakeKbn = True Then
                    If CDec(kamokuZandakaAndKoteihiDataRow.Item("Zandaka" & tsukisu.ToString)) = 0 Then
                        chkFlg = True
                    End If
                End If
            End If
        End If

        Return chkFlg
    End Function

    ''' <summary>
    ''' 明細項目の設定	
    ''' </summary>
    ''' <param name="userContext">ログインユーザー情報</param>
    ''' <param name="gokiHikakuGenkaiRiekiMeisaiData">明細データテーブル行データ</param>
    ''' <returns>明細データテーブル行データ</returns>
    ''' <remarks></remarks>
    Private Function SetMeisaiKoumokuData(ByVal userContext As Framework.Data.UserContextData, _
                            ByVal gokiHikakuGenkaiRiekiMeisaiData As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiMeisaiData) _
                            As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiMeisaiData
        Dim chohyoOrderExDataRow() As Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim procFlg As Boolean


        Dim wariai2 As Decimal = 0
        Dim wariai3 As Decimal = 0
        Dim wariai4 As Decimal = 0
        Dim wariai5 As Decimal = 0
        Dim dataRow As Zai.Fw2.Data.CZaiGokiHikakuGenkaiRiekiMeisaiData.C_ZaiGokiHikakuGenkaiRiekiMeisaiRow

        ' The subtotal rows are computed first, from the amounts as they stand before the "M" sign
        ' step in the loop below.
        SetKobetuKingakuData(userContext)

        ' Report rows 1 to 46 are output when SetMeisaiData produced them or when they are
        ' computed rows (11, 12, 18, 22, 34, 35, 38, 40 to 46). Computed rows get HyoKbn 1 and
        ' GyoRenban i here, while their kind and name keep whatever the arrays hold.
        For i As Integer = 1 To 46
            If dataHantei(i) = 1 Then
                procFlg = True
            Else
                Select Case i
                    Case 11, 12
                        procFlg = True
                        bHyoKbn(i) = 1
                        bGyoRenban(i) = i
                    Case 18
                        procFlg = True
                        bHyoKbn(i) = 1
                        bGyoRenban(i) = i
                    Case 22
                        procFlg = True
                        bHyoKbn(i) = 1
                        bGyoRenban(i) = i
                    Case 34, 35
                        procFlg = True
                        bHyoKbn(i) = 1
                        bGyoRenban(i) = i
                    Case 38
                        procFlg = True
                        bHyoKbn(i) = 1
                        bGyoRenban(i) = i
                    Case 40
                        procFlg = True
                        bHyoKbn(i) = 1
                        bGyoRenban(i) = i
                    Case 41, 42, 43, 44, 45, 46
                        procFlg = True
                        bHyoKbn(i) = 1
                        bGyoRenban(i) = i
                    Case Else
                        procFlg = False
                End Select
            End If

            If procFlg = True Then
                '11、12、18、22、34、35、38以外なら科目の符号を設定する
                If i <> 11 AndAlso i <> 12 AndAlso i <> 18 AndAlso i <> 22 AndAlso i <> 34 AndAlso i <> 35 AndAlso i <> 38 Then
                    If 40 < i AndAlso i < 46 Then
                        procFlg = True
                    Else
                        procFlg = False
                    End If
                    If procFlg = False Then
                        chohyoOrderExDataRow = chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", _
                                                                                  i))

                        If 0 < chohyoOrderExDataRow.Length Then
                            If CType(chohyoOrderExDataRow(0), Zai.Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow).SeifuKbn = "M" Then
                                kingaku1(i) = kingaku1(i) * -1
                                kingaku2(i) = kingaku2(i) * -1
                                kingaku3(i) = kingaku3(i) * -1
                                kingaku4(i) = kingaku4(i) * -1
                                kingaku5(i) = kingaku5(i) * -1
                            End If
                        End If
                    End If

                End If

                ' One output row per report row, with attributes from the b arrays and amounts
                ' derived below.
                dataRow = gokiHikakuGenkaiRiekiMeisaiData.C_ZaiGokiHikakuGenkaiRiekiMeisai.NewC_ZaiGokiHikakuGenkaiRiekiMeisaiRow
                dataRow.HyoKbn = bHyoKbn(i)                 '表区分
                dataRow.GyoRenban = bGyoRenban(i)           '行連番
                dataRow.GyoKbn = bGyoKbn(i)                 '行区分
                dataRow.KamokuName = bKamokuName(i)         '科目名

                ' Amounts are divided by 1000 before RoundDown to 0 places, so 1,234,567 becomes
                ' 1,234.567 before rounding. The composition ratio uses the unscaled amounts and
                ' is passed to RoundDown with 2 places.
                dataRow.Kingaku1 = Framework.Library.Math.RoundDown(kingaku1(i) / 1000, 0)    '金額1
                dataRow.Koseihi1 = GetMeisaiKoseihiData(kingaku1(i), kingaku1(11), kingaku1(34), koseihiJunUriage4kimae, i)    '構成比1
                dataRow.Koseihi1 = Framework.Library.Math.RoundDown(dataRow.Koseihi1, 2)
                dataRow.Kingaku2 = Framework.Library.Math.RoundDown(kingaku2(i) / 1000, 0)    '金額2
                dataRow.Koseihi2 = GetMeisaiKoseihiData(kingaku2(i), kingaku2(11), kingaku2(34), koseihiJunUriage3kimae, i)  '構成比2
                dataRow.Koseihi2 = Framework.Library.Math.RoundDown(dataRow.Koseihi2, 2)
                ' The change against the column to the left, in the same thousand units. Column 1
                ' has no change or ratio field because it has no earlier column.
                dataRow.ZenkiZogen2 = Framework.Library.Math.RoundDown((kingaku2(i) - kingaku1(i)) / 1000, 0) '増減2

                ' The ratio is this column as a percentage of the previous column, and it is 0
                ' when either is 0. For example, 150,000 against 120,000 gives 125. Values of
                ' 10000 or more are stored as 9999.99.
                If kingaku2(i) = 0 Or kingaku1(i) = 0 Then
                    wariai2 = 0
                Else
                    wariai2 = (kingaku2(i) / kingaku1(i)) * 100
                    If wariai2 >= 10000 Then
                        wariai2 = 9999.99D
                    End If
                End If


                dataRow.Hiritsu2 = Framework.Library.Math.RoundDown(wariai2, 2)               '比率2

                dataRow.Kingaku3 = Framework.Library.Math.RoundDown(kingaku3(i) / 1000, 0)    '金額3
                dataRow.Koseihi3 = GetMeisaiKoseihiData(kingaku3(i), kingaku3(11), kingaku3(34), koseihiJunUriageZenzenki, i)
                dataRow.Koseihi3 = Framework.Library.Math.RoundDown(dataRow.Koseihi3, 2)
                dataRow.ZenkiZogen3 = Framework.Library.Math.RoundDown((kingaku3(i) - kingaku2(i)) / 1000, 0)

                If kingaku3(i) = 0 Or kingaku2(i) = 0 Then
                    wariai3 = 0
                Else
                    wariai3 = (kingaku3(i) / kingaku2(i)) * 100
                    If wariai3 >= 10000 Then
                        wariai3 = 9999.99D
                    End If
                End If

                dataRow.Hiritsu3 = Framework.Library.Math.RoundDown(wariai3, 2)

                dataRow.Kingaku4 = Framework.Library.Math.RoundDown(kingaku4(i) / 1000, 0)
                dataRow.Koseihi4 = GetMeisaiKoseihiData(kingaku4(i), kingaku4(11), kingaku4(34), koseihiJunUriageZenki, i)
                dataRow.Koseihi4 = Framework.Library.Math.RoundDown(dataRow.Koseihi4, 2)
                dataRow.ZenkiZogen4 = Framework.Library.Math.RoundDown((kingaku4(i) - kingaku3(i)) / 1000, 0)

                If kingaku4(i) = 0 Or kingaku3(i) = 0 Then
                    wariai4 = 0
                Else
                    wariai4 = (kingaku4(i) / kingaku3(i)) * 100
                    If wariai4 >= 10000 Then
                        wariai4 = 9999.99D
                    End If
                End If
                dataRow.Hiritsu4 = Framework.Library.Math.RoundDown(wariai4, 2)

                dataRow.Kingaku5 = Framework.Library.Math.RoundDown(kingaku5(i) / 1000, 0)
                dataRow.Koseihi5 = GetMeisaiKoseihiData(kingaku5(i), kingaku5(11), kingaku5(34), koseihiJunUriageToki, i)
                dataRow.Koseihi5 = Framework.Library.Math.RoundDown(dataRow.Koseihi5, 2)
                dataRow.ZenkiZogen5 = Framework.Library.Math.RoundDown((kingaku5(i) - kingaku4(i)) / 1000, 0)

                If kingaku5(i) = 0 Or kingaku4(i) = 0 Then
                    wariai5 = 0
                Else
                    wariai5 = (kingaku5(i) / kingaku4(i)) * 100
                    If wariai5 >= 10000 Then
                        wariai5 = 9999.99D
                    End If
                End If
                dataRow.Hiritsu5 = Framework.Library.Math.RoundDown(wariai5, 2)
                ' The row joins this month's detail dataset in report-row order.
                gokiHikakuGenkaiRiekiMeisaiData.C_ZaiGokiHikakuGenkaiRiekiMeisai.AddC_ZaiGokiHikakuGenkaiRiekiMeisaiRow(dataRow)
            End If
        Next

        Return gokiHikakuGenkaiRiekiMeisaiData
    End Function

    ''' <summary>
    ''' Derives the subtotal and analysis rows of all five columns from the data rows, in dependency
    ''' order: 11 before 12, 18 and 22 before 34, 34 before 35, 38 before 40, and 41 to 44 before 45
    ''' and 46.
    ''' </summary>
    Private Sub SetKobetuKingakuData(ByVal userContext As Framework.Data.UserContextData)
        ' Row 11 is the sum of the variable-cost rows 2 to 10.
        kingaku1(11) = kingaku1(2) + kingaku1(3) + kingaku1(4) + kingaku1(5) + kingaku1(6) + kingaku1(7) + kingaku1(8) + kingaku1(9) + kingaku1(10)
        kingaku2(11) = kingaku2(2) + kingaku2(3) + kingaku2(4) + kingaku2(5) + kingaku2(6) + kingaku2(7) + kingaku2(8) + kingaku2(9) + kingaku2(10)
        kingaku3(11) = kingaku3(2) + kingaku3(3) + kingaku3(4) + kingaku3(5) + kingaku3(6) + kingaku3(7) + kingaku3(8) + kingaku3(9) + kingaku3(10)
        kingaku4(11) = kingaku4(2) + kingaku4(3) + kingaku4(4) + kingaku4(5) + kingaku4(6) + kingaku4(7) + kingaku4(8) + kingaku4(9) + kingaku4(10)
        kingaku5(11) = kingaku5(2) + kingaku5(3) + kingaku5(4) + kingaku5(5) + kingaku5(6) + kingaku5(7) + kingaku5(8) + kingaku5(9) + kingaku5(10)

        ' Row 12 is net sales minus row 11. For example, sales of 10,000,000 and row 11 at
        ' 6,000,000 give 4,000,000.
        kingaku1(12) = koseihiJunUriage4kimae - kingaku1(11)
        kingaku2(12) = koseihiJunUriage3kimae - kingaku2(11)
        kingaku3(12) = koseihiJunUriageZenzenki - kingaku3(11)
        kingaku4(12) = koseihiJunUriageZenki - kingaku4(11)
        kingaku5(12) = koseihiJunUriageToki - kingaku5(11)

        ' Row 18 sums rows 14 to 17, and row 22 sums rows 19 to 21.
        kingaku1(18) = kingaku1(14) + kingaku1(15) + kingaku1(16) + kingaku1(17)
        kingaku2(18) = kingaku2(14) + kingaku2(15) + kingaku2(16) + kingaku2(17)
        kingaku3(18) = kingaku3(14) + kingaku3(15) + kingaku3(16) + kingaku3(17)
        kingaku4(18) = kingaku4(14) + kingaku4(15) + kingaku4(16) + kingaku4(17)
        kingaku5(18) = kingaku5(14) + kingaku5(15) + kingaku5(16) + kingaku5(17)

        kingaku1(22) = kingaku1(19) + kingaku1(20) + kingaku1(21)
        kingaku2(22) = kingaku2(19) + kingaku2(20) + kingaku2(21)
        kingaku3(22) = kingaku3(19) + kingaku3(20) + kingaku3(21)
        kingaku4(22) = kingaku4(19) + kingaku4(20) + kingaku4(21)
        kingaku5(22) = kingaku5(19) + kingaku5(20) + kingaku5(21)

        ' Row 34 takes rows 14 to 17 and 19 to 21 through subtotals 18 and 22, adds rows 13, 23 to
        ' 29, 31 and 33, and subtracts row 30. Row 32 is not part of it.
        kingaku1(34) = kingaku1(13) + kingaku1(18) + kingaku1(22) + kingaku1(23) + kingaku1(24) + kingaku1(25) + kingaku1(26) + kingaku1(27) + kingaku1(28) + kingaku1(29) - kingaku1(30) + kingaku1(31) + kingaku1(33)
        kingaku2(34) = kingaku2(13) + kingaku2(18) + kingaku2(22) + kingaku2(23) + kingaku2(24) + kingaku2(25) + kingaku2(26) + kingaku2(27) + kingaku2(28) + kingaku2(29) - kingaku2(30) + kingaku2(31) + kingaku2(33)
        kingaku3(34) = kingaku3(13) + kingaku3(18) + kingaku3(22) + kingaku3(23) + kingaku3(24) + kingaku3(25) + kingaku3(26) + kingaku3(27) + kingaku3(28) + kingaku3(29) - kingaku3(30) + kingaku3(31) + kingaku3(33)
        kingaku4(34) = kingaku4(13) + kingaku4(18) + kingaku4(22) + kingaku4(23) + kingaku4(24) + kingaku4(25) + kingaku4(26) + kingaku4(27) + kingaku4(28) + kingaku4(29) - kingaku4(30) + kingaku4(31) + kingaku4(33)
        kingaku5(34) = kingaku5(13) + kingaku5(18) + kingaku5(22) + kingaku5(23) + kingaku5(24) + kingaku5(25) + kingaku5(26) + kingaku5(27) + kingaku5(28) + kingaku5(29) - kingaku5(30) + kingaku5(31) + kingaku5(33)

        ' Row 35 is row 12 minus the fixed-cost total in row 34.
        kingaku1(35) = kingaku1(12) - kingaku1(34)
        kingaku2(35) = kingaku2(12) - kingaku2(34)
        kingaku3(35) = kingaku3(12) - kingaku3(34)
        kingaku4(35) = kingaku4(12) - kingaku4(34)
        kingaku5(35) = kingaku5(12) - kingaku5(34)

        ' For Kubun 0, row 38 is 35 + 36 - 37. For any other Kubun, row 38 is 0.
        If userContext.Komonsaki.Kubun = HojinKojinKbnHojin Then    '法人
            kingaku1(38) = kingaku1(35) + kingaku1(36) - kingaku1(37)
            kingaku2(38) = kingaku2(35) + kingaku2(36) - kingaku2(37)
            kingaku3(38) = kingaku3(35) + kingaku3(36) - kingaku3(37)
            kingaku4(38) = kingaku4(35) + kingaku4(36) - kingaku4(37)
            kingaku5(38) = kingaku5(35) + kingaku5(36) - kingaku5(37)
        Else                                                        '個人
            kingaku1(38) = 0
            kingaku2(38) = 0
            kingaku3(38) = 0
            kingaku4(38) = 0
            kingaku5(38) = 0
        End If

        ' Row 40 adds row 39 to row 38 for Kubun 0. Otherwise it takes 35 + 36 - 37 directly,
        ' skipping rows 38 and 39.
        If userContext.Komonsaki.Kubun = HojinKojinKbnHojin Then    '法人
            kingaku1(40) = kingaku1(38) + kingaku1(39)
            kingaku2(40) = kingaku2(38) + kingaku2(39)
            kingaku3(40) = kingaku3(38) + kingaku3(39)
            kingaku4(40) = kingaku4(38) + kingaku4(39)
            kingaku5(40) = kingaku5(38) + kingaku5(39)
        Else                                                        '個人
            kingaku1(40) = kingaku1(35) + kingaku1(36) - kingaku1(37)
            kingaku2(40) = kingaku2(35) + kingaku2(36) - kingaku2(37)
            kingaku3(40) = kingaku3(35) + kingaku3(36) - kingaku3(37)
            kingaku4(40) = kingaku4(35) + kingaku4(36) - kingaku4(37)
            kingaku5(40) = kingaku5(35) + kingaku5(36) - kingaku5(37)
        End If

        ' Rows 41 to 44 repeat net sales, row 34, row 11 and row 12 so the analysis block can show
        ' them next to each other.
        kingaku1(41) = koseihiJunUriage4kimae
        kingaku2(41) = koseihiJunUriage3kimae
        kingaku3(41) = koseihiJunUriageZenzenki
        kingaku4(41) = koseihiJunUriageZenki
        kingaku5(41) = koseihiJunUriageToki

        kingaku1(42) = kingaku1(34)
        kingaku2(42) = kingaku2(34)
        kingaku3(42) = kingaku3(34)
        kingaku4(42) = kingaku4(34)
        kingaku5(42) = kingaku5(34)

        kingaku1(43) = kingaku1(11)
        kingaku2(43) = kingaku2(11)
        kingaku3(43) = kingaku3(11)
        kingaku4(43) = kingaku4(11)
        kingaku5(43) = kingaku5(11)

        kingaku1(44) = kingaku1(12)
        kingaku2(44) = kingaku2(12)
        kingaku3(44) = kingaku3(12)
        kingaku4(44) = kingaku4(12)
        kingaku5(44) = kingaku5(12)

        ' Row 45 is row 42 × row 41 / row 44, and only when row 44 is above 0, otherwise it is 0.
        ' For example, 3,000,000 × 10,000,000 / 4,000,000 = 7,500,000.
        If 0 < kingaku1(44) Then
            kingaku1(45) = kingaku1(42) * kingaku1(41) / kingaku1(44)
        Else
            kingaku1(45) = 0
        End If
        If 0 < kingaku2(44) Then
            kingaku2(45) = kingaku2(42) * kingaku2(41) / kingaku2(44)
        Else
            kingaku2(45) = 0
        End If
        If 0 < kingaku3(44) Then
            kingaku3(45) = kingaku3(42) * kingaku3(41) / kingaku3(44)
        Else
            kingaku3(45) = 0
        End If
        If 0 < kingaku4(44) Then
            kingaku4(45) = kingaku4(42) * kingaku4(41) / kingaku4(44)
        Else
            kingaku4(45) = 0
        End If
        If 0 < kingaku5(44) Then
            kingaku5(45) = kingaku5(42) * kingaku5(41) / kingaku5(44)
        Else
            kingaku5(45) = 0
        End If

        ' Row 46 is sales minus row 45. Continuing the example, 10,000,000 - 7,500,000 =
        ' 2,500,000.
        kingaku1(46) = kingaku1(41) - kingaku1(45)
        kingaku2(46) = kingaku2(41) - kingaku2(45)
        kingaku3(46) = kingaku3(41) - kingaku3(45)
        kingaku4(46) = kingaku4(41) - kingaku4(45)
        kingaku5(46) = kingaku5(41) - kingaku5(45)
    End Sub

    ''' <summary>
    ''' Percentage base by report row: rows 2 to 10 against row 11, rows 13 to 33 against row 34,
    ''' and other rows against the period's net sales. A zero amount or a zero base gives 0. For
    ''' example, row 5 at 300,000 with row 11 at 1,200,000 gives 25.
    ''' </summary>
    Private Function GetMeisaiKoseihiData(ByVal kingaku As Decimal, _
                                          ByVal kingaku11 As Decimal, _
                                          ByVal kingaku34 As Decimal, _
                                          ByVal koseihiJunUriage As Decimal, _
                                          ByVal gyoRenban As Integer) As Decimal
        Dim retKoseihiData As Decimal = 0
        Dim wariai As Decimal = 0
        If kingaku = 0 Then         '金額が０の場合
            retKoseihiData = 0
        Else

            Select Case gyoRenban
                Case 2 To 10
                    If kingaku11 = 0 Then
                        retKoseihiData = 0
                    Else
                        retKoseihiData = (kingaku / kingaku11) * 100
                    End If
                Case 13 To 33
                    If kingaku34 = 0 Then
                        retKoseihiData = 0
                    Else
                        retKoseihiData = (kingaku / kingaku34) * 100
                    End If
                Case Else
                    If koseihiJunUriage = 0 Then
                        retKoseihiData = 0
                    Else
                        wariai = kingaku / koseihiJunUriage
                        retKoseihiData = wariai * 100
                    End If
            End Select

        End If
        Return retKoseihiData
    End Function
    ''' <summary>
    ''' Industry codes "0" to "3" of the first basic-info row map to the four cost headings. With no
    ''' basic-info row, the heading is Nothing.
    ''' </summary>
    Private Function SetKomokuTitle(ByVal userContext As Framework.Data.UserContextData) As String
        If basicInfoData.M_ZaiBasicInfo.Count <> 0 Then
            If basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "0" Then     '製造
                Return "製造費用"
            ElseIf basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "1" Then '医業
                Return "医業費用"
            ElseIf basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "2" Then    '建設
                Return "工事費用"
            ElseIf basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn = "3" Then '運送
                Return "運送費用"
            End If
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' 期タイトル取得
    ''' </summary>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>期タイトル</returns>
    ''' <remarks></remarks>
    Private Function GetHeaderKiTitle(ByVal kiKbn As Integer, _
                                      ByVal tsukisu As Integer) As String
        ' Occurrence setting: always empty. Cumulative setting: the current period returns Ki for
        ' month 13 and Made for other months, and earlier periods return Ki in period-end mode and
        ' Made in same-month mode. For example, cumulative current-period month 6 gives Made.
        If outputStyleDataRow.Kb5kiGenkaiHasseiKbn.Equals(Hassei) Then   '発生
            Return String.Empty
        ElseIf outputStyleDataRow.Kb5kiGenkaiHasseiKbn.Equals(Ruikei) Then  '累計
            If kiKbn = 1 Then       '当期
                If tsukisu = 13 Then
                    Return Ki
                Else
                    Return Made
                End If
            ElseIf outputStyleDataRow.Kb5kiGenkaiZennnenOutput.Equals(KakuKimatsu) Then
                Return Ki
            ElseIf outputStyleDataRow.Kb5kiGenkaiZennnenOutput.Equals(ZennnenDogetsu) Then
                Return Made

            End If
        End If
    End Function

End Class
