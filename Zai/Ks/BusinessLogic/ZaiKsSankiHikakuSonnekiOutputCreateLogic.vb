' Builds the data for a three-period comparative profit-and-loss report: for each requested month,
' every printed line gets amounts for the current term and the two before it, with ratios and
' differences. CreateReportData first copies the request options into member fields. It then loads
' the output style, account and total-account balances for the three terms, the line-order master
' and the net-sales and manufacturing-cost total IDs, and loops over the months. Each month it
' computes ratio denominators, lets MakeMeisaiData append detail rows, and adds a header row only
' if rows were added. Every private helper reads the member fields, so they rely on
' CreateReportData having set them first.
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess

''' <summary>
''' 三期比較損益計算書ロジッククラス
''' </summary>
<ClassVersionAttribute("11.1.0")> _
Public Class ZaiKsSankiHikakuSonnekiOutputCreateLogic
    Inherits BusinessLogicBase

    '**************************************************************************
    '* メンバ変数
    '**************************************************************************
#Region "メンバ変数定数定義"

    ''' <summary>自月数指定ＦＲＯＭ</summary>
    Private m_InputTsukisuFrom As Integer

    ''' <summary>自月数指定ＴＯ</summary>
    Private m_InputTsukisuTo As Integer

    ''' <summary>決算振替区分指定</summary>
    Private m_InputKessanShiwakeKbn As Integer

    ''' <summary>金額単位区分指定</summary>
    Private m_InputKingakuTanni As Integer

    ''' <summary>発生区分指定</summary>
    Private m_InputHasseiKbn As Integer

    ''' <summary>純額売上内部ID</summary>
    Private m_JunKamokuNaibuId As Integer

    ''' <summary>製造原価内部ID</summary>
    Private m_SeizoGenkaNaibuId As Integer

    ''' <summary>財産出力スタイルマスタ</summary>
    Private m_OutputStyleData As New ZaiOutputStyleData

    'DB値定数
#Region "帳票単位の定数"

    '***********************帳票単位の定数***********************

    ''' <summary>帳票番号</summary>
    Private Const ChohyoNumber As Integer = 1

#End Region

