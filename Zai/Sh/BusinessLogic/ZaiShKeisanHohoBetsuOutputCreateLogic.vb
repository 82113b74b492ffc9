' Builds the result for the per-calculation-method tax statement from the caller's tax voucher
' totals and tax calculation data. CreateReportData resolves the period from the month-number
' table and converts its start and end dates to Japanese eras. It then records which ZeiritsuKbn
' values occur among non-zero rows under two KazeiKbn filters and passes the eras to
' CreateKeisanHohoBetsuOutputData. The input datasets are put into fields before that call. The
' Finally block disposes or clears most of them, so those fields hold data only while a call is
' running.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports System
Imports System.Collections.Generic
'2017/05/12 Added For (課税仕入・課税標準額に対する消費税額の計算明細書 Start
Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>3%（奇数番号）消費税率区分を表す定数です。2019年9月30日まで</summary>
    Private Const ZeiritsuKbn3Per As String = "1"

    ''' <summary>5%（奇数番号）消費税率区分を表す定数です。2014年3月31日まで</summary>
    Private Const ZeiritsuKbn5Per As String = "2"

    ''' <summary>8%（経過）消費税率区分を表す定数です。2019年9月30日まで</summary>
    Private Const ZeiritsuKbn8Per As String = "3"

    ''' <summary>消費税率（軽減8％）消費税率区分を表す定数です。2019年10月～</summary>
    Private Const ZeiritsuKbnKeigen8Per As String = "4"

    ''' <summary>10%（経過）消費税率区分を表す定数です。2019年10月～</summary>
    Private Const ZeiritsuKbn10Per As String = "5"

    ''' <summary>納付税額計算仮受消費税額中 個別対応方式</summary>
    Private Const KoujoZeigakuCalcKobetsu As String = "1"

    ''' <summary>納付税額計算仮受消費税額中 一括比例配分方式</summary>
    Private Const KoujoZeigakuCalcIkkatsu As String = "2"

    ''' <summary>納付税額計算仮受消費税額中 全額控除</summary>
    Private Const KoujoZeigakuCalcZengaku As String = "3"

    ''' <summary>仮払消費税額等の計算方法 積上げ計算方法</summary>
    Private Const ShohizeiCalcMethodKbnTsumiage As String = "0"

    ''' <summary>仮払消費税額等の計算方法 売上税額の積上げによる計算方法</summary>
    Private Const ShohizeiCalcMethodKbnUriageTsumiage As String = "1"

    ''' <summary>仮払消費税額等の計算方法 合計による計算方法</summary>
    Private Const ShohizeiCalcMethodKbnGokei As String = "2"

    ''' <summary>仮払消費税額等の計算方法 売上税額の合計による計算方法</summary>
    Private Const ShohizeiCalcMethodKbnUriageGokei As String = "3"

    ''' <summary>
    ''' These strings match the amount column names used in the RowFilter expressions below,
    ''' including the spelling SonotaKingakku, so a rename must change both places.
    ''' </summary>
    Private Const ColumnNameA As String = "ZeikomiKingaku"
    Private Const ColumnNameB As String = "ZeinukiKingaku"
    Private Const ColumnNameC As String = "ZeigakuKingaku"
    Private Const ColumnNameF As String = "SonotaKingakku"

    '課税区分の定数
    ''' <summary>課税売上</summary>
    Private Const KazeiKbnKazeiUriage6Shu As String = "10, 11, 12, 13, 14, 15, 16"
    ''' <summary>対価返還売上</summary>
    Private Const KazeiKbnTaikaHenkan As String = "20, 21, 22, 23, 24, 25"

    ''' <summary>課税区分:対価返還売上(6.24%増設後)</summary>
    Private Const KazeiKbnTaikaHenkan6Shu As String = "20, 21, 22, 23, 24, 25, 26"

    ''' <summary>輸出売上</summary>
    Private Const KazeiKbnYushutsuUriage As String = "30"
    ''' <summary>対価返還輸出売上</summary>
    Private Const KazeiKbnTaikaHenkanYushutsuUriage As String = "31"
    ''' <summary>輸出非課税売上</summary>
    Private Const KazeiKbnYushutsuUriageHikazeiShisan As String = "32"
    ''' <summary>対価返還輸出・非課税</summary>
    Private Const KazeiKbnTaikaHenkanHikazeiYushutsu As String = "33"
    ''' <summary>非課税売上</summary>
    Private Const KazeiKbnHikazeiUriage As String = "34"
    ''' <summary>対価返還非課税売上</summary>
    Private Const KazeiKbnTaikaHenkanHikazeiUriage As String = "35"
    ''' <summary>有価証券譲渡</summary>
    Private Const KazeiKbnYukashokenJoto As String = "36"

    ''' <summary>課税仕入</summary>
    Private Const KazeiKbnKazeiShiireKazeiUriageShiire As String = "40"

    ''' <summary>課税仕入:(8%分)返還取引</summary>
    Private Const KazeiKbnTaikaHenkanKazeiUriageShiire As String = "41"

    ''' <summary>課税仕入:特定課税仕入</summary>
    Private Const KazeiKbnKazeiUriageTokuteiKazeiShiire As String = "42"

    ''' <summary>課税仕入:特定課税仕入の返還取引</summary>
    Private Const KazeiKbnKazeiUriageTokuteiKazeiShiireHenkan As String = "43"

    ''' <summary>課税仕入:電気通信利用役務の提供</summary>
    Private Const KazeiKbnKazeiUriageDenkiTsushinEkimu As String = "44"

    ''' <summary>課税仕入:(6.24%引上げ後分)課税貨物に係る消費税額</summary>
    Private Const KazeiKbnKazeiKamotsuKazeiUriageShiire As String = "45"

    ''' <summary>課税仕入:(8%分)課税貨物に係る消費税額</summary>
    Private Const KazeiKbnKazeiUriageKazeiKamotsuKokuzei As String = "46"

    ''' <summary>非課税仕入</summary>
    Private Const KazeiKbnKazeiShiireHikazeiUriageShiire As String = "50"

    ''' <summary>(8%分)非課税仕入に係る対価の返還等</summary>
    Private Const KazeiKbnTaikaHenkanHikazeiUriageShiire As String = "51"

    ''' <summary>非課税仕入:特定課税仕入</summary>
    Private Const KazeiKbnHiKazeiUriageTokuteiKazeiShiire As String = "52"

    ''' <summary>非課税仕入:特定課税仕入の返還取引</summary>
    Private Const KazeiKbnHiKazeiUriageTokuteiKazeiShiireHenkan As String = "53"

    ''' <summary>非課税仕入:電気通信利用役務の提供</summary>
    Private Const KazeiKbnHiKazeiUriageDenkiTsushinEkimu As String = "54"

    ''' <summary>非課税仕入:(6.24%引上げ後分)課税貨物に係る消費税額</summary>
    Private Const KazeiKbnKazeiKamotsuHiKazeiUriageShiire As String = "55"

    ''' <summary>共通仕入</summary>
    Private Const KazeiKbnKazeiShiireKazeiHikazeiUriage As String = "60"

    ''' <summary>(8%分)共通仕入に係る対価の返還等</summary>
    Private Const KazeiKbnTaikaHenkanKazeiHikazeiUriage As String = "61"

    ''' <summary>共通仕入:特定課税仕入</summary>
    Private Const KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiire As String = "62"

    ''' <summary>共通仕入:特定課税仕入の返還取引</summary>
    Private Const KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiireHenkan As String = "63"

    ''' <summary>共通仕入:電気通信利用役務の提供</summary>
    Private Const KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu As String = "64"

    ''' <summary>共通仕入:(6.24%引上げ後分)課税貨物に係る消費税額</summary>
    Private Const KazeiKbnKazeiKamotsuKazeiHikazeiUriage As String = "65"

    ''' <summary>共通仕入:(8%分)課税貨物に係る消費税額</summary>
    Private Const KazeiKbnKazeiHikazeiKyotsuKamotsuKokuzei As String = "66"

    ''' <summary>課税売上・貸倒</summary>
    Private Const KazeiKbnKazeiUriageKashiDaoreSonshitsu As String = "70"

    ''' <summary>(内)棚卸資産に係る消費税額 課税売上対応分</summary>
    Private Const KazeiKbnTanaoroshiKazei As String = "74"
    ''' <summary>(内)棚卸資産に係る消費税額 非課税売上対応分</summary>
    Private Const KazeiKbnTanaoroshiHiKazei As String = "75"
    ''' <summary>(内)棚卸資産に係る消費税額 課税売上割合変動時</summary>
    Private Const KazeiKbnTanaoroshiKazeiHikazei As String = "76"

    '''<summary>課税区分:課税仕入(80％による計算分)</summary>
    Private Const KazeiKbnKazeiShiire80hikae As String = "140"
    '''<summary>課税区分:(8%分)返還取引(80％による計算分)</summary>
    Private Const KazeiKbnTaikaHenkan80hikae As String = "141"
    ''' <summary>課税区分:非課税仕入(80%による計算分)</summary>
    Private Const KazeiKbnKazeiShiireHikazei80hikae As String = "150"
    ''' <summary>課税区分:(8%分)非課税仕入に係る対価の返還等(80%による計算分)</summary>
    Private Const KazeiKbnTaikaHenkanHikazeiUriageShiire80hikae As String = "151"
    '''<summary>課税区分:共通仕入(80%による計算分)</summary>
    Private Const KazeiKbnKazeiShiireKazeiHikazeiUriage80hikae As String = "160"
    ''' <summary>課税区分:(8%分)共通仕入に係る対価の返還等(80%による計算分)</summary>
    Private Const KazeiKbnTaikaHenkanKazeiHikazeiUriage80hikae As String = "161"
    '''<summary>課税区分:課税仕入(8割改正以後)</summary>
    Private Const KazeiKbnKazeiShiire50hikae As String = "240"
    '''<summary>課税区分:(8%分)返還取引（8割改正以後）</summary>
    Private Const KazeiKbnTaikaHenkan50hikae As String = "241"
    ''' <summary>課税区分:非課税仕入（8割改正以後）</summary>
    Private Const KazeiKbnKazeiShiireHikazei50hikae As String = "250"
    ''' <summary>課税区分:(8%分)非課税仕入（8割改正以後）に係る対価の返還等</summary>
    Private Const KazeiKbnTaikaHenkanHikazeiUriageShiire50hikae As String = "251"
    ''' <summary>課税区分:共通仕入(8割改正以後)</summary>
    Private Const KazeiKbnKazeiShiireKazeiHikazeiUriage50hikae As String = "260"
    ''' <summary>課税区分:(8%分)共通仕入に係る対価の返還等(8割改正以後)</summary>
    Private Const KazeiKbnTaikaHenkanKazeiHikazeiUriage50hikae As String = "261"

    '2019/07/07 Added For (令和元年10月の消費税率及び地方消費税率の引上げ等に伴う申告書改正)
    Private Const ShinkokushoYoshikiKbn0 As String = "0"
    Private Const ShinkokushoYoshikiKbn1 As String = "1"
    Private Const ShinkokushoYoshikiKbn2 As String = "2"
    Private Const ShinkokushoYoshikiKbn3 As String = "3"
    Private Const ShinkokushoYoshikiKbn4 As String = "4"
    Private Const ShinkokushoYoshikiKbn6 As String = "6"

#Region "OLD COMMENT"
    '地方消費税額 再計算CASE①の各パターン判定値
    Private chihoShohizeiReCalc1 As Decimal() = {0, 0, 1, 17, 22}
    '地方消費税額 再計算CASE②の各パターン判定値
    Private chihoShohizeiReCalc2 As Decimal() = {0, 0, 4, 63, 78}
#End Region

    ''' <summary>
    ''' These constants store the names as plain strings, so each must match its target name
    ''' character for character, including the underscore in forms such as Fhyo2_2.
    ''' </summary>
    Private Const TableNameV272Fhyo1Ippan As String = "T_ShzV272Fhyo1Ippan"
    Private Const TableNameV272Fhyo22Ippan As String = "T_ShzV272Fhyo2_2Ippan"
    Private Const TableNameV272ShinkokushoIppan As String = "T_ShzV272ShinkokushoIppan"
    Private Const TableName10PerShinkokushoIppan As String = "T_Shz10PerShinkokushoIppan"
    Private Const TableName10PerShinkokushoKani As String = "T_Shz10PerShinkokushoKani"
    Private Const TableName10PerFhyo21Ippan As String = "T_Shz10PerFhyo2_1Ippan"
    Private Const TableName10PerFhyo22Ippan As String = "T_Shz10PerFhyo2_2Ippan"
    Private Const TableNameVR051ShinkokushoIppan As String = "T_ShzVR051ShinkokushoIppan"
    Private Const TableNameVR051ShinkokushoKani As String = "T_ShzVR051ShinkokushoKani"
    Private Const TableNameVR051Fhyo21Ippan As String = "T_ShzVR051Fhyo2_1Ippan"
    Private Const TableNameVR051Fhyo22Ippan As String = "T_ShzVR051Fhyo2_2Ippan"

    Private Const TableName10PerFhyo11Ippan As String = "T_Shz10PerFhyo1_1Ippan"
    Private Const TableName10PerFhyo12Ippan As String = "T_Shz10PerFhyo1_2Ippan"

    Private Const TableName10PerFhyo41Kani As String = "T_Shz10PerFhyo4_1Kani"
    Private Const TableName10PerFhyo42Kani As String = "T_Shz10PerFhyo4_2Kani"

    ''' <summary>
    ''' CreateReportData fills these fields. Its Finally block disposes and clears the first three
    ''' and sets shohizeiCalcInfoData to Nothing. zaiDivideVR051CalcDs is not cleared and keeps the
    ''' last caller's object after the call.
    ''' </summary>
    Private komonsakiInfoDs As CmmKomonsakiInfoData
    Private basicInfoDs As ZaiBasicInfoData
    Private totalShohizeiDenpyoKekkaDs As CZaiTotalShohizeiDenpyoKekkaInfoData
    Private shohizeiCalcInfoData As ZaiShShohizeiCalcInfoData
    Private zaiDivideVR051CalcDs As CZaiDivideVR051CalcData

    '2019/10/17 Added For (消費税法施行規則第22条第2項の規定に基づく付表（80％による計算の特例が適用される課税期間用）の追加)
    '消費税率区分の定数
    ''' <summary>各金額列の値</summary>
    Private zeiritsuKbnList As String() = {"1", "2", "3"}

    ''' <summary>各金額列の計算式</summary>
    Private zeiritsuCalc1 As Decimal() = {3, 4, 6.3}
    ''' <summary>
    ''' Each array is parallel to zeiritsuKbnList, so index i belongs to ZeiritsuKbn i+1. In every
    ''' column, the third value equals the first divided by (second minus 100), and the fourth
    ''' equals the first divided by 100. For example, "3" gives 6.3 / (108 - 100) = 0.7875 and 6.3 /
    ''' 100 = 0.063.
    ''' </summary>
    Private zeiritsuCalc2 As Decimal() = {103, 105, 108}
    Private zeiritsuCalc3 As Decimal() = {1, 0.8, 0.7875}
    Private zeiritsuCalc4 As Decimal() = {0.03, 0.04, 0.063}

    '消費税率区分の定数(軽減を含む改正によるもの)
    ''' <summary>各金額列の値（軽減を含む改正以後)</summary>
    Private zeiritsuKbnList10Per As String() = {"1", "2", "3", "4", "5"}

    ''' <summary>各金額列の計算式（軽減を含む改正以後)</summary>
    Private zeiritsuCalc10Per1 As Decimal() = {3, 4, 6.3, 6.24, 7.8}
    ''' <summary>
    ''' These arrays are parallel to zeiritsuKbnList10Per and follow the same arithmetic as the
    ''' three-column arrays. For example, "4" gives 6.24 / 8 = 0.78, and "5" gives 7.8 / 10 = 0.78
    ''' and 7.8 / 100 = 0.078.
    ''' </summary>
    Private zeiritsuCalc10Per2 As Decimal() = {103, 105, 108, 108, 110}
    Private zeiritsuCalc10Per3 As Decimal() = {1, 0.8, 0.7875, 0.78, 0.78}
    Private zeiritsuCalc10Per4 As Decimal() = {0.03, 0.04, 0.063, 0.0624, 0.078}

    Private m_ShinkokushoYoshikiKbn As String
    ''' <summary>
    ''' CreateReportData fills both lists with distinct ZeiritsuKbn strings. Nothing here clears
    ''' them, so a second call on the same instance appends to the values left from the first.
    ''' </summary>
    Private isTaxHonsoku As List(Of String) = New List(Of String)
    Private isTaxKani As List(Of String) = New List(Of String)

    '2019/11/13 Added For (施行日以降の経過措置分集計（R1年10月以降に行われた取引）)
    Private m_ZeigakuListHenkantoTaikaR01October As Dictionary(Of String, Decimal) = New Dictionary(Of String, Decimal)(zeiritsuKbnList10Per.Length)
    ''' <summary>
    ''' The length of zeiritsuKbnList10Per (5) only sets the initial capacity. The dictionaries
    ''' start empty, and the field initializers run in declaration order, so the list is already set
    ''' when this runs.
    ''' </summary>
    Private m_ZeigakuListKashidaoreSonshitsuR01October As Dictionary(Of String, Decimal) = New Dictionary(Of String, Decimal)(zeiritsuKbnList10Per.Length)

    '2025/09/04 Added For (法改正（令和7年度税制改正）対応) Start
    '消費税率区分の定数(軽減を含む改正によるもの)
    ''' <summary>各金額列の値（軽減を含む改正以後)</summary>
    Private zeiritsuKbnListVR051 As String() = {"1", "2", "3", "4", "5"}
    ''' <summary>各金額列の計算式（軽減を含む改正以後)</summary>
    Private zeiritsuCalcVR051x1 As Decimal() = {3, 4, 6.3, 6.24, 7.8}
    ''' <summary>
    ''' These values are the same as zeiritsuCalc10Per1 and zeiritsuCalc10Per2. The two dictionaries
    ''' below are sized from zeiritsuKbnListVR051, which is declared above them.
    ''' </summary>
    Private zeiritsuCalcVR051x2 As Decimal() = {103, 105, 108, 108, 110}
    Private m_ZeigakuListHenkantoTaikaR05October As Dictionary(Of String, Decimal) = New Dictionary(Of String, Decimal)(zeiritsuKbnListVR051.Length)
    Private m_ZeigakuListKashidaoreSonshitsuR05October As Dictionary(Of String, Decimal) = New Dictionary(Of String, Decimal)(zeiritsuKbnListVR051.Length)
    '2025/09/04 Added For (法改正（令和7年度税制改正）対応) End