#Region "ヘッダー単位の定数"

    '***********************ヘッダー単位の定数***********************

    ''' <summary>発生区分（累計）</summary>
    Private Const RuikeiKbn As Integer = 0

    ''' <summary>発生区分（累計）</summary>
    Private Const Ruikei As String = "累計"

    ''' <summary>発生区分（発生）</summary>
    Private Const HasseiKbn As Integer = 1

    ''' <summary>発生区分（発生）</summary>
    Private Const Hassei As String = "発生"

    ''' <summary>金額単位区分（円）</summary>
    Private Const YenKbn As Integer = 0

    ''' <summary>単位（円）</summary>
    Private Const Yen As String = "円"

    ''' <summary>金額単位区分（千円）</summary>
    Private Const SenYenKbn As Integer = 1

    ''' <summary>単位（千円）</summary>
    Private Const SenYen As String = "千円"

    ''' <summary>月数（当月）</summary>
    Private Const Touki As Integer = 1

#End Region

#Region "明細単位の定数"

    '***********************明細単位の定数***********************

    ''' <summary>前期末残高設定</summary>
    Private Const KimatuZandaka As String = "0"

    ''' <summary>前々期末残高設定</summary>
    Private Const ZenNenZenZen As String = "1"

    ''' <summary>純売上高</summary>
    Private Const JYunUriagedaka As String = "0"

    ''' <summary>製造原価報告書の経常製造費用合計</summary>
    Private Const SeizoGenkaHokoKushoGokei As String = "1"

    ''' <summary> 決算振替区分（決算振替あり）</summary>
    Private Const KessanFukumu As Integer = 1

    ''' <summary>決算振替区分（決算振替なし）</summary>
    Private Const KessanFukumuNai As Integer = 0

    ''' <summary>正負区分（正）</summary>
    Private Const SeihuKbnP As String = "P"

    ''' <summary>正負区分（負）</summary>
    Private Const SeihuKbnM As String = "M"

    ''' <summary>行区分（項目）</summary>
    Private Const GyoKbnKamoku As String = "0"

    ''' <summary>行区分（合計）</summary>
    Private Const GyoKbnGokei As String = "2"

    ''' <summary>名称括弧区分（なし）</summary>
    Private Const NameKakkoKbnNashi As String = "0"

    ''' <summary>名称括弧区分（【】）</summary>
    Private Const NameKakkoKbnDai As String = "1"

    ''' <summary>名称括弧区分（〔〕）</summary>
    Private Const NameKakkoKbnTyu As String = "2"

    ''' <summary>名称括弧区分（（））</summary>
    Private Const NameKakkoKbnSho As String = "3"

    ''' <summary>金額括弧区分（なし）</summary>
    Private Const KingakuKakkoKbnNashi As String = "0"

    ''' <summary>金額括弧区分（【】）</summary>
    Private Const KingakuKakkoKbnDai As String = "1"

    ''' <summary>金額括弧区分（〔〕）</summary>
    Private Const KingakuKakkoKbnTyu As String = "2"

    ''' <summary>金額括弧区分（（））</summary>
    Private Const KingakuKakkoKbnSho As String = "3"

    ''' <summary>名称区分（自動）</summary>
    Private Const NameKbnJido As String = "0"

    ''' <summary>名称区分（指定名）</summary>
    Private Const NameKbnShitei As String = "1"

    ''' <summary>
    ''' Holds 5, the HyoKbn whose lines SelectAndSortChohyoOrder places after kinds 3 and 4 and
    ''' which MakeMeisaiDataRow measures against the manufacturing-cost denominators.
    ''' </summary>
    Private HyoKbn As Integer = 5

#End Region

#Region "相対単位定数"

    '***********************相対単位定数***********************

    Private Const ZenZenKimatu As String = "前   々   期   期   末"

    ''' <summary>
    ''' MakeHeaderData uses this two-periods-back title when SankiPLZennnenOutput is "1"
    ''' (ZenNenZenZen); the setting "0" picks ZenZenKimatu instead.
    ''' </summary>
    Private Const ZenZenDogetu As String = "前   々   期   同   月"

    ''' <summary>
    ''' Previous-term title for the setting "0", which is also the case where the amount helpers
    ''' read year-end column 13 for earlier terms.
    ''' </summary>
    Private Const ZenKiKimatu As String = "前        期        期        末"

    ''' <summary>
    ''' Previous-term title for the setting "1", where earlier terms are read from the same month
    ''' column as the current term.
    ''' </summary>
    Private Const ZenKiDogetu As String = "前        期        同        月"

#End Region

#End Region

    '**************************************************************************
    '* メソッド　パブリック
    '**************************************************************************
#Region "CreateReportData（三期比較損益計算書データを作成します）"
    ''' <summary>
    ''' 三期比較損益計算書データを作成します。
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="sankiHikakuSonnekiOutputInputData">三期比較損益計算書出力入力データ</param>
    ''' <returns>三期比較損益計算書結果データ</returns>
    ''' <remarks>
    ''' 三期比較損益計算書の生成処理を実行します。
    ''' </remarks>
    ''' <history>
    ''' [ID]    [日時]      [更新内容]
    ''' [V4000] 2009/10/06  [新規作成]
    ''' </history>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
            ByVal sankiHikakuSonnekiOutputInputData As ZaiKsSankiHikakuSonnekiOutputInputData) _
        As ZaiKsSankiHikakuSonnekiOutputResultData

        ' Holds the month-table filter; a new builder is made on every pass so the previous
        ' month's condition does not remain in it.
        Dim str As StringBuilder
        '*******************************************************
        '* 各種宣言
        '*******************************************************
        Dim retResultData As New ZaiKsSankiHikakuSonnekiOutputResultData
        ' Collects one header row per month that added at least one detail row; a month's header
        ' and its detail rows share the same Tsukisu value.
        Dim retHeaderData As New CZaiSankiHikakuSonnekiHeaderData
        Dim retHeaderRow As CZaiSankiHikakuSonnekiHeaderData.C_ZaiSankiHikakuSonnekiHeaderRow
        ' A single detail table shared by all months: MakeMeisaiData appends to it and returns it,
        ' so the rows of every month end up in one table in month order, which SetKasenKbn relies
        ' on.
        Dim retMeisaiData As New CZaiSankiHikakuSonnekiMeisaiData
        Dim tsukisuExcuteLogic As New ZaiFwTsukisuCalcLogic
        ' Line-order master for report number ChohyoNumber; the same set is passed to every
        ' denominator call and to every MakeMeisaiData call.
        Dim ChohyoOrderData As VZaiChohyoOrderExData
        ' Per-account balances for the three terms; SumKamokuDataRow writes normalised debit and
        ' credit values back into these tables, so they change while the report is being built.
        Dim kamokuZandakaTokiData As CZaiKamokuZandakaData
        Dim kamokuZandakaZenkiData As CZaiKamokuZandakaData
        Dim kamokuZandakaZenZenkiData As CZaiKamokuZandakaData
        Dim zandakaLogic As New ZaiFw2ZandakaLogic
        ' Month information for the current term; each pass filters it for the month's valid row
        ' to obtain the period end date KikanTo.
        Dim tsukisu As CZaiTsukisuData
        Dim zaiKsVChohyoOrderExDac As New ZaiKsVChohyoOrderExDac

        ' Total-account balances, looked up by GokeiNaibuID both for total lines and for the two
        ' ratio denominators.
        Dim gokeiKamokuZandakaTokiData As CZaiGokeiKamokuZandakaData
        Dim gokeiKamokuZandakaZenkiData As CZaiGokeiKamokuZandakaData
        Dim gokeiKamokuZandakaZenZenkiData As CZaiGokeiKamokuZandakaData

        ' Number of detail rows present after the last header was made; comparing it with the
        ' current count shows whether the month just processed added any row.
        Dim oldGyoNo As Integer
        ' Net-sales denominators per term, recomputed for every month because the column that is
        ' read depends on the month.
        Dim JyunBunboToki As Decimal
        Dim JyunBunboZenki As Decimal
        Dim JyunBunboZenZenki As Decimal
        ' Manufacturing-cost denominators; the output style decides whether they copy the
        ' net-sales ones or are read from the manufacturing-cost total.
        Dim seizoBunboToki As Decimal
        Dim seizoBunboZenki As Decimal
        Dim seizoBunboZenZenki As Decimal

        ' The options are stored in fields before any helper runs, because MakeHeaderData, both
        ' denominator helpers, the amount helpers and GetCheckKingaku read them instead of taking
        ' parameters.
        m_InputTsukisuFrom = sankiHikakuSonnekiOutputInputData.TsukisuFrom
        m_InputTsukisuTo = sankiHikakuSonnekiOutputInputData.TsukisuTo
        m_InputKessanShiwakeKbn = sankiHikakuSonnekiOutputInputData.KessanShiwakeKbn
        m_InputKingakuTanni = sankiHikakuSonnekiOutputInputData.KingakuTanni
        m_InputHasseiKbn = sankiHikakuSonnekiOutputInputData.HasseiKbn

        '財産出力スタイルマスタ呼び出し
        m_OutputStyleData = CType(New ZaiOutputStyleDac().SelectInfo(userContext.JimushoID, _
                userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)
        ' The style data is also returned to the caller; every later use reads its first row, so
        ' at least one style row must exist.
        retResultData.OutputStyleDs = m_OutputStyleData

        '科目残高データ（当期）
        kamokuZandakaTokiData = zandakaLogic.GetKamokuZandakaInfo(userContext, ZaiKsConst.KIKBN_TOKI, Nothing, Nothing, 0)

        '科目残高データ（前期）
        kamokuZandakaZenkiData = zandakaLogic.GetKamokuZandakaInfo(userContext, ZaiKsConst.KIKBN_ZENKI, Nothing, Nothing, 0)

        '科目残高データ（前々期）
        kamokuZandakaZenZenkiData = zandakaLogic.GetKamokuZandakaInfo(userContext, ZaiKsConst.KIKBN_ZENZENKI, Nothing, Nothing, 0)

        '合計科目残高データ（当期）
        gokeiKamokuZandakaTokiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, ZaiKsConst.KIKBN_TOKI)

        '合計科目残高データ（前期）
        gokeiKamokuZandakaZenkiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, ZaiKsConst.KIKBN_ZENKI)

        '合計科目残高データ（前々期）
        gokeiKamokuZandakaZenZenkiData = zandakaLogic.GetGokeiKamokuZandakaInfo(userContext, ZaiKsConst.KIKBN_ZENZENKI)

        '月数取得
        tsukisu = tsukisuExcuteLogic.GetTsukiInfo(userContext, ZaiKsConst.KIKBN_TOKI)

        '帳票項目名・表示順序名称マスタ
        ChohyoOrderData = CType(zaiKsVChohyoOrderExDac.SelectInfoKsVChohyoOrderEx(userContext.JimushoID, _
                                    userContext.Komonsaki.NaibuID, ChohyoNumber, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        '合計科目内部ID取得（純売上高）
        Dim zaiFwGokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
        ' Receives the total-account lookup result; only the GokeiNaibuID of its first row is
        ' kept.
        Dim gokeiData As New ZaiGokeiKamokuData

        Dim zaiFwBasicInfoLogic As New Zai.Fw.BusinessLogic.ZaiFwBasicInfoLogic
        Dim zaiBasicInfoData As ZaiBasicInfoData

        ' Company basic information; only the first row's GyoshuKbn is read, to choose the
        ' identifier of the net-sales total.
        zaiBasicInfoData = zaiFwBasicInfoLogic.GetBasicInfoData(userContext)

        ' GyoshuKbn is compared with "2" (the value of GyoKbnGokei): that value looks up the
        ' element identifier "JunUriageKei", any other value "JunUriage".
        If zaiBasicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoKbnGokei) Then
            gokeiData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriageKei")
        Else
            gokeiData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "JunUriage")
        End If

        ' The lookup must return at least one row. GetJyunuriageKoseihiBunbo uses this ID both to
        ' find the balance row and to find the line in the order master that gives its sign.
        m_JunKamokuNaibuId = gokeiData.M_ZaiGokeiKamoku(0).GokeiNaibuID


        '合計科目内部ID取得（製造原価報告書の経常製造費用の合計）
        Dim SeizogenkaData As New ZaiGokeiKamokuData
        ' The manufacturing-cost total is found the same way through "TokiSeizoGenka". The lookup
        ' always runs and needs a row at index 0, even though the ID is only used when the style
        ' asks for this denominator.
        SeizogenkaData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(userContext, "TokiSeizoGenka")

        m_SeizoGenkaNaibuId = SeizogenkaData.M_ZaiGokeiKamoku(0).GokeiNaibuID

        ' Starting at zero means the first month that adds any detail row always gets a header.
        oldGyoNo = 0

        ' Months run from TsukisuFrom to TsukisuTo inclusive. If From is greater than To the body
        ' never runs, the detail table stays empty and OutputDataFlg ends up False.
        For i As Integer = m_InputTsukisuFrom To m_InputTsukisuTo

            'ヘッダー単位のデータ作成
            str = New StringBuilder
            ' The condition selects the valid month row with KiKbn 1 for this month; only element
            ' 0 of the result is used later.
            str.Append("KiKbn = 1")
            str.Append(" AND Tsukisu = ")
            str.Append(i.ToString)
            str.Append(" AND YukoKbn = True")

            Dim tsukisuDataList As CZaiTsukisuData.C_ZaiTsukisuRow() = _
                                                          tsukisu.C_ZaiTsukisu.Select(str.ToString(), "Tsukisu ASC")

            ' A missing month ends the whole loop instead of skipping that month. For example,
            ' From 1 To 12 with no valid row for month 4 produces output for months 1 to 3 only.
            If tsukisuDataList.Length = 0 Then
                'データがない場合は終了
                Exit For
            Else
                '計算書（正の方）の純売上高の科目内部ID

                JyunBunboToki = GetJyunuriageKoseihiBunbo(gokeiKamokuZandakaTokiData, ChohyoOrderData, i, ZaiKsConst.KIKBN_TOKI)
                ' Each term's net-sales denominator comes from its own total balance table; the
                ' term kind lets the helper choose between the month column and year-end column
                ' 13.
                JyunBunboZenki = GetJyunuriageKoseihiBunbo(gokeiKamokuZandakaZenkiData, ChohyoOrderData, i, ZaiKsConst.KIKBN_ZENKI)
                JyunBunboZenZenki = GetJyunuriageKoseihiBunbo(gokeiKamokuZandakaZenZenkiData, ChohyoOrderData, i, ZaiKsConst.KIKBN_ZENZENKI)

                ' Each manufacturing-cost call receives the matching net-sales denominator, so
                ' that the style setting "0" can return it unchanged without another lookup.
                seizoBunboToki = GetSeizoGenkaKoseihiBunbo(gokeiKamokuZandakaTokiData, JyunBunboToki, ChohyoOrderData, i, ZaiKsConst.KIKBN_TOKI)
                seizoBunboZenki = GetSeizoGenkaKoseihiBunbo(gokeiKamokuZandakaZenkiData, JyunBunboZenki, ChohyoOrderData, i, ZaiKsConst.KIKBN_ZENKI)
                seizoBunboZenZenki = GetSeizoGenkaKoseihiBunbo(gokeiKamokuZandakaZenZenkiData, JyunBunboZenZenki, ChohyoOrderData, i, ZaiKsConst.KIKBN_ZENZENKI)

                ' Appends this month's rows to retMeisaiData. Lines whose three amounts are all
                ' zero are not added, so a month can add nothing.
                retMeisaiData = MakeMeisaiData(retMeisaiData, i, ChohyoOrderData, kamokuZandakaTokiData, _
                                               kamokuZandakaZenkiData, kamokuZandakaZenZenkiData, _
                                               gokeiKamokuZandakaTokiData, gokeiKamokuZandakaZenkiData, _
                                               gokeiKamokuZandakaZenZenkiData, JyunBunboToki, _
                                               JyunBunboZenki, JyunBunboZenZenki, _
                                               seizoBunboToki, seizoBunboZenki, seizoBunboZenZenki)


                ' 明細が無ければヘッダーを作成しない
                If oldGyoNo <> retMeisaiData.C_ZaiSankiHikakuSonnekiMeisai.Rows.Count Then
                    ' The new header row comes from the table's schema and belongs to the table
                    ' only once it is added two lines below.
                    retHeaderRow = retHeaderData.C_ZaiSankiHikakuSonnekiHeader.NewC_ZaiSankiHikakuSonnekiHeaderRow
                    ' KikanTo from the month row supplies the era, year and month printed on the
                    ' header.
                    retHeaderRow = MakeHeaderData(userContext, retHeaderRow, i, tsukisuDataList(0).KikanTo)
                    retHeaderData.C_ZaiSankiHikakuSonnekiHeader.AddC_ZaiSankiHikakuSonnekiHeaderRow(retHeaderRow)
                    ' Stores the new count so that the next month's rows are measured from here.
                    oldGyoNo = retMeisaiData.C_ZaiSankiHikakuSonnekiMeisai.Rows.Count
                End If


            End If

        Next
        ' Runs once, after all months, over the combined table; it compares only neighbours with
        ' the same Tsukisu, so one month's lines never affect another's.
        retMeisaiData = SetKasenKbn(retMeisaiData)

        'データをセット
        retResultData.SankiHikakuSonnekiHeaderDs = retHeaderData
        ' The request range and mode are passed back unchanged next to the two data sets, so the
        ' caller prints the range that was asked for, even when the loop stopped early.
        retResultData.SankiHikakuSonnekiMeisaiDs = retMeisaiData
        retResultData.ChohyoNumber = ChohyoNumber
        retResultData.HasseiKbn = m_InputHasseiKbn
        retResultData.FromTsukisu = m_InputTsukisuFrom
        retResultData.ToTsukisu = m_InputTsukisuTo
        ' OutputDataFlg tells the caller whether there is anything to print. It is False when no
        ' month produced a row, including when the first month was missing.
        If retResultData.SankiHikakuSonnekiMeisaiDs.C_ZaiSankiHikakuSonnekiMeisai.Count = 0 Then
            retResultData.OutputDataFlg = False
        Else
            retResultData.OutputDataFlg = True
        End If

        Return retResultData

    End Function

#End Region


    '**************************************************************************
    '* メソッド　プライベート
    '**************************************************************************

#Region "MakeHeaderData（ヘッダー単位の生成）"
    ''' <summary>
    ''' ヘッダー単位の生成
    ''' </summary>
    ''' <param name="userContext">ユーザーデータ</param>
    ''' <param name="retRow">作成行データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kikanTo">会計期間TO</param>
    ''' <returns>作成されたデータ</returns>
    ''' <remarks>
    ''' ヘッダー単位の生成を行う
    ''' </remarks>
    ''' <history>
    ''' [ID]    [日時]      [更新内容]
    ''' [V4000] 2009/10/06  [新規作成]
    ''' </history>
    Private Function MakeHeaderData(ByVal userContext As UserContextData, _
                                    ByVal retRow As CZaiSankiHikakuSonnekiHeaderData.C_ZaiSankiHikakuSonnekiHeaderRow, _
                                    ByVal tsukisu As Integer, ByVal kikanTo As Date) _
                                As CZaiSankiHikakuSonnekiHeaderData.C_ZaiSankiHikakuSonnekiHeaderRow

        'DateUtil
        Dim dTool As New DateUtil

        '作成会社ID
        retRow.KomonsakiId = userContext.Komonsaki.KomonsakiID

        '作成会社名
        retRow.KomonsakiName = userContext.Komonsaki.Name

        ' One era conversion result is reused for the output date, the fiscal-year start and the
        ' fiscal-year end; each conversion overwrites the previous one.
        Dim dutilRet As JapaneseEra


        '出力元号年度月
        dutilRet = dTool.ToJapaneseEra(kikanTo)
        ' Era and year come from the conversion, while the month is taken straight from KikanTo,
        ' the end date of the month row.
        retRow.OutputGengo = dutilRet.Era
        retRow.OutputNen = dutilRet.Year
        retRow.OutputTsuki = kikanTo.Month

        '月数
        retRow.Tsukisu = tsukisu

        '事業年度FROM
        dutilRet = dTool.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        ' The fiscal-year dates come from the client in userContext rather than from the month
        ' row, so they are the same on every header row.
        retRow.FromJigyoNendoGGG = dutilRet.Era
        retRow.FromJigyoNendoYY = dutilRet.Year
        retRow.FromJigyoNendoMM = userContext.Komonsaki.FromJigyoNendo.Month
        retRow.FromJigyoNendoDD = userContext.Komonsaki.FromJigyoNendo.Day

        '事業年度TO
        dutilRet = dTool.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
        retRow.ToJigyoNendoGGG = dutilRet.Era
        retRow.ToJigyoNendoYY = dutilRet.Year
        retRow.ToJigyoNendoMM = userContext.Komonsaki.ToJigyoNendo.Month
        retRow.ToJigyoNendoDD = userContext.Komonsaki.ToJigyoNendo.Day

        '発生区分
        If m_InputHasseiKbn = RuikeiKbn Then
            ' Only 0 (累計) and 1 (発生) are accepted; any other value throws Pap05ArgumentException.
            ' When reached from CreateReportData with another value, the amount helpers have
            ' already returned zero for every line, so no row was added and no header is
            ' requested.
            retRow.HasseiKbn = Ruikei
        ElseIf m_InputHasseiKbn = HasseiKbn Then
            retRow.HasseiKbn = Hassei
        Else
            Throw New Pap05ArgumentException("発生区分にエラーデータがあります。")
        End If


        '単位
        If m_InputKingakuTanni = YenKbn Then
            ' Only 0 (円) and 1 (千円) are accepted. The label must agree with the conversion in
            ' MakeMeisaiData, which divides by 1000 only for SenYenKbn.
            retRow.Tanni = Yen
        ElseIf m_InputKingakuTanni = SenYenKbn Then
            retRow.Tanni = SenYen
        Else
            Throw New Pap05ArgumentException("金額単位にエラーデータがあります。")
        End If


        '前々期タイトル
        If m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals(KimatuZandaka) Then
            ' Both titles depend on the one setting SankiPLZennnenOutput. "0" (KimatuZandaka)
            ' gives year-end titles, matching column 13 used for earlier terms; "1" (ZenNenZenZen)
            ' gives same-month titles, matching the month column. Any other value throws.
            retRow.ZenZenkiTitle = ZenZenKimatu
        ElseIf m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals(ZenNenZenZen) Then
            retRow.ZenZenkiTitle = ZenZenDogetu
        Else
            Throw New Pap05ArgumentException("前々期タイトルにエラーデータがあります。")
        End If

        '前期タイトル
        If m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals(KimatuZandaka) Then
            ' Same setting and the same two values as the two-periods-back title above, so both
            ' titles always describe the same basis.
            retRow.ZenkiTitle = ZenKiKimatu
        ElseIf m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals(ZenNenZenZen) Then
            retRow.ZenkiTitle = ZenKiDogetu
        Else
            Throw New Pap05ArgumentException("前期タイトルにエラーデータがあります。")
        End If


        Return retRow

    End Function

#End Region

#Region "GetJyunuriageKoseihiBunbo"
    ''' <summary>
    ''' 構成比（分母）を取得します。
    ''' </summary>
    ''' <param name="gokeiZandakaData">合計科目残高データ</param>
    ''' <param name="chohyoOrderData">帳票順序データ</param>
    ''' <param name="shoriTsuki">処理月</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>構成比（分母）</returns>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' [V4800]  2011/12/09   進捗_連携_自システム_No.24-純額表示対応
    ''' </history>
    Private Function GetJyunuriageKoseihiBunbo(ByVal gokeiZandakaData As CZaiGokeiKamokuZandakaData,
                                          ByVal chohyoOrderData As VZaiChohyoOrderExData, ByVal shoriTsuki As Integer,
                                          ByVal kiKbn As Integer) As Decimal

        ' Reads the net-sales total for one term and month, with the sign of the report line that
        ' shows it. It is the 100 percent base for every line outside HyoKbn 5, and for HyoKbn 5
        ' as well when the style reuses it.
        Dim ChohyoRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim str As New StringBuilder
        Dim tsuki As Integer
        Dim ret As Decimal
        Dim SeifuKbn As String

        '純額表示の数字条件
        str.Append("GokeiNaibuID = ")
        ' m_JunKamokuNaibuId is set in CreateReportData before the first call. The filter must
        ' find at least one row, because element 0 is read below.
        str.Append(m_JunKamokuNaibuId)

        Dim GokeiRows As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        GokeiRows = gokeiZandakaData.C_ZaiGokeiKamokuZandaka.Select(str.ToString)

        '純額表示の正負区分条件
        str = New StringBuilder
        str.Append("InyoKamokuNaibuID = ")
        str.Append(m_JunKamokuNaibuId)

        ' The sign comes from the order-master line that references the net-sales total; if no
        ' line references it, P is assumed and the stored amount is used as is.
        ChohyoRows = chohyoOrderData.V_ZaiChohyoOrderEx.Select(str.ToString)
        SeifuKbn = String.Empty
        If 0 < ChohyoRows.Length Then
            SeifuKbn = ChohyoRows(0).SeifuKbn
        Else
            SeifuKbn = SeihuKbnP
        End If

        ' Month column rule: when kiKbn is above 1 and the style is "0", year-end column 13 is
        ' read; when kiKbn is 1 or the style is "1", the processed month is read. For example,
        ' month 6 with kiKbn 2 and style "0" reads column 13, and with kiKbn 1 reads column 6.
        If kiKbn > 1 And m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals("0") Then
            tsuki = 13

        ElseIf kiKbn = 1 Or m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals("1") Then
            tsuki = shoriTsuki

        End If

        ' The column name is built from the mode and the closing-entry option: 累計 reads Zandaka,
        ' 発生 reads HasseiGaku, and excluding closing entries appends KessanNashi. For example,
        ' month 6, 累計, without closing entries gives "Zandaka6KessanNashi". Unknown option values
        ' leave ret at zero.
        If m_InputHasseiKbn = RuikeiKbn Then

            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(GokeiRows(0).Item("Zandaka" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(GokeiRows(0).Item("Zandaka" & tsuki.ToString & "KessanNashi"))
            End If
        ElseIf m_InputHasseiKbn = HasseiKbn Then
            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(GokeiRows(0).Item("HasseiGaku" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(GokeiRows(0).Item("HasseiGaku" & tsuki.ToString & "KessanNashi"))
            End If

        End If

        '正負区分がMの時、金額にマイナス1を乗数
        If SeifuKbn.Equals(SeihuKbnM) Then
            ' The sign flip keeps the denominator on the same basis as the line amounts, which
            ' MakeMeisaiDataRow negates for M lines too. For example, a stored −5,000,000 with
            ' sign M becomes 5,000,000, so the sales line itself shows 100.00.
            ret = ret * -1

        End If

        Return ret

    End Function
#End Region

#Region "GetSeizoGenkaKoseihiBunbo"
    ''' <summary>
    ''' 製造原価報告書の経常製造費用の合計の構成比（分母）を取得します。
    ''' </summary>
    ''' <param name="gokeiZandakaData">合計科目残高データ</param>
    ''' <param name="JunUriageKoseihiBunbo">純売上高の構成比（分母）</param>
    ''' <param name="chohyoOrderData">帳票順序データ</param>
    ''' <param name="shoriTsuki">処理月</param>
    ''' <param name="kiKbn">期区分</param>
    '''<returns>構成比（分母）</returns>
    ''' <remarks>
    ''' 製造原価報告書の経常製造費用の合計の構成比（分母）を取得します。
    ''' </remarks>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' [V4800]  2011/12/09   進捗_連携_自システム_No.24-純額表示対応
    ''' </history>
    Private Function GetSeizoGenkaKoseihiBunbo( _
        ByVal gokeiZandakaData As CZaiGokeiKamokuZandakaData, ByVal JunUriageKoseihiBunbo As Decimal, _
        ByVal chohyoOrderData As VZaiChohyoOrderExData, _
        ByVal shoriTsuki As Integer, ByVal kiKbn As Integer) As Decimal
        ' Denominator for HyoKbn 5 lines. SankiPLSeizoGenkaKoseihiBunbo "0" (JYunUriagedaka)
        ' reuses the already signed net-sales value. "1" reads the manufacturing-cost total with
        ' the same column and sign rules as GetJyunuriageKoseihiBunbo. Any other value returns
        ' zero, which GetKoseihi turns into a ratio of zero.
        Dim ret As Decimal

        Dim tsuki As Integer = 0

        If m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLSeizoGenkaKoseihiBunbo.Equals(JYunUriagedaka) Then
            ret = JunUriageKoseihiBunbo

        ElseIf m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLSeizoGenkaKoseihiBunbo.Equals(SeizoGenkaHokoKushoGokei) Then

            Dim str As New StringBuilder

            '純額表示の数字条件
            str.Append("GokeiNaibuID = ")
            ' m_SeizoGenkaNaibuId is consulted only in this branch; its total row must exist
            ' because element 0 is read below.
            str.Append(m_SeizoGenkaNaibuId)

            Dim GokeiRows As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
            GokeiRows = gokeiZandakaData.C_ZaiGokeiKamokuZandaka.Select(str.ToString)

            '純額表示の正負区分条件
            str = New StringBuilder
            str.Append("InyoKamokuNaibuID = ")
            str.Append(m_SeizoGenkaNaibuId)

            Dim ChohyoRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
            ChohyoRows = chohyoOrderData.V_ZaiChohyoOrderEx.Select(str.ToString)

            ' As for net sales, when no order-master line references the total, the sign defaults
            ' to P.
            Dim SeifuKbn = String.Empty
            If 0 < ChohyoRows.Length Then
                SeifuKbn = ChohyoRows(0).SeifuKbn
            Else
                SeifuKbn = SeihuKbnP
            End If

            ' Same month rule as for net sales: column 13 for kiKbn above 1 under style "0",
            ' otherwise the processed month.
            If kiKbn > 1 And m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals("0") Then
                tsuki = 13

            ElseIf kiKbn = 1 Or m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals("1") Then
                tsuki = shoriTsuki
            End If

            If m_InputHasseiKbn = RuikeiKbn Then

                If m_InputKessanShiwakeKbn = KessanFukumu Then
                    ret = NullReplace.NDec(GokeiRows(0).Item("Zandaka" & tsuki.ToString))
                ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                    ret = NullReplace.NDec(GokeiRows(0).Item("Zandaka" & tsuki.ToString & "KessanNashi"))
                End If

            ElseIf m_InputHasseiKbn = HasseiKbn Then
                If m_InputKessanShiwakeKbn = KessanFukumu Then
                    ret = NullReplace.NDec(GokeiRows(0).Item("HasseiGaku" & tsuki.ToString))
                ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                    ret = NullReplace.NDec(GokeiRows(0).Item("HasseiGaku" & tsuki.ToString & "KessanNashi"))
                End If

            End If

            ' Negating for M keeps this denominator on the same sign basis as the HyoKbn 5 line
            ' amounts it divides.
            If SeifuKbn.Equals(SeihuKbnM) Then
                ret = ret * -1
            End If

        End If


        Return ret

    End Function