#Region "パブリックメソッド"
    ''' <summary>
    ''' The start and end rows set these fields. The Finally block does not reset them, so they keep
    ''' the last dates found.
    ''' </summary>
    Private fromTsukisuDate As DateTime
    Private toTsukisuDate As DateTime

    ''' <summary>
    ''' tsukisuFrom and tsukisuTo are matched against the Tsukisu column of the month table. The
    ''' method always returns a result object. When either month has no matching row,
    ''' ShKeisanHohoBetsuOutputDs is left unset.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal totalShohizeiDenpyoKekkaInfoDs As CZaiTotalShohizeiDenpyoKekkaInfoData, ByVal shShohizeiCalcInfoData As ZaiShShohizeiCalcInfoData, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData) As ZaiShKeisanHohoBetsuOutputResultData
        ' The result is created before the Try so that every exit path returns this one object.
        Dim ShKeisanHohoBetsuOutputResultData As New ZaiShKeisanHohoBetsuOutputResultData

        ' The lookups below run inside the Try, so the Finally disposes whatever they returned
        ' even if a later step throws.
        Try
            komonsakiInfoDs = (New ZaiFwKomonsakiInfoLogic).GetKomonsakiInfoData(userContext)
            basicInfoDs = (New ZaiFwBasicInfoLogic).GetBasicInfoData(userContext)

            '出力項目設定情報を取得する
            ' 2024/03/04 Added For (2023年度税制改正対応) Start
            '1.共通入力情報.出力項目設定を取得する
            'Logicインスタンスを作成する
            Dim zaiFwLogic As ZaiFwEditBaseLogic = New ZaiFwEditBaseLogic()
            ' The output style is set before the month checks, so an early return still carries
            ' it.
            ShKeisanHohoBetsuOutputResultData.OutputStyleDs = zaiFwLogic.GetOutputStyle(userContext)

            Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
            Dim tsukisuDs As CZaiTsukisuData = tsukisuLogic.GetTsukiInfo(userContext, 1)

            Dim dateUtility As New DateUtil

            ' Only rows with KiKbn = 1 and YukoKbn = True count. When several rows match, only the
            ' first is used.
            Dim tsukisuRows As CZaiTsukisuData.C_ZaiTsukisuRow() = DirectCast(tsukisuDs.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND KiKbn = 1 AND YukoKbn = True", tsukisuFrom)), CZaiTsukisuData.C_ZaiTsukisuRow())

            ' A missing start row ends the method here. The caller's voucher dataset has not been
            ' assigned to its field yet, so the Finally does not dispose it on this path.
            If tsukisuRows.Length = 0 Then
                Return ShKeisanHohoBetsuOutputResultData
            End If

            ' The start of the period comes from KikanFrom of the start row. For example,
            ' tsukisuFrom = 1 and tsukisuTo = 12 span from month 1's KikanFrom to month 12's
            ' KikanTo.
            Dim japaneseEraFrom As JapaneseEra = dateUtility.ToJapaneseEra(tsukisuRows(0).KikanFrom)
            ' 2024/04/12 Added For (2023年度税制改正対応) Start
            Me.fromTsukisuDate = tsukisuRows(0).KikanFrom

            ' The same filter is reused for the end month, and the array variable is overwritten.
            ' The start date has already been copied out of the first result.
            tsukisuRows = DirectCast(tsukisuDs.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND KiKbn = 1 AND YukoKbn = True", tsukisuTo)), CZaiTsukisuData.C_ZaiTsukisuRow())

            If tsukisuRows.Length = 0 Then
                Return ShKeisanHohoBetsuOutputResultData
            End If

            ' The end of the period comes from KikanTo, not KikanFrom, so the range covers the
            ' whole of the last month.
            Dim japaneseEraTo As JapaneseEra = dateUtility.ToJapaneseEra(tsukisuRows(0).KikanTo)
            ' 2024/04/12 Added For (2023年度税制改正対応) Start
            Me.toTsukisuDate = tsukisuRows(0).KikanTo

            ' These assignments run only after both month rows are found. From this point the
            ' Finally disposes the caller's dataset, so the caller must not use it after the call
            ' returns.
            totalShohizeiDenpyoKekkaDs = totalShohizeiDenpyoKekkaInfoDs
            Me.zaiDivideVR051CalcDs = zaiDivideVR051CalcData
            '消費税計算種別が【経過措置計算額】以外で動作する
            Dim tmpView As DataView = totalShohizeiDenpyoKekkaDs.C_ZaiTotalShohizeiDenpyoKekkaInfo.DefaultView

            ' RowFilter is set on the table's DefaultView, which is shared with other users of the
            ' table, and the second filter below replaces this one. This filter drops KazeiKbn 0,
            ' 30 to 36, 72 and 80 to 82. It also drops any row whose six amount columns are all
            ' zero.
            tmpView.RowFilter = "KazeiKbn not in (0,30,31,32,33,34,35,36,72,80,81,82) and not (ZeikomiKingaku=0 and ZeinukiKingaku=0 and ZeigakuKingaku=0 and FurikaegozeinukiKingaku=0 and FurikaeshohizeiKingaku=0 and SonotaKingakku=0)"
            ' ToTable with distinct set to True returns one row per ZeiritsuKbn. For example,
            ' filtered rows with 3, 3 and 4 add "3" and "4" once each.
            For Each row As DataRow In tmpView.ToTable("ZeiritsuKbn", True, "ZeiritsuKbn").Rows
                isTaxHonsoku.Add(Framework.Library.NullReplace.NStr(row("ZeiritsuKbn")))
            Next

            ' This filter keeps only the sales and sales-return codes 10 to 16 and 20 to 26, plus
            ' 37 and 70. It uses the same all-zero exclusion as the first filter.
            tmpView.RowFilter = "KazeiKbn in(10,11,12,13,14,15,16,20,21,22,23,24,25,26,37,70) and not (ZeikomiKingaku=0 and ZeinukiKingaku=0 and ZeigakuKingaku=0 and FurikaegozeinukiKingaku=0 and FurikaeshohizeiKingaku=0 and SonotaKingakku=0)"
            ' The ZeiritsuKbn values are collected the same distinct way into isTaxKani. A rate
            ' can appear in both lists, because the first filter also keeps codes 10 to 26.
            For Each row As DataRow In tmpView.ToTable("ZeiritsuKbn", True, "ZeiritsuKbn").Rows
                isTaxKani.Add(Framework.Library.NullReplace.NStr(row("ZeiritsuKbn")))
            Next
            tmpView.Dispose()

            ' This field is set only just before the call that builds the output, and the Finally
            ' clears it.
            shohizeiCalcInfoData = shShohizeiCalcInfoData

            ' Only the eras and the VR051 data are passed as arguments. The voucher totals,
            ' calculation data and list contents are already held in fields at this point.
            ShKeisanHohoBetsuOutputResultData.ShKeisanHohoBetsuOutputDs = Me.CreateKeisanHohoBetsuOutputData(japaneseEraFrom, japaneseEraTo, zaiDivideVR051CalcData)

        Finally
            ' Each dataset is disposed and then set to Nothing, so a later call on the same
            ' instance does not find an already-disposed object in the field.
            If Not komonsakiInfoDs Is Nothing Then
                komonsakiInfoDs.Dispose()
                komonsakiInfoDs = Nothing
            End If

            If Not basicInfoDs Is Nothing Then
                basicInfoDs.Dispose()
                basicInfoDs = Nothing
            End If

            ' This disposes the dataset the caller passed in, once it has been stored in the
            ' field.
            If Not totalShohizeiDenpyoKekkaDs Is Nothing Then
                totalShohizeiDenpyoKekkaDs.Dispose()
                totalShohizeiDenpyoKekkaDs = Nothing
            End If

            ' The calculation data is only dereferenced, not disposed, so the caller's object
            ' remains usable.
            shohizeiCalcInfoData = Nothing
        End Try

        ' The Return runs after the Finally. If anything in the Try throws, the exception
        ' propagates and nothing is returned.
        Return ShKeisanHohoBetsuOutputResultData
    End Function
#End Region

#Region "プライベートメソッド"

#End Region
End Class
'2017/05/12 Added For (課税仕入・課税標準額に対する消費税額の計算明細書 End