#End Region


#Region "MakeMeisaiData（明細単位データの生成）"
    ''' <summary>
    ''' 明細単位データの生成
    ''' </summary>
    ''' <param name="retMeisaiData">作成明細データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="chohyoOrderExData">帳票順序データ</param>
    ''' <param name="zandakaDataToki">科目残高データ</param>
    ''' <returns>三期比較損益計算書の明細データ</returns>
    ''' <remarks>
    ''' 明細単位データの生成処理を行います。
    ''' </remarks>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' [V4800]  2011/12/09   進捗_連携_自システム_No.24-純額表示対応
    ''' </history>
    Private Function MakeMeisaiData(ByVal retMeisaiData As CZaiSankiHikakuSonnekiMeisaiData, _
                                    ByVal tsukisu As Integer, _
                                    ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
                                    ByVal zandakaDataToki As CZaiKamokuZandakaData, _
                                    ByVal zandakaDataZenki As CZaiKamokuZandakaData, _
                                    ByVal zandakaDataZenZenki As CZaiKamokuZandakaData, _
                                    ByVal gokeiZandakaDataToki As CZaiGokeiKamokuZandakaData, _
                                    ByVal gokeiZandakaDataZenki As CZaiGokeiKamokuZandakaData, _
                                    ByVal gokeiZandakaDataZenZenki As CZaiGokeiKamokuZandakaData, _
                                    ByVal JyunBunboToki As Decimal, _
                                    ByVal JyunBunboZenki As Decimal, _
                                    ByVal JyunBunboZenZenki As Decimal, _
                                    ByVal seizoBunboToki As Decimal, _
                                    ByVal seizoBunboZenki As Decimal, _
                                    ByVal seizoBunboZenZenki As Decimal _
                                ) As CZaiSankiHikakuSonnekiMeisaiData

        ' Turns every line group of the order master into at most one detail row for the given
        ' month, appends the rows to retMeisaiData and returns it.
        Dim retMeisaiRow As CZaiSankiHikakuSonnekiMeisaiData.C_ZaiSankiHikakuSonnekiMeisaiRow
        ' Works on a filtered, reordered copy: in-use lines of HyoKbn 3 and 4 sorted by GyoRenban
        ' and code, followed by HyoKbn 5 lines. Lines of any other kind are never printed.
        Dim sortChohyoOrderData As VZaiChohyoOrderExData = _
                    SelectAndSortChohyoOrder(chohyoOrderExData)

        Dim retKamokuZandakaTokiRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim retKamokuZandakaZenkiRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim retKamokuZandakaZenZenkiRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim gokeiKamokuZandakaTokiRows As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim gokeiKamokuZandakaZenkiRows As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim gokeiKamokuZandakaZenZenkiRows As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()

        Dim str As String = String.Empty
        Dim gokeistr As String = String.Empty

        ' oldGyoNo and oldHyoKbn hold the key of the last line processed. Their initial zero never
        ' equals a HyoKbn from the copy (3, 4 or 5), so the first line is always processed.
        Dim oldGyoNo As Integer = 0
        Dim oldHyoKbn As Integer = 0

        For Each Row As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In sortChohyoOrderData.V_ZaiChohyoOrderEx

            ' Collects every line that shares this line's GyoRenban and HyoKbn; SumKamokuDataRow
            ' adds up their accounts, so one printed line can combine several accounts. The set
            ' always contains the current line itself.
            str = "GyoRenban = " & Row.GyoRenban.ToString & " AND HyoKbn = " & Row.HyoKbn.ToString
            Dim ChohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow() = _
                sortChohyoOrderData.V_ZaiChohyoOrderEx.Select(str.ToString)

            ' Sums the group's accounts separately for each term into one row; the term kind
            ' decides which account's identity the summed row carries (see GetTaishoKingakuIndex).
            retKamokuZandakaTokiRows = SumKamokuDataRow(ChohyoRow, zandakaDataToki, tsukisu, ZaiKsConst.KIKBN_TOKI)
            retKamokuZandakaZenkiRows = SumKamokuDataRow(ChohyoRow, zandakaDataZenki, tsukisu, ZaiKsConst.KIKBN_ZENKI)
            retKamokuZandakaZenZenkiRows = SumKamokuDataRow(ChohyoRow, zandakaDataZenZenki, tsukisu, ZaiKsConst.KIKBN_ZENZENKI)

            ' Total amounts are looked up by this line's own InyoKamokuNaibuID only, not by the
            ' group. For a total line a match must exist, because MakeMeisaiDataRow reads element
            ' 0.
            gokeistr = "GokeiNaibuID = " & Row.InyoKamokuNaibuID.ToString
            gokeiKamokuZandakaTokiRows = gokeiZandakaDataToki.C_ZaiGokeiKamokuZandaka.Select(gokeistr)
            gokeiKamokuZandakaZenkiRows = gokeiZandakaDataZenki.C_ZaiGokeiKamokuZandaka.Select(gokeistr)
            gokeiKamokuZandakaZenZenkiRows = gokeiZandakaDataZenZenki.C_ZaiGokeiKamokuZandaka.Select(gokeistr)


            ' A new row is created for every line, but it is added to the table only when the key
            ' changed and SelectValeData accepts it.
            retMeisaiRow = retMeisaiData.C_ZaiSankiHikakuSonnekiMeisai.NewC_ZaiSankiHikakuSonnekiMeisaiRow

            ' Only a change of key from the previous line produces a row, so following lines with
            ' the same key add nothing of their own; their accounts were already summed through
            ' the group filter.
            If oldGyoNo <> Row.GyoRenban OrElse oldHyoKbn <> Row.HyoKbn Then

                retMeisaiRow = MakeMeisaiDataRow(retMeisaiRow, tsukisu, Row, retKamokuZandakaTokiRows, _
                    retKamokuZandakaZenkiRows, retKamokuZandakaZenZenkiRows, gokeiKamokuZandakaTokiRows, gokeiKamokuZandakaZenkiRows, _
                    gokeiKamokuZandakaZenZenkiRows, JyunBunboToki, JyunBunboZenki, JyunBunboZenZenki, _
                    seizoBunboToki, seizoBunboZenki, seizoBunboZenZenki)

                ' Rows are dropped when all three amounts are zero. The test uses yen values
                ' before the unit conversion, so 400 yen in one term keeps the row even though it
                ' prints as 0 in thousand-yen output.
                If SelectValeData(retMeisaiRow) Then

                    ''金額単位区分＝千円の場合
                    If m_InputKingakuTanni = SenYenKbn Then
                        ' Thousand-yen output divides each amount and each difference separately
                        ' and cuts off the fraction, while ratios stay as computed in yen. A
                        ' difference can therefore differ from the difference of the printed
                        ' amounts: current 1,500 and previous 600 print as 1 and 0, yet the
                        ' difference 900 prints as 0.
                        retMeisaiRow.ZenzenkiKingaku = Math.RoundDownAfterPoint(retMeisaiRow.ZenzenkiKingaku / 1000, 0)
                        retMeisaiRow.ZenkiKingaku = Math.RoundDownAfterPoint(retMeisaiRow.ZenkiKingaku / 1000, 0)
                        retMeisaiRow.ToukiKingaku = Math.RoundDownAfterPoint(retMeisaiRow.ToukiKingaku / 1000, 0)
                        retMeisaiRow.ZenkiZougenGaku = Math.RoundDownAfterPoint(retMeisaiRow.ZenkiZougenGaku / 1000, 0)
                        retMeisaiRow.ToukiZougenGaku = Math.RoundDownAfterPoint(retMeisaiRow.ToukiZougenGaku / 1000, 0)
                    End If

                    retMeisaiData.C_ZaiSankiHikakuSonnekiMeisai.AddC_ZaiSankiHikakuSonnekiMeisaiRow(retMeisaiRow)

                End If
                ' The key is updated even when the row was dropped, so later lines with the same
                ' key also produce nothing.
                oldGyoNo = Row.GyoRenban
                oldHyoKbn = Row.HyoKbn
            End If

        Next

        Return retMeisaiData

    End Function

#End Region

#Region "MakeMeisaiDataRow"
    ''' <summary>
    ''' 明細単位データの生成
    ''' </summary>
    ''' <param name="retRow">作成明細データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="chyOrder">帳票設定マスタ</param>
    ''' <param name="tokiRow">科目残高データ（当期）</param>
    ''' <param name="zenkiRow">科目残高データ（前期）</param>
    ''' <param name="zenZenkiRow">科目残高データ（前々期）</param>
    ''' <param name="gokeiTokiRow">合計科目残高データ（当期）</param>
    ''' <param name="gokeiZenkiRow">合計科目残高データ（前期）</param>
    ''' <param name="gokeiZenZenkiRow">合計科目残高データ（前々期）</param>
    ''' <returns>作成明細データ</returns>
    ''' <remarks>
    ''' 明細単位データの生成処理を行います。
    ''' </remarks>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' [V4800]  2011/12/09   進捗_連携_自システム_No.24-純額表示対応
    ''' </history>
    Private Function MakeMeisaiDataRow(ByVal retRow As CZaiSankiHikakuSonnekiMeisaiData.C_ZaiSankiHikakuSonnekiMeisaiRow, _
                                       ByVal tsukisu As Integer, _
                                       ByVal chyOrder As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                       ByVal tokiRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                                       ByVal zenkiRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                                       ByVal zenZenkiRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                                       ByVal gokeiTokiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                       ByVal gokeiZenkiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                       ByVal gokeiZenZenkiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                       ByVal JyunBunboToki As Decimal, _
                                       ByVal JyunBunboZenki As Decimal, _
                                       ByVal JyunBunboZenZenki As Decimal, _
                                       ByVal seizoBunboToki As Decimal, _
                                       ByVal seizoBunboZenki As Decimal, _
                                       ByVal seizoBunboZenZenki As Decimal _
                                   ) As CZaiSankiHikakuSonnekiMeisaiData.C_ZaiSankiHikakuSonnekiMeisaiRow

        '月数
        retRow.Tsukisu = tsukisu

        '表区分
        retRow.HyoKbn = chyOrder.HyoKbn

        '行連番
        retRow.GyoRenban = chyOrder.GyoRenban

        '行区分
        retRow.GyoKbn = chyOrder.GyoKbn

        '名称括弧区分
        Select Case chyOrder.NameKakkoKbn
            ' Name bracket kind maps "0" to none, "1" to 【】, "2" to 〔〕 and "3" to （）; any other
            ' value throws Pap05ArgumentException and stops the whole report.
            Case NameKakkoKbnNashi
                retRow.Kakko1 = String.Empty
                retRow.Kakko2 = String.Empty

            Case NameKakkoKbnDai
                retRow.Kakko1 = "【"
                retRow.Kakko2 = "】"

            Case NameKakkoKbnTyu
                retRow.Kakko1 = "〔"
                retRow.Kakko2 = "〕"

            Case NameKakkoKbnSho
                retRow.Kakko1 = "（"
                retRow.Kakko2 = "）"

            Case Else
                Throw New Pap05ArgumentException("名称括弧区分にエラーデータがあります。")
        End Select

        '名称区分
        Select Case chyOrder.NameKbn
            ' Automatic names: an account line (GyoKbn "0") takes the name that GetKamokuHyojiName
            ' picks from the three summed term rows, and a total line (GyoKbn "2") takes the
            ' master's total name. Both are passed through DeleteSpace.
            Case NameKbnJido
                '行区分
                Select Case chyOrder.GyoKbn
                    Case GyoKbnKamoku
                        retRow.KamokuName = DeleteSpace(GetKamokuHyojiName(tokiRow(0), zenkiRow(0), zenZenkiRow(0), chyOrder, tsukisu))

                    Case GyoKbnGokei
                        retRow.KamokuName = DeleteSpace(chyOrder.GokeiHyojiName)

                End Select

            ' A given name (NameKbn "1") is always ShiteiHyojiNameH. Neither branch sets a name
            ' for any other NameKbn value.
            Case NameKbnShitei
                retRow.KamokuName = DeleteSpace(chyOrder.ShiteiHyojiNameH)

        End Select

        '行区分
        Select Case chyOrder.GyoKbn
            ' Account lines read the summed account rows and total lines read the total balance
            ' rows. The current term always reads the processed month, while earlier terms read
            ' column 13 or the month depending on the style.
            Case GyoKbnKamoku
                '当期金額
                retRow.ToukiKingaku = MakeKingakuZandakaDataToki(tokiRow, tsukisu)
                '前期金額
                retRow.ZenkiKingaku = MakeKingakuZandakaData(zenkiRow, tsukisu)
                '前々期金額
                retRow.ZenzenkiKingaku = MakeKingakuZandakaData(zenZenkiRow, tsukisu)

            Case GyoKbnGokei
                '当期金額
                retRow.ToukiKingaku = MakeKingakuGokeiZandakaDataToki(gokeiTokiRow, tsukisu)
                '前期金額
                retRow.ZenkiKingaku = MakeKingakuGokeiZandakaData(gokeiZenkiRow, tsukisu)
                '前々期金額
                retRow.ZenzenkiKingaku = MakeKingakuGokeiZandakaData(gokeiZenZenkiRow, tsukisu)

        End Select

        '正負区分
        If chyOrder.SeifuKbn.Equals(SeihuKbnM) Then
            ' Sign M negates all three amounts before ratios and differences are derived, so those
            ' follow the printed sign.
            retRow.ToukiKingaku = retRow.ToukiKingaku * -1
            retRow.ZenkiKingaku = retRow.ZenkiKingaku * -1
            retRow.ZenzenkiKingaku = retRow.ZenzenkiKingaku * -1
        End If

        '金額が-の場合（問合せワークテーブル作成時に*-1を行っているため）
        '前々期構成比
        If chyOrder.HyoKbn = 5 Then
            ' HyoKbn 5 lines are divided by the manufacturing-cost denominators and all other
            ' lines by the net-sales ones, each term by its own denominator. For example, a
            ' current amount of 2,000,000 over a denominator of 8,000,000 gives 25.00.
            retRow.ZenzenkiKoseihi = GetKoseihi(retRow.ZenzenkiKingaku, seizoBunboZenZenki)

            retRow.ToukiKoseihi = GetKoseihi(retRow.ToukiKingaku, seizoBunboToki)
            retRow.ZenkiKoseihi = GetKoseihi(retRow.ZenkiKingaku, seizoBunboZenki)
        Else
            retRow.ZenzenkiKoseihi = GetKoseihi(retRow.ZenzenkiKingaku, JyunBunboZenZenki)

            retRow.ZenkiKoseihi = GetKoseihi(retRow.ZenkiKingaku, JyunBunboZenki)
            retRow.ToukiKoseihi = GetKoseihi(retRow.ToukiKingaku, JyunBunboToki)
        End If

        '前期対比増減額
        retRow.ZenkiZougenGaku = retRow.ZenkiKingaku - retRow.ZenzenkiKingaku
        '前期前年比
        retRow.ZenkiZennenhi = GetZennenhi(retRow.ZenkiKingaku, retRow.ZenzenkiKingaku)
        '当期対比増減額
        retRow.ToukiZougenGaku = retRow.ToukiKingaku - retRow.ZenkiKingaku
        '当期前年比
        retRow.ToukiZennenhi = GetZennenhi(retRow.ToukiKingaku, retRow.ZenkiKingaku)

        '加線区分
        retRow.KasenKbn = NullReplace.NInt(chyOrder.KasenKbn)
        '網掛区分
        retRow.NAmikakeKbn = NullReplace.NInt(chyOrder.KasenKbn)

        ' Differences are newer minus older and ratios use GetZennenhi. For example, previous 800
        ' and two-back 1,000 give ZenkiZougenGaku −200 and ZenkiZennenhi 80.00. Both line-style
        ' fields are filled from the master's KasenKbn.
        Return retRow

    End Function

#End Region

#Region "MakeKingakuZandakaDataToki（明細行内容を設定します。）"
    ''' <summary>
    ''' 明細行内容を設定します。
    ''' </summary>
    ''' <param name="zandakaData">科目残高データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>金額</returns>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' [V4800]  2011/12/09   進捗_連携_自システム_No.24-純額表示対応
    ''' </history>
    Private Function MakeKingakuZandakaDataToki(ByVal zandakaData As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                                                ByVal tsukisu As Integer) As Decimal

        ' Current-term amount: always the processed month's column, whatever the style, named by
        ' the same mode and closing-entry rules as the denominators. Element 0 is always present,
        ' because SumKamokuDataRow returns a one-element array.
        Dim tsuki As Integer = tsukisu
        Dim ret As Decimal

        If m_InputHasseiKbn = RuikeiKbn Then

            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(zandakaData(0).Item("Zandaka" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(zandakaData(0).Item("Zandaka" & tsuki.ToString & "KessanNashi"))
            End If

        ElseIf m_InputHasseiKbn = HasseiKbn Then
            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(zandakaData(0).Item("HasseiGaku" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(zandakaData(0).Item("HasseiGaku" & tsuki.ToString & "KessanNashi"))
            End If

        End If

        Return ret

    End Function
#End Region

#Region "MakeKingakuGokeiZandakaDataToki（明細行内容を設定します。）"
    ''' <summary>
    ''' 明細行内容を設定します。
    ''' </summary>
    ''' <param name="zandakaGokeiData">合計科目残高データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>金額</returns>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' [V4800]  2011/12/09   進捗_連携_自システム_No.24-純額表示対応
    ''' </history>
    Private Function MakeKingakuGokeiZandakaDataToki(ByVal zandakaGokeiData As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                                ByVal tsukisu As Integer) As Decimal

        ' Total-row version of the current-term amount; the caller's filter on GokeiNaibuID must
        ' have found a row, since element 0 is read.
        Dim tsuki As Integer = tsukisu
        Dim ret As Decimal

        If m_InputHasseiKbn = RuikeiKbn Then

            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(zandakaGokeiData(0).Item("Zandaka" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(zandakaGokeiData(0).Item("Zandaka" & tsuki.ToString & "KessanNashi"))
            End If

        ElseIf m_InputHasseiKbn = HasseiKbn Then
            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(zandakaGokeiData(0).Item("HasseiGaku" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(zandakaGokeiData(0).Item("HasseiGaku" & tsuki.ToString & "KessanNashi"))
            End If

        End If

        Return ret

    End Function
#End Region

#Region "MakeKingakuZandakaData（明細行内容を設定します。）"

    ''' <summary>
    ''' 明細行内容を設定します。
    ''' </summary>
    ''' <param name="zandakaData">科目残高データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>金額</returns>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' [V4800]  2011/12/09   進捗_連携_自システム_No.24-純額表示対応
    ''' </history>
    Private Function MakeKingakuZandakaData(ByVal zandakaData As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow(), _
                                            ByVal tsukisu As Integer) As Decimal

        ' Earlier-term amount: style "0" reads year-end column 13, style "1" the processed month.
        ' For example, month 3 in 累計 mode with style "0" reads Zandaka13, so earlier terms show
        ' year-end balances while the current term shows month 3.
        Dim tsuki As Integer
        Dim ret As Decimal


        If m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals("0") Then
            tsuki = 13

        ElseIf m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals("1") Then
            tsuki = tsukisu
        End If

        If m_InputHasseiKbn = RuikeiKbn Then

            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(zandakaData(0).Item("Zandaka" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(zandakaData(0).Item("Zandaka" & tsuki.ToString & "KessanNashi"))
            End If

        ElseIf m_InputHasseiKbn = HasseiKbn Then
            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(zandakaData(0).Item("HasseiGaku" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(zandakaData(0).Item("HasseiGaku" & tsuki.ToString & "KessanNashi"))
            End If

        End If

        Return ret

    End Function
#End Region

#Region "MakeKingakuGokeiZandakaData（明細行内容を設定します。）"

    ''' <summary>
    ''' 明細行内容を設定します。
    ''' </summary>
    ''' <param name="zandakaGokeiData">合計科目残高データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>金額</returns>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' [V4800]  2011/12/09   進捗_連携_自システム_No.24-純額表示対応
    ''' </history>
    Private Function MakeKingakuGokeiZandakaData(ByVal zandakaGokeiData As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
                                            ByVal tsukisu As Integer) As Decimal

        ' Total-row version of MakeKingakuZandakaData, with the same column choice between 13 and
        ' the processed month.
        Dim tsuki As Integer
        Dim ret As Decimal

        If m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals("0") Then
            tsuki = 13

        ElseIf m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals("1") Then
            tsuki = tsukisu
        End If

        If m_InputHasseiKbn = RuikeiKbn Then

            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(zandakaGokeiData(0).Item("Zandaka" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(zandakaGokeiData(0).Item("Zandaka" & tsuki.ToString & "KessanNashi"))
            End If

        ElseIf m_InputHasseiKbn = HasseiKbn Then
            If m_InputKessanShiwakeKbn = KessanFukumu Then
                ret = NullReplace.NDec(zandakaGokeiData(0).Item("HasseiGaku" & tsuki.ToString))
            ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                ret = NullReplace.NDec(zandakaGokeiData(0).Item("HasseiGaku" & tsuki.ToString & "KessanNashi"))
            End If

        End If

        Return ret

    End Function
#End Region

#Region "GetZennenhi（前年比を取得します）"

    ''' <summary>
    ''' 前年比を取得します
    ''' </summary>
    ''' <param name="kingaku">金額</param>
    ''' <param name="zennenKingaku">前年度金額</param>
    ''' <returns>前年比</returns>
    Private Function GetZennenhi(ByVal kingaku As Decimal, ByVal zennenKingaku As Decimal) As Decimal

        ' Year-on-year percentage. A zero base gives 0; otherwise amount ÷ base × 100 keeps two
        ' decimals by cutting off the rest, and values above 10000 are clamped to 9999.99. For
        ' example, 250 over 200 gives 125.00, while 300,000 over 20 gives 1,500,000, stored as
        ' 9999.99. Exactly 10000 stays, and negative results are not clamped.
        Dim ret As Decimal

        If zennenKingaku = 0 Then
            ret = 0
        Else
            ret = kingaku / zennenKingaku * 100
            ret = Math.RoundDownAfterPoint(ret, 2)
            If ret > 10000 Then
                ret = 9999.99D
            End If

        End If

        Return ret

    End Function

#End Region

#Region "GetKoseihi（構成比を取得します）"

    ''' <summary>
    ''' 構成比を取得します
    ''' </summary>
    ''' <param name="kingaku">金額</param>
    ''' <param name="bunbo">分母</param>
    ''' <returns>構成比</returns>
    Private Function GetKoseihi(ByVal kingaku As Decimal, ByVal bunbo As Decimal) As Decimal

        ' Composition ratio in percent. A zero denominator returns 0 instead of dividing;
        ' otherwise the quotient times 100 keeps two decimals by cutting off the rest. For
        ' example, 1 over 3 gives 33.333…, stored as 33.33.
        Dim ret As Decimal

        If bunbo = 0 Then
            ret = 0
        Else
            ret = kingaku / bunbo * 100
            ret = Math.RoundDownAfterPoint(ret, 2)
        End If

        Return ret

    End Function
#End Region

#Region "SelectAndSortChohyoOrder"
    ''' <summary>
    ''' 帳票設定データを項目順に並び替えます。
    ''' </summary>
    ''' <param name="chohyoOrderData">帳票設定データ</param>
    ''' <returns>並び替えた帳票設定データ</returns>
    Private Function SelectAndSortChohyoOrder(ByVal chohyoOrderData As VZaiChohyoOrderExData) As VZaiChohyoOrderExData

        ' Returns a new data set of in-use lines: HyoKbn 3 and 4 sorted together by GyoRenban,
        ' then KamokuCodeChar, followed by HyoKbn 5 in the order Select returns them. A line is in
        ' use when it is an account line with KamokuShiyoKbn 1 or a total line with GokeiShiyoKbn
        ' 1.
        Dim chyBudgets As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim chyBudgets2 As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim sortChohyoOrderData As New VZaiChohyoOrderExData
        Dim str As New StringBuilder

        ''帳票設定データを項目順に並び替える（表区分3・4）
        str.Append("(HyoKbn = 3 OR HyoKbn = 4) AND ")
        str.Append("((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR (GyoKbn = 2 AND GokeiShiyoKbn = 1))")

        chyBudgets = chohyoOrderData.V_ZaiChohyoOrderEx.Select(str.ToString, "GyoRenban ASC, KamokuCodeChar ASC")

        str = New StringBuilder

        ''帳票設定データを抽出する（表区分5）
        str.Append("(HyoKbn = 5) AND ")
        str.Append("((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR (GyoKbn = 2 AND GokeiShiyoKbn = 1))")

        chyBudgets2 = chohyoOrderData.V_ZaiChohyoOrderEx.Select(str.ToString)

        For Each budgetRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chyBudgets
            ' ImportRow copies each row into the new table, so the caller's master data set keeps
            ' its own order and contents.
            sortChohyoOrderData.V_ZaiChohyoOrderEx.ImportRow(budgetRow)
        Next

        For Each budgetRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chyBudgets2
            sortChohyoOrderData.V_ZaiChohyoOrderEx.ImportRow(budgetRow)
        Next

        Return sortChohyoOrderData

    End Function

#End Region
#Region "SumKamokuDataRow"
    ''' <summary>
    ''' 科目残高データを集計します。
    ''' </summary>
    ''' <param name="chohyoRow">帳票設定データ</param>
    ''' <param name="KamokuZandaka">科目残高データ</param>
    ''' <param name="tsukisu">集計月数</param>
    ''' <param name="kiKbn">集計を行う会計期間区分</param>
    ''' <returns>科目残高データ</returns>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' 再現_不具合報告№26　 2012/04/04   前年度区分をとってくるようにする
    ''' </history>
    Private Function SumKamokuDataRow(ByVal chohyoRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                      ByVal KamokuZandaka As CZaiKamokuZandakaData, _
                                      ByVal tsukisu As Integer, ByVal kiKbn As ZaiKsConst.kikbn _
                                  ) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        ' Adds up all accounts referenced by one line group into a single row and returns it as a
        ' one-element array, so callers can always read element 0.
        Dim retdata() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim addRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim str As New StringBuilder
        Dim taishoKingakuIndex As Integer
        Dim seifu As Decimal = 1

        ' Builds an OR chain without a trailing OR; for example, IDs 101 and 205 give
        ' "KamokuNaibuID = 101 OR KamokuNaibuID = 205". The group always holds at least one line,
        ' so the filter is never empty.
        For i As Integer = 0 To chohyoRow.Length - 1

            str.Append("KamokuNaibuID = " & chohyoRow(i).InyoKamokuNaibuID.ToString)

            If i < chohyoRow.Length - 1 Then
                str.Append(" OR ")
            End If

        Next

        Dim addKamokuRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        addKamokuRows = KamokuZandaka.C_ZaiKamokuZandaka.Select(str.ToString, "KamokuCodeChar ASC")

        ' The result row uses the table's schema but is never added to it, so the balance table
        ' does not grow from one call to the next.
        addRow = KamokuZandaka.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow

        'MODIFI START 2011/12/09 進捗_連携_自システム_No.24
        '                        科目残高データ最初の値のチェック
        taishoKingakuIndex = GetTaishoKingakuIndex(addKamokuRows, tsukisu, kiKbn)

        ' Identity columns (IDs, codes, names, kinds) come from the first account with a non-zero
        ' check amount for this term, or from the first in code order when all are zero;
        ' GetKamokuHyojiName later reads its code and name. No identity is copied when no account
        ' matched.
        If addKamokuRows.Length > 0 Then
            addRow.KamokuNaibuID = addKamokuRows(taishoKingakuIndex).KamokuNaibuID
            addRow.HojoNaibuID = addKamokuRows(taishoKingakuIndex).HojoNaibuID
            addRow.KamokuCode = addKamokuRows(taishoKingakuIndex).KamokuCode
            addRow.KamokuCodeChar = addKamokuRows(taishoKingakuIndex).KamokuCodeChar
            addRow.HojoCode = addKamokuRows(taishoKingakuIndex).HojoCode
            addRow.KamokuHyojiName = addKamokuRows(taishoKingakuIndex).KamokuHyojiName
            addRow.HojoHyojiName = addKamokuRows(taishoKingakuIndex).HojoHyojiName
            addRow.YosoKbn = addKamokuRows(taishoKingakuIndex).YosoKbn
            addRow.KariKashiKbn = addKamokuRows(taishoKingakuIndex).KariKashiKbn
            addRow.BSPLKbn = addKamokuRows(taishoKingakuIndex).BSPLKbn
            addRow.TotalHyoKbn = addKamokuRows(taishoKingakuIndex).TotalHyoKbn
            addRow.TotalLevelKbn = addKamokuRows(taishoKingakuIndex).TotalLevelKbn
            addRow.TotalSeifuKbn = addKamokuRows(taishoKingakuIndex).TotalSeifuKbn
            addRow.ShukeisakiNaibuID = addKamokuRows(taishoKingakuIndex).ShukeisakiNaibuID
        End If

        ' Before summing, each source row's four debit and credit columns for the processed month
        ' are passed through NDec and written back, which changes the shared balance tables owned
        ' by CreateReportData.
        For Each GokeiRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In addKamokuRows
            'MODIFI END 2011/12/09 進捗_連携_自システム_No.24

            If GokeiRow.TotalSeifuKbn.Equals(SeihuKbnM) Then

                ' The factor is 1, and an account whose TotalSeifuKbn is M sets it to
                ' -1. Every amount added below is multiplied
                ' by this current value.
                seifu = -1
            Else
                ' Reset for every account; without it the −1 of one M account would carry over to
                ' every following account.
                seifu = 1
            End If

            '発生額（借方）
            GokeiRow.Item("KarikataHasseiGaku" & tsukisu.ToString & "KessanNashi") = _
                NullReplace.NDec(GokeiRow.Item("KarikataHasseiGaku" & tsukisu.ToString & "KessanNashi"))
            '発生額（貸方）
            GokeiRow.Item("KashikataHasseiGaku" & tsukisu.ToString & "KessanNashi") = _
                NullReplace.NDec(GokeiRow.Item("KashikataHasseiGaku" & tsukisu.ToString & "KessanNashi"))

            '発生額（借方）
            GokeiRow.Item("KarikataHasseiGaku" & tsukisu.ToString) = _
                NullReplace.NDec(GokeiRow.Item("KarikataHasseiGaku" & tsukisu.ToString))
            '発生額（貸方）
            GokeiRow.Item("KashikataHasseiGaku" & tsukisu.ToString) = _
                NullReplace.NDec(GokeiRow.Item("KashikataHasseiGaku" & tsukisu.ToString))

            ' KishuZandaka is added without the sign factor, while every debit, credit, movement
            ' and balance column for 1 to 13, with and without closing entries, is multiplied by
            ' it. For example, two accounts with Zandaka3 of 100 (P) and 30 (M) sum to 70.
            addRow.KishuZandaka += GokeiRow.KishuZandaka
            addRow.KarikataHasseiGaku1KessanNashi += GokeiRow.KarikataHasseiGaku1KessanNashi * seifu
            addRow.KashikataHasseiGaku1KessanNashi += GokeiRow.KashikataHasseiGaku1KessanNashi * seifu
            addRow.HasseiGaku1KessanNashi += GokeiRow.HasseiGaku1KessanNashi * seifu
            addRow.Zandaka1KessanNashi += GokeiRow.Zandaka1KessanNashi * seifu
            addRow.KarikataHasseiGaku2KessanNashi += GokeiRow.KarikataHasseiGaku2KessanNashi * seifu
            addRow.KashikataHasseiGaku2KessanNashi += GokeiRow.KashikataHasseiGaku2KessanNashi * seifu
            addRow.HasseiGaku2KessanNashi += GokeiRow.HasseiGaku2KessanNashi * seifu
            addRow.Zandaka2KessanNashi += GokeiRow.Zandaka2KessanNashi * seifu
            addRow.KarikataHasseiGaku3KessanNashi += GokeiRow.KarikataHasseiGaku3KessanNashi * seifu
            addRow.KashikataHasseiGaku3KessanNashi += GokeiRow.KashikataHasseiGaku3KessanNashi * seifu
            addRow.HasseiGaku3KessanNashi += GokeiRow.HasseiGaku3KessanNashi * seifu
            addRow.Zandaka3KessanNashi += GokeiRow.Zandaka3KessanNashi * seifu
            addRow.KarikataHasseiGaku4KessanNashi += GokeiRow.KarikataHasseiGaku4KessanNashi * seifu
            addRow.KashikataHasseiGaku4KessanNashi += GokeiRow.KashikataHasseiGaku4KessanNashi * seifu
            addRow.HasseiGaku4KessanNashi += GokeiRow.HasseiGaku4KessanNashi * seifu
            addRow.Zandaka4KessanNashi += GokeiRow.Zandaka4KessanNashi * seifu
            addRow.KarikataHasseiGaku5KessanNashi += GokeiRow.KarikataHasseiGaku5KessanNashi * seifu
            addRow.KashikataHasseiGaku5KessanNashi += GokeiRow.KashikataHasseiGaku5KessanNashi * seifu
            addRow.HasseiGaku5KessanNashi += GokeiRow.HasseiGaku5KessanNashi * seifu
            addRow.Zandaka5KessanNashi += GokeiRow.Zandaka5KessanNashi * seifu
            addRow.KarikataHasseiGaku6KessanNashi += GokeiRow.KarikataHasseiGaku6KessanNashi * seifu
            addRow.KashikataHasseiGaku6KessanNashi += GokeiRow.KashikataHasseiGaku6KessanNashi * seifu
            addRow.HasseiGaku6KessanNashi += GokeiRow.HasseiGaku6KessanNashi * seifu
            addRow.Zandaka6KessanNashi += GokeiRow.Zandaka6KessanNashi * seifu
            addRow.KarikataHasseiGaku7KessanNashi += GokeiRow.KarikataHasseiGaku7KessanNashi * seifu
            addRow.KashikataHasseiGaku7KessanNashi += GokeiRow.KashikataHasseiGaku7KessanNashi * seifu
            addRow.HasseiGaku7KessanNashi += GokeiRow.HasseiGaku7KessanNashi * seifu
            addRow.Zandaka7KessanNashi += GokeiRow.Zandaka7KessanNashi * seifu
            addRow.KarikataHasseiGaku8KessanNashi += GokeiRow.KarikataHasseiGaku8KessanNashi * seifu
            addRow.KashikataHasseiGaku8KessanNashi += GokeiRow.KashikataHasseiGaku8KessanNashi * seifu
            addRow.HasseiGaku8KessanNashi += GokeiRow.HasseiGaku8KessanNashi * seifu
            addRow.Zandaka8KessanNashi += GokeiRow.Zandaka8KessanNashi * seifu
            addRow.KarikataHasseiGaku9KessanNashi += GokeiRow.KarikataHasseiGaku9KessanNashi * seifu
            addRow.KashikataHasseiGaku9KessanNashi += GokeiRow.KashikataHasseiGaku9KessanNashi * seifu
            addRow.HasseiGaku9KessanNashi += GokeiRow.HasseiGaku9KessanNashi * seifu
            addRow.Zandaka9KessanNashi += GokeiRow.Zandaka9KessanNashi * seifu
            addRow.KarikataHasseiGaku10KessanNashi += GokeiRow.KarikataHasseiGaku10KessanNashi * seifu
            addRow.KashikataHasseiGaku10KessanNashi += GokeiRow.KashikataHasseiGaku10KessanNashi * seifu
            addRow.HasseiGaku10KessanNashi += GokeiRow.HasseiGaku10KessanNashi * seifu
            addRow.Zandaka10KessanNashi += GokeiRow.Zandaka10KessanNashi * seifu
            addRow.KarikataHasseiGaku11KessanNashi += GokeiRow.KarikataHasseiGaku11KessanNashi * seifu
            addRow.KashikataHasseiGaku11KessanNashi += GokeiRow.KashikataHasseiGaku11KessanNashi * seifu
            addRow.HasseiGaku11KessanNashi += GokeiRow.HasseiGaku11KessanNashi * seifu
            addRow.Zandaka11KessanNashi += GokeiRow.Zandaka11KessanNashi * seifu
            addRow.KarikataHasseiGaku12KessanNashi += GokeiRow.KarikataHasseiGaku12KessanNashi * seifu
            addRow.KashikataHasseiGaku12KessanNashi += GokeiRow.KashikataHasseiGaku12KessanNashi * seifu
            addRow.HasseiGaku12KessanNashi += GokeiRow.HasseiGaku12KessanNashi * seifu
            addRow.Zandaka12KessanNashi += GokeiRow.Zandaka12KessanNashi * seifu
            addRow.KarikataHasseiGaku13KessanNashi += GokeiRow.KarikataHasseiGaku13KessanNashi * seifu
            addRow.KashikataHasseiGaku13KessanNashi += GokeiRow.KashikataHasseiGaku13KessanNashi * seifu
            addRow.HasseiGaku13KessanNashi += GokeiRow.HasseiGaku13KessanNashi * seifu
            addRow.Zandaka13KessanNashi += GokeiRow.Zandaka13KessanNashi * seifu
            addRow.KarikataHasseiGaku1 += GokeiRow.KarikataHasseiGaku1 * seifu
            addRow.KashikataHasseiGaku1 += GokeiRow.KashikataHasseiGaku1 * seifu
            addRow.HasseiGaku1 += GokeiRow.HasseiGaku1 * seifu
            addRow.Zandaka1 += GokeiRow.Zandaka1 * seifu
            addRow.KarikataHasseiGaku2 += GokeiRow.KarikataHasseiGaku2 * seifu
            addRow.KashikataHasseiGaku2 += GokeiRow.KashikataHasseiGaku2 * seifu
            addRow.HasseiGaku2 += GokeiRow.HasseiGaku2 * seifu
            addRow.Zandaka2 += GokeiRow.Zandaka2 * seifu
            addRow.KarikataHasseiGaku3 += GokeiRow.KarikataHasseiGaku3 * seifu
            addRow.KashikataHasseiGaku3 += GokeiRow.KashikataHasseiGaku3 * seifu
            addRow.HasseiGaku3 += GokeiRow.HasseiGaku3 * seifu
            addRow.Zandaka3 += GokeiRow.Zandaka3 * seifu
            addRow.KarikataHasseiGaku4 += GokeiRow.KarikataHasseiGaku4 * seifu
            addRow.KashikataHasseiGaku4 += GokeiRow.KashikataHasseiGaku4 * seifu
            addRow.HasseiGaku4 += GokeiRow.HasseiGaku4 * seifu
            addRow.Zandaka4 += GokeiRow.Zandaka4 * seifu
            addRow.KarikataHasseiGaku5 += GokeiRow.KarikataHasseiGaku5 * seifu
            addRow.KashikataHasseiGaku5 += GokeiRow.KashikataHasseiGaku5 * seifu
            addRow.HasseiGaku5 += GokeiRow.HasseiGaku5 * seifu
            addRow.Zandaka5 += GokeiRow.Zandaka5 * seifu
            addRow.KarikataHasseiGaku6 += GokeiRow.KarikataHasseiGaku6 * seifu
            addRow.KashikataHasseiGaku6 += GokeiRow.KashikataHasseiGaku6 * seifu
            addRow.HasseiGaku6 += GokeiRow.HasseiGaku6 * seifu
            addRow.Zandaka6 += GokeiRow.Zandaka6 * seifu
            addRow.KarikataHasseiGaku7 += GokeiRow.KarikataHasseiGaku7 * seifu
            addRow.KashikataHasseiGaku7 += GokeiRow.KashikataHasseiGaku7 * seifu
            addRow.HasseiGaku7 += GokeiRow.HasseiGaku7 * seifu
            addRow.Zandaka7 += GokeiRow.Zandaka7 * seifu
            addRow.KarikataHasseiGaku8 += GokeiRow.KarikataHasseiGaku8 * seifu
            addRow.KashikataHasseiGaku8 += GokeiRow.KashikataHasseiGaku8 * seifu
            addRow.HasseiGaku8 += GokeiRow.HasseiGaku8 * seifu
            addRow.Zandaka8 += GokeiRow.Zandaka8 * seifu
            addRow.KarikataHasseiGaku9 += GokeiRow.KarikataHasseiGaku9 * seifu
            addRow.KashikataHasseiGaku9 += GokeiRow.KashikataHasseiGaku9 * seifu
            addRow.HasseiGaku9 += GokeiRow.HasseiGaku9 * seifu
            addRow.Zandaka9 += GokeiRow.Zandaka9 * seifu
            addRow.KarikataHasseiGaku10 += GokeiRow.KarikataHasseiGaku10 * seifu
            addRow.KashikataHasseiGaku10 += GokeiRow.KashikataHasseiGaku10 * seifu
            addRow.HasseiGaku10 += GokeiRow.HasseiGaku10 * seifu
            addRow.Zandaka10 += GokeiRow.Zandaka10 * seifu
            addRow.KarikataHasseiGaku11 += GokeiRow.KarikataHasseiGaku11 * seifu
            addRow.KashikataHasseiGaku11 += GokeiRow.KashikataHasseiGaku11 * seifu
            addRow.HasseiGaku11 += GokeiRow.HasseiGaku11 * seifu
            addRow.Zandaka11 += GokeiRow.Zandaka11 * seifu
            addRow.KarikataHasseiGaku12 += GokeiRow.KarikataHasseiGaku12 * seifu
            addRow.KashikataHasseiGaku12 += GokeiRow.KashikataHasseiGaku12 * seifu
            addRow.HasseiGaku12 += GokeiRow.HasseiGaku12 * seifu
            addRow.Zandaka12 += GokeiRow.Zandaka12 * seifu
            addRow.KarikataHasseiGaku13 += GokeiRow.KarikataHasseiGaku13 * seifu
            addRow.KashikataHasseiGaku13 += GokeiRow.KashikataHasseiGaku13 * seifu
            addRow.HasseiGaku13 += GokeiRow.HasseiGaku13 * seifu
            addRow.Zandaka13 += GokeiRow.Zandaka13 * seifu
        Next

        ' ReDim creates a one-element array that holds the summed row.
        ReDim retdata(0)
        retdata(0) = addRow

        Return retdata

    End Function
#End Region

#Region "SelectValeData"
    ''' <summary>
    ''' 出力対象のデータかを判定します。
    ''' </summary>
    ''' <param name="addRow">追加行</param>
    ''' <returns>出力対象ならTrue（全ての金額が0円の行はFalse）</returns>
    Private Function SelectValeData(ByVal addRow As CZaiSankiHikakuSonnekiMeisaiData.C_ZaiSankiHikakuSonnekiMeisaiRow) As Boolean

        ' A missing row is treated as not printable.
        If addRow Is Nothing Then
            Return False
        End If

        ' Only the three term amounts decide; differences and ratios are not considered, and the
        ' values are still in yen at this point.
        If addRow.ZenzenkiKingaku = 0 AndAlso addRow.ZenkiKingaku = 0 AndAlso addRow.ToukiKingaku = 0 Then
            '全て0の場合は、出力対象外
            Return False
        End If

        Return True
    End Function
#End Region

#Region "DeleteSpace（スペース削除）"
    ''' <summary>
    ''' スペース削除
    ''' </summary>
    ''' <param name="target">スペースを削除したい文字列</param>
    ''' <returns>
    ''' 渡された文字列からスペースを削除した文字列を返します。<br></br>
    ''' スペースを含まない場合は、与えられた文字列をそのまま返します。<br></br>
    ''' </returns>
    ''' <remarks>
    ''' 渡された文字列から、全てのスペースを削除します。
    ''' 全てのスペースを削除 。全角・半角は問わない
    ''' </remarks>
    Private Function DeleteSpace(ByVal target As String) As String

        target = target.Replace(" ", "")
        target = target.Replace("　", "")

        Return target

    End Function
#End Region

#Region "SetKasenKbn（明細の加線区分を設定します。）"
    ''' <summary>
    ''' 明細の加線区分を設定します。
    ''' </summary>
    ''' <param name="meisaiData">明細データ</param>
    ''' <returns>明細データ</returns>
    Private Function SetKasenKbn(ByVal meisaiData As CZaiSankiHikakuSonnekiMeisaiData) As CZaiSankiHikakuSonnekiMeisaiData
        ' A single forward pass: a row takes the next row's KasenKbn when that row is in the same
        ' month and has a larger value. Each row is compared with the next row before that row is
        ' itself updated, so a value moves up by one row only: same-month values 0, 0, 2 become 0,
        ' 2, 2.
        Dim count As Integer
        Dim i As Integer
        Dim nextnum As Integer
        ' With an empty table count becomes −1 and the loop does not run.
        count = meisaiData.C_ZaiSankiHikakuSonnekiMeisai.Rows.Count - 1

        For i = 0 To count
            nextnum = i + 1
            ' nextnum <= count keeps the last row from reading past the end, and the Tsukisu test
            ' keeps rows of different months apart.
            If nextnum <= count AndAlso _
                meisaiData.C_ZaiSankiHikakuSonnekiMeisai(i).Tsukisu = meisaiData.C_ZaiSankiHikakuSonnekiMeisai(nextnum).Tsukisu AndAlso _
                meisaiData.C_ZaiSankiHikakuSonnekiMeisai(i).KasenKbn < meisaiData.C_ZaiSankiHikakuSonnekiMeisai(nextnum).KasenKbn Then

                meisaiData.C_ZaiSankiHikakuSonnekiMeisai(i).KasenKbn = meisaiData.C_ZaiSankiHikakuSonnekiMeisai(nextnum).KasenKbn
            End If
        Next

        Return meisaiData

    End Function
#End Region

#Region "GetCheckKingaku（表示確認用金額取得）"
    ''' <summary>
    ''' 表示確認用金額を取得します。
    ''' </summary>
    ''' <param name="zandakaRow">科目残高データ</param>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>表示確認用金額</returns>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' 再現_不具合報告№26　 2012/04/04   前年度区分をとってくるようにする
    ''' </history>
    Private Function GetCheckKingaku(ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer, ByVal kiKbn As ZaiKsConst.kikbn) As Decimal

        ' Amount used only to choose the representative account and term. For earlier terms under
        ' style "0" it is the column 13 value, otherwise the processed month's value, chosen by
        ' mode and closing-entry option like the amount helpers. It stays 0 for unknown modes or
        ' options.
        Dim kingaku As Decimal

        kingaku = 0

        ' Follows the same column rule as MakeKingakuZandakaData, so the check looks at the column
        ' that will be printed for that term; column 13 is read through the typed properties,
        ' month columns by name.
        If m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals(KimatuZandaka) And kiKbn <> ZaiKsConst.KIKBN_TOKI Then

            If m_InputHasseiKbn = RuikeiKbn Then

                If m_InputKessanShiwakeKbn = KessanFukumu Then
                    kingaku = zandakaRow.Zandaka13
                ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                    kingaku = zandakaRow.Zandaka13KessanNashi
                End If

            ElseIf m_InputHasseiKbn = HasseiKbn Then
                If m_InputKessanShiwakeKbn = KessanFukumu Then
                    kingaku = zandakaRow.HasseiGaku13
                ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                    kingaku = zandakaRow.HasseiGaku13KessanNashi
                End If
            End If
        ElseIf m_OutputStyleData.M_ZaiOutputStyle(0).SankiPLZennnenOutput.Equals(ZenNenZenZen) Or kiKbn = ZaiKsConst.KIKBN_TOKI Then

            If m_InputHasseiKbn = RuikeiKbn Then

                If m_InputKessanShiwakeKbn = KessanFukumu Then
                    kingaku = NullReplace.NDec(zandakaRow.Item("Zandaka" & tsukisu.ToString))
                ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                    kingaku = NullReplace.NDec(zandakaRow.Item("Zandaka" & tsukisu.ToString & "KessanNashi"))
                End If

            ElseIf m_InputHasseiKbn = HasseiKbn Then
                If m_InputKessanShiwakeKbn = KessanFukumu Then
                    kingaku = NullReplace.NDec(zandakaRow.Item("HasseiGaku" & tsukisu.ToString))
                ElseIf m_InputKessanShiwakeKbn = KessanFukumuNai Then
                    kingaku = NullReplace.NDec(zandakaRow.Item("HasseiGaku" & tsukisu.ToString & "KessanNashi"))
                End If
            End If
        End If

        Return kingaku

    End Function
#End Region

#Region "GetTaishoKingakuIndex（処理行とするデータのインデックスを取得します）"
    ''' <summary>
    ''' データを表示するインデックスを取得します。
    ''' </summary>
    ''' <param name="zandakaRows">表示するデータの配列</param>
    ''' <returns>表示するデータのインデックス</returns>
    Private Function GetTaishoKingakuIndex(ByVal zandakaRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer, ByVal kiKbn As ZaiKsConst.kikbn) As Integer

        ' Returns the index of the first row whose check amount is not zero, or 0 when none is.
        ' For example, check amounts 0, 0, 500, 30 give 2. An empty array also gives 0, which
        ' SumKamokuDataRow uses only after checking the length.
        Dim ret As Integer

        ret = 0
        '0円以外の値を持つ最初のデータを対象とする（無ければ先頭）
        For i As Integer = 0 To zandakaRows.Length - 1

            If Not GetCheckKingaku(zandakaRows(i), tsukisu, kiKbn) = 0 Then
                ret = i
                Exit For
            End If

        Next

        Return ret

    End Function
#End Region

#Region "GetKamokuHyojiName（科目表示名取得）"

    ''' <summary>
    ''' 科目表示名を取得します。
    ''' </summary>
    ''' <param name="tokiRow">科目残高データ</param>
    ''' <param name="zenkiRow">科目残高データ</param>
    ''' <param name="zenZenkiRow">科目残高データ</param>
    ''' <param name="chyOrder">作成対象行</param>
    ''' <returns>科目表示名</returns>
    ''' <history>
    ''' [ID]     [日時]          [更新内容]
    ''' 再現_不具合報告№26　 2012/04/04   前年度区分をとってくるようにする
    ''' </history>
    Private Function GetKamokuHyojiName(ByVal tokiRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                        ByVal zenkiRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                        ByVal zenZenkiRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                        ByVal chyOrder As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal tsukisu As Integer) As String


        ' The master's name stays the result unless the Select Case below maps the chosen term to
        ' its row.
        Dim name As String = chyOrder.KamokuHyojiName
        Dim ret As String = ""
        Dim kikbn As New ZaiKsConst.kikbn

        kikbn = 0
        ' Among terms with a non-zero check amount, the one whose KamokuCodeChar sorts first under
        ' culture-sensitive String.Compare supplies the name. Ties keep the earlier one in the
        ' order current, previous, two-back. For example, current "5110" and previous "5100", both
        ' non-zero, select the previous row.
        If GetCheckKingaku(tokiRow, tsukisu, ZaiKsConst.KIKBN_TOKI) <> 0 Then
            kikbn = ZaiKsConst.KIKBN_TOKI
            ret = tokiRow.KamokuCodeChar
        End If

        If GetCheckKingaku(zenkiRow, tsukisu, ZaiKsConst.KIKBN_ZENKI) <> 0 Then

            ' An empty ret means no term has been chosen yet, so this term is taken without
            ' comparing codes.
            If ret.Length = 0 Then
                kikbn = ZaiKsConst.KIKBN_ZENKI
                ret = zenkiRow.KamokuCodeChar

            ElseIf 0 < String.Compare(ret, zenkiRow.KamokuCodeChar) Then
                kikbn = ZaiKsConst.KIKBN_ZENKI
                ret = zenkiRow.KamokuCodeChar

            End If

        End If

        If GetCheckKingaku(zenZenkiRow, tsukisu, ZaiKsConst.KIKBN_ZENZENKI) <> 0 Then

            If ret.Length = 0 Then
                kikbn = ZaiKsConst.KIKBN_ZENZENKI
                ret = zenZenkiRow.KamokuCodeChar

            ElseIf 0 < String.Compare(ret, zenZenkiRow.KamokuCodeChar) Then
                kikbn = ZaiKsConst.KIKBN_ZENZENKI
                ret = zenZenkiRow.KamokuCodeChar

            End If

        End If

        ' Maps the chosen term to its summed row, whose name came from that term's representative
        ' account in SumKamokuDataRow.
        Select Case kikbn
            Case ZaiKsConst.KIKBN_TOKI
                name = tokiRow.KamokuHyojiName

            Case ZaiKsConst.KIKBN_ZENKI
                name = zenkiRow.KamokuHyojiName

            Case ZaiKsConst.KIKBN_ZENZENKI
                name = zenZenkiRow.KamokuHyojiName
        End Select

        Return name

    End Function
#End Region

End Class
