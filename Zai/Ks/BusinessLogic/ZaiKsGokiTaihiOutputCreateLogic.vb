' Builds the data for a five-period comparison report with one header row and a set of detail rows
' per processing month. OutputKbn picks the statement: kind 1 prints HyoKbn 1 and 2 order rows and
' uses the assets total as the ratio denominator, and kind 2 prints HyoKbn 3 to 5 rows and uses a
' receivables total. CreateReportData loads the style, order, headcount, balance and month tables
' once, then for each month fills per-period dates, headcounts and denominators, writes a header
' through MakeHeaderData, and turns each printable order row into a detail row through
' MakeMeisaiData. Order rows sharing a line are summed by SumKamokuDataRow, and signs are flipped
' by SetKamokuSeifuKbn, SetSeihuKbnData and each order row's SeifuKbn. The field m_OutputStyleData
' is set at the start of CreateReportData and read later by GetCheckKingaku, so name selection
' depends on that order of calls; SetKasenKbn then adjusts neighbouring detail rows before the
' result is returned.
Option Explicit On
Option Strict On

Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess
Imports System.Data.SqlClient

''' <summary>
''' 期末貸借対照表・事業活動収支計算書作成クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKsGokiTaihiOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数"
    ''' <summary>帳票番号</summary>
    Const ChohyoNumber As Integer = 1

    ''' <summary>出力区分</summary>
    ''' <remarks>
    ''' 1:貸借対照表
    ''' 2:事業活動収支計算書
    ''' </remarks>
    Const OutputTaishakuKbn As Integer = 1
    ''' <summary>
    ''' Output kind decides which order rows are printed (HyoKbn 1 and 2 for kind 1, HyoKbn 3 to 5
    ''' for kind 2), which of the BS or PL output-style settings are read, and which total account
    ''' serves as the composition-ratio denominator.
    ''' </summary>
    Const OutputSonekiKbn As Integer = 2

    ''' <summary>決算仕訳計上区分</summary>
    ''' <remarks>
    ''' 0:計上しない
    ''' 1:計上する
    ''' </remarks>
    Const KessanFukumu As Integer = 1
    ''' <summary>
    ''' KessanShiwakeKbn picks the balance column family: 1 reads ZandakaN and 0 reads
    ''' ZandakaNKessanNashi. Any other value matches neither branch in the amount readers, so they
    ''' return the Decimal default of 0.
    ''' </summary>
    Const KessanFukumuNai As Integer = 0

    ''' <summary>金額単位区分</summary>
    ''' <remarks>
    ''' 0:円
    ''' 1:千円
    ''' </remarks>
    Const YenKbn As Integer = 0
    ''' <summary>
    ''' KingakuTanni 1 makes CreateReportData divide the period amounts and the change amount by
    ''' 1000 through SetSenTaniKingaku and makes MakeHeaderData print the 千円 unit; 0 keeps yen
    ''' amounts unchanged.
    ''' </summary>
    Const SenYenKbn As Integer = 1

    ''' <summary>金額単位</summary>
    Const Yen As String = "円"
    Const SenYen As String = "千円"

    ''' <summary>前年度前々年度処理区分</summary>
    ''' <remarks>
    ''' 0:決算残高
    ''' 1:『処理対象月』期
    ''' </remarks>
    Const KimatuZandakaKbn As String = "0"
    ''' <summary>
    ''' ZennnenOutput setting: with "0" the four earlier periods read month 13, the period-end
    ''' column, while the current period reads the processing month; with "1" every period, current
    ''' and earlier, reads the processing month.
    ''' </summary>
    Const ZenNenZenZenKbn As String = "1"

    ''' <summary>前年度前々年度処理</summary>
    Const KimatuZandaka As String = "期末累計"
    ''' <summary>
    ''' Monthly headings are built as the calendar month of the processing month's end date followed
    ''' by this text, so a date in June produces the heading 6月期.
    ''' </summary>
    Const ZenNenZenZen As String = "月期"

    ''' <summary>期区分インデックス</summary>
    Const Toki As Integer = 0
    ''' <summary>
    ''' Indexes into every five-element per-period array: index 0 is the current period and KiKbn 1,
    ''' index n is n periods back and KiKbn n + 1. The report prints these columns in reverse,
    ''' oldest first.
    ''' </summary>
    Const Kimae1 As Integer = 1
    Const Kimae2 As Integer = 2
    Const Kimae3 As Integer = 3
    Const Kimae4 As Integer = 4

    ''' <summary>括弧区分</summary>
    ''' <remarks>
    '''     "0":なし
    '''     "1":大（【】）
    '''     "2":中〔〕
    '''     "3":小（）
    ''' </remarks>
    Const NameKakkoKbnNashi As String = "0"
    Const NameKakkoKbnDai As String = "1"
    Const NameKakkoKbnTyu As String = "2"
    ''' <summary>
    ''' NameKakkoKbn selects the bracket pair MakeMeisaiData writes into Kakko1 and Kakko2 around
    ''' the line name; a value outside "0" to "3" leaves both fields unassigned.
    ''' </summary>
    Const NameKakkoKbnSho As String = "3"

    ''' <summary>名称区分</summary>
    ''' <remarks>
    '''     "0":本表の科目名称に連動する
    '''     "1":指定した表示名称を表示する
    ''' </remarks>
    Const NameKbnJido As String = "0"
    ''' <summary>
    ''' NameKbn "0" takes the name from the balance rows (account lines) or from GokeiHyojiName
    ''' (total lines); "1" takes ShiteiHyojiNameH from the order row for both kinds of line.
    ''' </summary>
    Const NameKbnShitei As String = "1"

    ''' <summary>行区分</summary>
    ''' <remarks>
    '''      "0":科目行
    '''      "2":合計行
    ''' </remarks>
    Const GyoKbnKamoku As String = "0"
    ''' <summary>
    ''' GyoKbnGokei is also compared with the basic info's GyoshuKbn to decide which receivables
    ''' total becomes the denominator for output kind 2.
    ''' </summary>
    Const GyoKbnGokei As String = "2"

    ''' <summary>要素識別ID</summary>
    Const Shisan As String = "Shisan"        ' 資産
    Const JunUriage As String = "JunUriage"  ' 純売掛金
    ''' <summary>
    ''' Element identifiers passed to GetGokeiKamokuDataByYosoShikibetsuID to find total accounts;
    ''' JunUriageKei is used when GyoshuKbn is "2", JunUriage for every other GyoshuKbn.
    ''' </summary>
    Const JunUriageKei As String = "JunUriageKei"  ' 純売掛金計

    ''' <summary>勘定科目集計符号区分</summary>
    Const SeihuKbnP As String = "P"
    ''' <summary>
    ''' Sign class: "M" negates amounts in MakeMeisaiData, GetKoseihiBunbo and SetSeihuKbnData;
    ''' every other value, including "P" and the defaults used when no order row matches, leaves
    ''' amounts unchanged.
    ''' </summary>
    Const SeihuKbnM As String = "M"

    ''' <summary>残高</summary>
    Const Zandaka As String = "Zandaka"

    ''' <summary>発生額</summary>
    Const HasseiGaku As String = "HasseiGaku"

    ''' <summary>借方発生額</summary>
    Const KarikataHasseiGaku As String = "KarikataHasseiGaku"

    ''' <summary>貸方発生額</summary>
    Const KashikataHasseiGaku As String = "KashikataHasseiGaku"

    ''' <summary>決算なし</summary>
    Const KessanNashi As String = "KessanNashi"

    ''' <summary>推移基準年度</summary>
    Const SuseiKijunZenNen As String = "0"
    ''' <summary>
    ''' SuseiKijunNen picks the base column for trend ratios: "0" the previous period (Kingaku4),
    ''' "1" two back (Kingaku3), "2" three back (Kingaku2), "3" four back (Kingaku1). Any other
    ''' value leaves the base at 0, and every trend ratio becomes 0.
    ''' </summary>
    Const SuseiKijunZenZenNen As String = "1"
    Const SuseiKijunSanNenMae As String = "2"
    Const SuseiKijunYoNenMae As String = "3"
#End Region

    ''' <summary>出力形式データ</summary>
    Private m_OutputStyleData As ZaiOutputStyleData = New ZaiOutputStyleData

    ''' <summary>
    ''' 期末貸借対照表・事業活動収支計算書作成
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="gokiTaihiInputData"></param>
    ''' <returns>
    ''' 戻り値：期末貸借対照表・事業活動収支計算書のデータセット(全データ)
    ''' </returns>
    ''' <remarks>
    ''' </remarks>
    Public Function CreateReportData( _
        ByVal userContext As UserContextData, _
        ByVal gokiTaihiInputData As ZaiKsGokiTaihiInputData _
        ) As ZaiKsGokiTaihiOutputResultData

        ' 結果用DataSet
        Dim gokiTaihiOutputResultData As New ZaiKsGokiTaihiOutputResultData

        ' ヘッダーデータ
        Dim gokiTaihiHeaderData As New CZaiGokiTaihiHeaderData
        Dim gokiTaihiHeaderRow As CZaiGokiTaihiHeaderData.C_ZaiGokiTaihiHeaderRow

        ' 明細データ
        Dim gokiTaihiMeisaiData As New CZaiGokiTaihiMeisaiData
        Dim gokiTaihiMeisaiRow As CZaiGokiTaihiMeisaiData.C_ZaiGokiTaihiMeisaiRow

        ' 出力形式データ取得
        Dim zaiOutputStyleDac As New ZaiOutputStyleDac
        ' Only the first style row is read anywhere in this class. This assignment fills the field
        ' that GetCheckKingaku reads during detail building, so it has to happen before any detail
        ' row is made.
        m_OutputStyleData = CType(zaiOutputStyleDac.SelectInfo( _
                                userContext.JimushoID _
                                , userContext.Komonsaki.NaibuID _
                                , Nothing _
                                , Nothing _
                                , 0 _
                            ), ZaiOutputStyleData)

        ' 前年度前々年度出力区分・推移基準年度
        Dim outputStyleSuseiKijunNen As String
        Dim outputStyleZennnenOutput As String
        ' The ZennnenOutput and SuseiKijunNen settings come from the BS columns for kind 1 and the
        ' PL columns for kind 2. The per-month steps call Equals on outputStyleZennnenOutput, so
        ' they rely on OutputKbn being one of these two kinds.
        If gokiTaihiInputData.OutputKbn = OutputTaishakuKbn Then
            outputStyleZennnenOutput = m_OutputStyleData.M_ZaiOutputStyle(0).GokiBSZennnenOutput
            outputStyleSuseiKijunNen = m_OutputStyleData.M_ZaiOutputStyle(0).GokiBSSuseiKijunNen
        ElseIf gokiTaihiInputData.OutputKbn = OutputSonekiKbn Then
            outputStyleZennnenOutput = m_OutputStyleData.M_ZaiOutputStyle(0).GokiPLZennnenOutput
            outputStyleSuseiKijunNen = m_OutputStyleData.M_ZaiOutputStyle(0).GokiPLSuseiKijunNen
        End If

        ' 帳票オーダーデータ
        Dim chohyoKamokuAllRecords As VZaiChohyoOrderExData
        ' chohyoKamokuTaishoRecords holds the filtered, print-ordered copy of the order rows;
        ' chohyoKamokuAllRecords keeps every row of report 1 for lookups that must see rows
        ' outside the printed set.
        Dim chohyoKamokuTaishoRecords As VZaiChohyoOrderExData
        Dim chohyoKamokuRecord As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' 科目残高データセット
        Dim kamokuZandakaData() As CZaiKamokuZandakaData
        Dim kamokuZandakaRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' 合計科目残高データ
        Dim gokeiKamokuZandakaData() As CZaiGokeiKamokuZandakaData
        Dim gokeiKamokuZandakaRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow

        ' 年度別人数データ
        Dim zenNendoJigyoshoSuRecords As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow()

        ' 処理対象月計算結果データ
        Dim shoriTsukiData() As CZaiTsukisuData

        ' 全社人数データ取得
        Dim zaiZenshaNinzuDac As New ZaiZenshaNinzuDac
        Dim zenshaNinzuData As ZaiZenshaNinzuData

        ' Headcount rows are loaded once for the client and filtered later per period by KiKbn and
        ' SetteiKbn, then summed over the Tsuki column of the month in use.
        zenshaNinzuData = CType(zaiZenshaNinzuDac.SelectInfo( _
                                userContext.JimushoID _
                                , userContext.Komonsaki.NaibuID _
                                , Nothing _
                                , Nothing _
                                , 0 _
                            ), ZaiZenshaNinzuData)

        ' 帳票オーダー取得
        ' 貸借対照表・事業活動収支計算書を出力するデータを取得する
        Dim vChohyoOrderExDac As New ZaiKsVChohyoOrderExDac
        ' All order rows of report number 1 are loaded here; the full set is later searched for
        ' the denominator's sign, while the filtered set built from it drives the printed lines.
        chohyoKamokuAllRecords = CType(vChohyoOrderExDac.SelectInfoKsVChohyoOrderEx( _
                                        userContext.JimushoID _
                                        , userContext.Komonsaki.NaibuID _
                                        , ChohyoNumber _
                                        , Nothing _
                                        , Nothing _
                                        , 0 _
                                    ), VZaiChohyoOrderExData)

        ' 処理対象月の計算------------------------------------------------------------------
        Dim zaiFw2ZandakaLogic As New ZaiFw2ZandakaLogic
        ' 各期の科目残高を取得する
        ReDim kamokuZandakaData(4)
        ' The second argument is the KiKbn, 1 for the current period up to 5 for four periods
        ' back, so each array index equals KiKbn − 1. The tables are loaded once and reused for
        ' every processing month, which is why later steps copy rows before changing signs.
        kamokuZandakaData(Toki) = zaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, 1, Nothing, Nothing, 0)
        kamokuZandakaData(Kimae1) = zaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, 2, Nothing, Nothing, 0)
        kamokuZandakaData(Kimae2) = zaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, 3, Nothing, Nothing, 0)
        kamokuZandakaData(Kimae3) = zaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, 4, Nothing, Nothing, 0)
        kamokuZandakaData(Kimae4) = zaiFw2ZandakaLogic.GetKamokuZandakaInfo(userContext, 5, Nothing, Nothing, 0)
        ReDim gokeiKamokuZandakaData(4)
        ' Total-account balances follow the same KiKbn-to-index mapping as the account balances
        ' above; total lines and the ratio denominators read from these tables.
        gokeiKamokuZandakaData(Toki) = zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
        gokeiKamokuZandakaData(Kimae1) = zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
        gokeiKamokuZandakaData(Kimae2) = zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)
        gokeiKamokuZandakaData(Kimae3) = zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 4)
        gokeiKamokuZandakaData(Kimae4) = zaiFw2ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 5)

        ' 処理対象月の計算を行う
        Dim zaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic
        ReDim shoriTsukiData(4)
        ' Month tables per period. Index 0 decides which processing months exist and supplies the
        ' submission date; indexes 1 to 4 only supply the period dates shown in the header
        ' columns.
        shoriTsukiData(Toki) = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 1)
        shoriTsukiData(Kimae1) = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 2)
        shoriTsukiData(Kimae2) = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 3)
        shoriTsukiData(Kimae3) = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 4)
        shoriTsukiData(Kimae4) = zaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, 5)

        ' 処理対象月の計算------------------------------------------------------------------

        ' 資産の合計内部ID取得
        Dim zaiFwGokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
        Dim shisanGokeiKamoku As New ZaiGokeiKamokuData
        ' The assets total's GokeiNaibuID becomes the denominator filter for output kind 1; the
        ' first row of the returned data is read directly, so a matching total account is
        ' expected.
        shisanGokeiKamoku = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID( _
                                userContext _
                                , Shisan _
                            )

        ' 純売掛金の合計内部ID取得
        Dim junUriageGokeiKamoku As New ZaiGokeiKamokuData

        Dim zaiFwBasicInfoLogic As New ZaiFwBasicInfoLogic
        Dim zaiBasicInfo As ZaiBasicInfoData
        ' The basic info's first row supplies GyoshuKbn, which decides whether the receivables
        ' total is looked up under JunUriageKei or JunUriage.
        zaiBasicInfo = zaiFwBasicInfoLogic.GetBasicInfoData(userContext)

        ' GyoshuKbn "2" selects the JunUriageKei total; every other GyoshuKbn selects the
        ' JunUriage total. Either result is only used as the denominator when OutputKbn is kind 2.
        If zaiBasicInfo.M_ZaiBasicInfo(0).GyoshuKbn.Equals(GyoKbnGokei) Then
            junUriageGokeiKamoku = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID( _
                                       userContext _
                                       , JunUriageKei _
                                    )
        Else
            junUriageGokeiKamoku = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID( _
                                       userContext _
                                       , JunUriage _
                                   )
        End If

        ' 構成比の分母となる合計科目取得用STRING
        Dim gokeiKamokuTaishoStr As New StringBuilder
        Dim gokeiKamokuTaishoStrSyakuyo As New StringBuilder

        ' 金額を取得する合計科目内部ID
        If gokiTaihiInputData.OutputKbn = OutputTaishakuKbn Then

            ' 貸借対照表
            gokeiKamokuTaishoStr.Append("GokeiNaibuID = ")
            ' Builds DataTable.Select filters such as "GokeiNaibuID = 25": the first selects the
            ' denominator's balance rows in each period's total table, the second, on
            ' InyoKamokuNaibuID, finds the order row whose SeifuKbn gives the denominator's sign.
            gokeiKamokuTaishoStr.Append(shisanGokeiKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID.ToString)

            gokeiKamokuTaishoStrSyakuyo.Append("InyoKamokuNaibuID = ")
            gokeiKamokuTaishoStrSyakuyo.Append(shisanGokeiKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID.ToString)

        ElseIf gokiTaihiInputData.OutputKbn = OutputSonekiKbn Then

            ' 純売掛金
            gokeiKamokuTaishoStr.Append("GokeiNaibuID = ")
            ' For kind 2 the same two filters are built from the receivables total chosen above,
            ' so composition ratios on that statement are shares of that total rather than of
            ' assets.
            gokeiKamokuTaishoStr.Append(junUriageGokeiKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID.ToString)

            gokeiKamokuTaishoStrSyakuyo.Append("InyoKamokuNaibuID = ")
            gokeiKamokuTaishoStrSyakuyo.Append(junUriageGokeiKamoku.M_ZaiGokeiKamoku(0).GokeiNaibuID.ToString)

        End If

        ' 期ごとの値
        Dim nendoDate(4) As Date
        ' Five-element per-period arrays, indexed like the balance arrays (0 current, 4 oldest),
        ' refilled for each processing month and handed to MakeHeaderData and MakeMeisaiData.
        Dim ninzu(4) As Decimal
        Dim seizoNinzu(4) As Decimal
        Dim tsukiStr As New StringBuilder          ' 処理対象月取得
        Dim nendoStr As New StringBuilder          ' 年度取得
        Dim zenshaNinzuStr As New StringBuilder    ' 人数取得
        Dim koseihiBunboSeihuKbn As String = String.Empty
        Dim koseihiBunbo(4) As Decimal
        Dim koseihiGokeiKamokuRows() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim koseihiChohyoOrderRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' 出力対象の帳票オーダーを抽出する
        chohyoKamokuTaishoRecords = New VZaiChohyoOrderExData
        ' The empty dataset is filled by ImportRow inside SelectAndSortChohyoOrder and returned;
        ' its row order is the print order, so detail rows of each month appear in that order.
        chohyoKamokuTaishoRecords = SelectAndSortChohyoOrder(chohyoKamokuAllRecords, gokiTaihiInputData.OutputKbn, chohyoKamokuTaishoRecords)

        ' Holds the month number found for the current processing month; it always equals tsukiNo
        ' because the month filter selects on Tsukisu = tsukiNo.
        Dim tsukisuFrom As Integer                 ' 処理対象月数

        ' 科目データの抽出
        Dim selectedKamokuRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim taishoKamokuStr As StringBuilder       ' 集計用

        ' Per-period rows for the order row being printed. Account lines fill
        ' currentKamokuDataRows and total lines fill currentGokeiKamokuDataRows; MakeMeisaiData
        ' reads only the array matching the line's GyoKbn, so values left from an earlier order
        ' row are not read.
        Dim currentKamokuDataRows(4) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim currentGokeiKamokuDataRows(4) As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim currentKamokuDacWhere As New StringBuilder
        Dim currentZandakaDacWhere As New StringBuilder

        ' Inclusive month range. When TsukisuFrom exceeds TsukisuTo no month runs, no header or
        ' detail rows are made, and the result carries OutputDataFlg False.
        For tsukiNo As Integer = gokiTaihiInputData.TsukisuFrom To gokiTaihiInputData.TsukisuTo
            ' 処理対象月のデータを特定する
            tsukiStr = New StringBuilder
            ' Example filter for month 4: "KiKbn = 1 AND Tsukisu = 4 AND YukoKbn = True". Only
            ' current-period months marked valid are processed.
            tsukiStr.Append("KiKbn = 1")
            tsukiStr.Append(" AND Tsukisu = ")
            tsukiStr.Append(tsukiNo.ToString)
            tsukiStr.Append(" AND YukoKbn = True")

            Dim targetTsuki() As CZaiTsukisuData.C_ZaiTsukisuRow
            targetTsuki = CType(shoriTsukiData(0).C_ZaiTsukisu.Select(tsukiStr.ToString()), CZaiTsukisuData.C_ZaiTsukisuRow())

            ' Exit For ends the whole month loop, not just this month: months after the first
            ' missing or invalid one are not processed, while the header and detail rows already
            ' built for earlier months stay in the result.
            If targetTsuki.Length = 0 Then
                Exit For
            End If

            ' KikanTo, the end date of this processing month in the current period, is later
            ' passed to MakeHeaderData as the submission date, whose calendar month also names the
            ' monthly headings.
            tsukisuFrom = targetTsuki(0).Tsukisu
            Dim shoriTsukiKikanTo As Date = targetTsuki(0).KikanTo

            ' 当期～４期前を処理する
            For nendoNo As Integer = 1 To 5

                ' Example with setting "0" and month 6: period 1 uses "KiKbn = 1 AND Tsukisu = 6"
                ' and period 3 uses "KiKbn = 3 AND Tsukisu = 13". With setting "1" every period
                ' uses Tsukisu = 6.
                nendoStr = New StringBuilder
                nendoStr.Append("KiKbn = ")
                nendoStr.Append(nendoNo.ToString)
                If outputStyleZennnenOutput.Equals(KimatuZandakaKbn) Then
                    ' 当期は処理対象月、それ以外は期末
                    If nendoNo = 1 Then
                        nendoStr.Append(" AND Tsukisu = ")
                        nendoStr.Append(tsukiNo.ToString)
                    Else
                        nendoStr.Append(" AND Tsukisu = 13")
                    End If
                ElseIf outputStyleZennnenOutput.Equals(ZenNenZenZenKbn) Then
                    nendoStr.Append(" AND Tsukisu = ")
                    nendoStr.Append(tsukiNo.ToString)
                End If

                Dim targetKikan() As CZaiTsukisuData.C_ZaiTsukisuRow
                ' Each period's own month table is searched with the filter above, and the first
                ' match's KikanTo becomes that column's date, shown in the header as era and year.
                ' Element 0 is read directly, so a matching month row is expected for every
                ' period.
                targetKikan = CType(shoriTsukiData(nendoNo - 1).C_ZaiTsukisu.Select(nendoStr.ToString()), CZaiTsukisuData.C_ZaiTsukisuRow())
                nendoDate(nendoNo - 1) = targetKikan(0).KikanTo

                ' 設定区分0～2の人数を取得
                zenshaNinzuStr = New StringBuilder
                ' Rows with SetteiKbn 0, 1 and 2 are summed into ninzu; the SetteiKbn 2 rows alone
                ' are summed below into seizoNinzu, so SetteiKbn 2 rows are counted in both
                ' figures.
                zenshaNinzuStr.Append("KiKbn = ")
                zenshaNinzuStr.Append(nendoNo.ToString)
                zenshaNinzuStr.Append(" AND (SetteiKbn = 0 OR SetteiKbn = 1 OR SetteiKbn = 2)")

                zenNendoJigyoshoSuRecords = Nothing
                zenNendoJigyoshoSuRecords = CType(zenshaNinzuData.M_ZaiZenshaNinzu.Select(zenshaNinzuStr.ToString), ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

                ' GetNendobetuNinzu applies the same month rule as the balances: column Tsuki13
                ' for earlier periods under setting "0", otherwise the column of the processing
                ' month.
                ninzu(nendoNo - 1) = GetNendobetuNinzu(zenNendoJigyoshoSuRecords, tsukisuFrom, nendoNo, outputStyleZennnenOutput)

                ' 設定区分2の人数を取得
                zenshaNinzuStr = New StringBuilder
                zenshaNinzuStr.Append("KiKbn = ")
                zenshaNinzuStr.Append(nendoNo.ToString)
                zenshaNinzuStr.Append(" AND SetteiKbn = 2")

                zenNendoJigyoshoSuRecords = Nothing
                zenNendoJigyoshoSuRecords = CType(zenshaNinzuData.M_ZaiZenshaNinzu.Select(zenshaNinzuStr.ToString), ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

                seizoNinzu(nendoNo - 1) = GetNendobetuNinzu(zenNendoJigyoshoSuRecords, tsukisuFrom, nendoNo, outputStyleZennnenOutput)

                ' 構成比の分母を取得する
                koseihiGokeiKamokuRows = CType(gokeiKamokuZandakaData(nendoNo - 1).C_ZaiGokeiKamokuZandaka.Select(gokeiKamokuTaishoStr.ToString), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                ' The sign of the denominator comes from the full order set, so it is found even
                ' when the denominator's own order row is not in the printed set.
                koseihiChohyoOrderRows = CType(chohyoKamokuAllRecords.V_ZaiChohyoOrderEx.Select(gokeiKamokuTaishoStrSyakuyo.ToString), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                ' With no matching order row the sign class defaults to "P" and the denominator
                ' keeps the sign of its stored balances.
                If koseihiChohyoOrderRows.Length > 0 Then
                    koseihiBunboSeihuKbn = koseihiChohyoOrderRows(0).SeifuKbn
                Else
                    koseihiBunboSeihuKbn = SeihuKbnP
                End If

                ' Example: setting "0", KessanShiwakeKbn 1 and nendoNo 3 sum the Zandaka13 values
                ' of the matching total rows for two periods back; if the order row's SeifuKbn is
                ' "M" the sum is negated before it is stored in koseihiBunbo(2).
                koseihiBunbo(nendoNo - 1) = GetKoseihiBunbo(koseihiGokeiKamokuRows, tsukiNo, nendoNo, koseihiBunboSeihuKbn, outputStyleZennnenOutput, gokiTaihiInputData.KessanShiwakeKbn)

            Next

            ' ヘッダー部データ作成
            gokiTaihiHeaderRow = gokiTaihiHeaderData.C_ZaiGokiTaihiHeader.NewC_ZaiGokiTaihiHeaderRow

            ' One header row per processing month carries the client, fiscal-year,
            ' submission-date, unit, per-period date, headcount and heading fields.
            gokiTaihiHeaderRow = MakeHeaderData( _
                                    userContext _
                                    , gokiTaihiHeaderRow _
                                    , tsukisuFrom _
                                    , tsukiNo _
                                    , gokiTaihiInputData.KingakuTanni _
                                    , ninzu _
                                    , seizoNinzu _
                                    , outputStyleZennnenOutput _
                                    , shoriTsukiKikanTo _
                                    , nendoDate _
                                 )

            ' Detail rows are not linked to this header row by reference; they share only the
            ' processing month through their Tsukisu value.
            gokiTaihiHeaderData.C_ZaiGokiTaihiHeader.AddC_ZaiGokiTaihiHeaderRow(gokiTaihiHeaderRow)

            ' Cleared for each month, so exclusions of summed groups apply only within one month
            ' and every month sums its own groups again.
            Dim sonzaiFlg As String = ""

            ' 帳票オーダー件数分ループ
            For koumokuNo As Integer = 0 To chohyoKamokuTaishoRecords.V_ZaiChohyoOrderEx.Count - 1

                ' 印字しない行
                Dim kaipageFlg As Boolean = False

                ' Rows are visited in the print order set by SelectAndSortChohyoOrder, so within a
                ' group the first member reached is the one that prints the summed line.
                chohyoKamokuRecord = chohyoKamokuTaishoRecords.V_ZaiChohyoOrderEx(koumokuNo)

                ' Account lines ("0") read account balances and may be summed with other order
                ' rows on the same line; total lines ("2") read total-account balances directly.
                If chohyoKamokuRecord.GyoKbn.Equals(GyoKbnKamoku) Then

                    ' 科目行

                    ' 帳票オーダーに対応する科目の条件
                    currentKamokuDacWhere = New StringBuilder
                    ' The first filter selects this account's balance rows; the second finds every
                    ' printable order row on the same GyoRenban and HyoKbn, which together form
                    ' one printed line.
                    currentKamokuDacWhere.Append("KamokuNaibuID =  ")
                    currentKamokuDacWhere.Append(chohyoKamokuRecord.InyoKamokuNaibuID.ToString)

                    currentZandakaDacWhere = New StringBuilder
                    currentZandakaDacWhere.Append("GyoRenban =  ")
                    currentZandakaDacWhere.Append(chohyoKamokuRecord.GyoRenban.ToString)
                    currentZandakaDacWhere.Append(" AND HyoKbn = ")
                    currentZandakaDacWhere.Append(chohyoKamokuRecord.HyoKbn.ToString)

                    selectedKamokuRows = CType(chohyoKamokuTaishoRecords.V_ZaiChohyoOrderEx.Select(currentZandakaDacWhere.ToString & sonzaiFlg), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                    ' A single order row on the line prints its own account's balances, signed by
                    ' that account's KamokuTotalSeifuKbn.
                    If selectedKamokuRows.Length = 1 Then

                        ' 対象科目行が１行の時

                        ' 各期の科目残高を取得する
                        For nendoNo As Integer = 0 To 4
                            ' The first balance row matching the account is used for each period;
                            ' element 0 is read directly, so a balance row is expected for the
                            ' account in all five periods.
                            kamokuZandakaRows = CType(kamokuZandakaData(nendoNo).C_ZaiKamokuZandaka.Select(currentKamokuDacWhere.ToString), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())


                            ' SetKamokuSeifuKbn writes into a detached copy of the row that
                            ' Select returned, so the row held in kamokuZandakaData(nendoNo)
                            ' keeps its stored amounts for later months.
                            currentKamokuDataRows(nendoNo) = kamokuZandakaData(nendoNo).C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                            currentKamokuDataRows(nendoNo).ItemArray = kamokuZandakaRows(0).ItemArray
                            ' The sign class is taken from the printed order set by account ID,
                            ' and tsukiNo exempts that month's debit and credit occurrence columns
                            ' from the flip.
                            SetKamokuSeifuKbn(currentKamokuDataRows(nendoNo), chohyoKamokuTaishoRecords, tsukiNo)
                        Next
                    ElseIf 1 < selectedKamokuRows.Length Then

                        ' 対象科目行が複数行ある時は集計（SUM）する
                        taishoKamokuStr = New StringBuilder
                        ' 科目取得数ループ
                        For rowNo As Integer = 0 To selectedKamokuRows.Length - 1
                            ' ２行目以降は前に「OR」を付与する
                            If rowNo > 0 Then
                                ' Joins the group's accounts, e.g. "KamokuNaibuID = 101 OR
                                ' KamokuNaibuID = 102", so one Select per period returns every
                                ' member's balance row.
                                taishoKamokuStr.Append(" OR ")
                            End If

                            taishoKamokuStr.Append("KamokuNaibuID = ")
                            taishoKamokuStr.Append(selectedKamokuRows(rowNo).InyoKamokuNaibuID)
                        Next

                        ' Each period is summed on its own; nendoNo + 1 is passed as the KiKbn so
                        ' the summed row's name and codes come from a member with a non-zero
                        ' amount in that period.
                        For nendoNo As Integer = 0 To 4

                            kamokuZandakaRows = CType(kamokuZandakaData(nendoNo).C_ZaiKamokuZandaka.Select(taishoKamokuStr.ToString), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                            kamokuZandakaRows = SumKamokuDataRow(kamokuZandakaRows, outputStyleZennnenOutput, tsukiNo, gokiTaihiInputData.KessanShiwakeKbn, gokiTaihiInputData.OutputKbn, nendoNo + 1, chohyoKamokuTaishoRecords)

                            ' 集計した値を対象科目のデータとして扱う
                            If 0 < kamokuZandakaRows.Length Then
                                ' SumKamokuDataRow always returns a one-element array holding the
                                ' summed row, which is not attached to any table.
                                currentKamokuDataRows(nendoNo) = kamokuZandakaRows(0)
                            Else
                                ' Otherwise a new blank row from the current-period account table
                                ' is used for that period.
                                currentKamokuDataRows(nendoNo) = kamokuZandakaData(0).C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                            End If

                        Next

                        ' After a group is summed, every order row with this GyoRenban and
                        ' HyoKbn is excluded from the later lookups of this month. The other
                        ' members of the group then find no rows, set kaipageFlg and print
                        ' nothing, so the group appears as one line. Rows of another HyoKbn
                        ' that carry the same number are not affected.
                        If selectedKamokuRows.Length > 0 Then

                            ' 集計済みの行を以降の抽出から除く
                            sonzaiFlg = sonzaiFlg & " AND NOT (GyoRenban = " & selectedKamokuRows(0).GyoRenban & " AND HyoKbn = " & selectedKamokuRows(0).HyoKbn & ")"

                        End If

                    Else

                        ' 該当データがない時は印字しない
                        kaipageFlg = True

                    End If

                ElseIf chohyoKamokuRecord.GyoKbn.Equals(GyoKbnGokei) Then

                    ' 合計行
                    currentKamokuDacWhere = New StringBuilder
                    ' Total lines are never summed or excluded; their signs are set only by
                    ' SeifuKbn in MakeMeisaiData, since no KamokuTotalSeifuKbn flip is applied to
                    ' total rows.
                    currentKamokuDacWhere.Append("GokeiNaibuID =  ")
                    currentKamokuDacWhere.Append(chohyoKamokuRecord.InyoKamokuNaibuID.ToString)

                    For nendoNo As Integer = 0 To 4
                        ' 各期ごとに合計科目残高を取得する
                        gokeiKamokuZandakaRows = CType(gokeiKamokuZandakaData(nendoNo).C_ZaiGokeiKamokuZandaka.Select(currentKamokuDacWhere.ToString), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                        ' When a period has no total row, a new blank row from the current-period
                        ' total table is passed instead, and its amounts are read through
                        ' NullReplace.NDec.
                        If 0 < gokeiKamokuZandakaRows.Length Then
                            currentGokeiKamokuDataRows(nendoNo) = gokeiKamokuZandakaRows(0)
                        Else
                            currentGokeiKamokuDataRows(nendoNo) = gokeiKamokuZandakaData(0).C_ZaiGokeiKamokuZandaka.NewC_ZaiGokeiKamokuZandakaRow
                        End If
                    Next nendoNo

                End If

                ' 帳票表示をする場合は明細データを作成する
                If kaipageFlg = False Then

                    ' The new row is filled by MakeMeisaiData but added to the table only when
                    ' SelectValeData accepts it.
                    gokiTaihiMeisaiRow = gokiTaihiMeisaiData.C_ZaiGokiTaihiMeisai.NewC_ZaiGokiTaihiMeisaiRow

                    gokiTaihiMeisaiRow = MakeMeisaiData(gokiTaihiMeisaiRow, gokiTaihiInputData.OutputKbn, tsukisuFrom, tsukiNo, koseihiBunbo, outputStyleSuseiKijunNen _
                            , outputStyleZennnenOutput, gokiTaihiInputData.KessanShiwakeKbn, chohyoKamokuRecord, currentKamokuDataRows, currentGokeiKamokuDataRows)

                    ' The all-zero check sees yen amounts, before the thousand-yen division, so a
                    ' line of 400 yen in every period is kept and then prints as 0 in thousands.
                    If SelectValeData(gokiTaihiMeisaiRow) Then

                        ' Ratios were computed from yen amounts inside MakeMeisaiData, so
                        ' composition, trend and year-on-year ratios are the same in both units.
                        If gokiTaihiInputData.KingakuTanni = SenYenKbn Then
                            gokiTaihiMeisaiRow = SetSenTaniKingaku(gokiTaihiMeisaiRow)
                        End If

                        gokiTaihiMeisaiData.C_ZaiGokiTaihiMeisai.AddC_ZaiGokiTaihiMeisaiRow(gokiTaihiMeisaiRow)

                    End If

                End If

            Next

        Next

        ' 科目行の加仮減仮区分のセット処理
        gokiTaihiMeisaiData = SetKasenKbn(gokiTaihiMeisaiData)

        ' The same style data that drove the settings above is returned with the report, together
        ' with the header and detail datasets.
        gokiTaihiOutputResultData.OutputStyleDs = m_OutputStyleData

        gokiTaihiOutputResultData.GokiTaihiHeaderDs = gokiTaihiHeaderData
        gokiTaihiOutputResultData.GokiTaihiMeisaiDs = gokiTaihiMeisaiData

        ' 帳票番号を設定する
        gokiTaihiOutputResultData.ChohyoNumber = ChohyoNumber

        ' OutputDataFlg is False only when no detail row was kept, even if header rows were
        ' created for the processed months.
        If gokiTaihiOutputResultData.GokiTaihiMeisaiDs.C_ZaiGokiTaihiMeisai.Rows.Count = 0 Then
            ' 明細データなし
            gokiTaihiOutputResultData.OutputDataFlg = False
        Else
            ' 明細データあり
            gokiTaihiOutputResultData.OutputDataFlg = True
        End If

        ' リターン用データを返す
        Return gokiTaihiOutputResultData

    End Function

    ''' <summary>
    ''' ヘッダーデータを作成する
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="headerDataRow"></param>
    ''' <param name="tsukiSu"></param>
    ''' <param name="shoriTsuki"></param>
    ''' <param name="kingakuTanni"></param>
    ''' <param name="ninzu"></param>
    ''' <param name="seizoNinzu"></param>
    ''' <param name="zennnenOutput"></param>
    ''' <param name="teishutsuDate"></param>
    ''' <param name="nendoDate"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeHeaderData( _
                ByVal userContext As UserContextData _
                , ByVal headerDataRow As CZaiGokiTaihiHeaderData.C_ZaiGokiTaihiHeaderRow _
                , ByVal tsukiSu As Integer _
                , ByVal shoriTsuki As Integer _
                , ByVal kingakuTanni As Integer _
                , ByVal ninzu() As Decimal _
                , ByVal seizoNinzu() As Decimal _
                , ByVal zennnenOutput As String _
                , ByVal teishutsuDate As Date _
                , ByVal nendoDate() As Date _
               ) As CZaiGokiTaihiHeaderData.C_ZaiGokiTaihiHeaderRow

        ' Each date below is converted by the framework's DateUtil into a JapaneseEra whose Era
        ' and Year fill the header fields; the submission date also supplies month and day.
        Dim japaneseCalendar As JapaneseEra

        Dim dateUtil As New DateUtil

        ' Client code and name come from the user context, not from the report data, so they are
        ' the same on every month's header row.
        headerDataRow.KomonsakiCode = userContext.Komonsaki.KomonsakiID               ' 顧問先コード
        headerDataRow.KomonsakiName = userContext.Komonsaki.Name                      ' 顧問先名称

        ' Tsukisu is the processing month number and also decides the headings below: 13 gives the
        ' period-end heading, values below 13 give a monthly heading.
        headerDataRow.Tsukisu = shoriTsuki                                            ' 帳票（出力）月数

        ' 事業年度開始年月日
        japaneseCalendar = dateUtil.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        ' The fiscal year start and end dates come from the client context and are split into era,
        ' year, month and day fields for printing.
        headerDataRow.FromJigyoNendoGGG = japaneseCalendar.Era                        ' 事業年度自「(GGG)」
        headerDataRow.FromJigyoNendoYY = japaneseCalendar.Year                        ' 事業年度自「(YY)」
        headerDataRow.FromJigyoNendoMM = userContext.Komonsaki.FromJigyoNendo.Month                  ' 事業年度自「(MM)」
        headerDataRow.FromJigyoNendoDD = userContext.Komonsaki.FromJigyoNendo.Day                     ' 事業年度自「(DD)」

        ' 事業年度終了年月日
        japaneseCalendar = dateUtil.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)
        headerDataRow.ToJigyoNendoGGG = japaneseCalendar.Era                          ' 事業年度至「(GGG)」
        headerDataRow.ToJigyoNendoYY = japaneseCalendar.Year                          ' 事業年度至「(YY)」
        headerDataRow.ToJigyoNendoMM = userContext.Komonsaki.ToJigyoNendo.Month                     ' 事業年度至「(MM)」
        headerDataRow.ToJigyoNendoDD = userContext.Komonsaki.ToJigyoNendo.Day                        ' 事業年度至「(DD)」

        ' 提出日和暦取得
        japaneseCalendar = dateUtil.ToJapaneseEra(teishutsuDate)
        ' teishutsuDate is the processing month's KikanTo from the current period's month table;
        ' its month is reused below to build the monthly headings.
        headerDataRow.TeishutsuGengo = japaneseCalendar.Era                           ' 提出日（元号）
        headerDataRow.TeishutsuNen = japaneseCalendar.Year                            ' 提出日(年)
        headerDataRow.TeishutsuTsuki = japaneseCalendar.Month                         ' 提出日(月)
        headerDataRow.TeishutsuNichi = japaneseCalendar.Day                           ' 提出日(日)

        ' 金額単位(画面で設定の単位区分を数字→文字にする)
        If kingakuTanni = YenKbn Then
            ' A KingakuTanni other than 0 or 1 leaves Tanni unassigned on the header row.
            headerDataRow.Tanni = Yen
        ElseIf kingakuTanni = SenYenKbn Then
            headerDataRow.Tanni = SenYen
        End If

        ' 帳票の１～５番目の列は古い期から順に出力する
        japaneseCalendar = dateUtil.ToJapaneseEra(nendoDate(4))
        ' Column 1 shows four periods back (index 4) and column 5 the current period (index 0), so
        ' dates, headcounts and SetteiKbn 2 headcounts are all read in reverse.
        headerDataRow.Gengo1 = japaneseCalendar.Era                                    ' 年度１（元号）
        headerDataRow.Nen1 = japaneseCalendar.Year                                     ' 年度１(年)
        headerDataRow.Ninzu1 = ninzu(4)                                                ' 年度１の人数
        headerDataRow.SeizoNinzu1 = seizoNinzu(4)                                      ' 年度１の従者数

        japaneseCalendar = dateUtil.ToJapaneseEra(nendoDate(3))
        headerDataRow.Gengo2 = japaneseCalendar.Era                                    ' 年度２（元号）
        headerDataRow.Nen2 = japaneseCalendar.Year                                     ' 年度２（年）
        headerDataRow.Ninzu2 = ninzu(3)                                                ' 年度２の人数
        headerDataRow.SeizoNinzu2 = seizoNinzu(3)                                      ' 年度２の従者数

        japaneseCalendar = dateUtil.ToJapaneseEra(nendoDate(2))
        headerDataRow.Gengo3 = japaneseCalendar.Era                                    ' 年度３(元号）
        headerDataRow.Nen3 = japaneseCalendar.Year                                     ' 年度３(年）
        headerDataRow.Ninzu3 = ninzu(2)                                                ' 年度３の人数
        headerDataRow.SeizoNinzu3 = seizoNinzu(2)                                      ' 年度３の従者数

        japaneseCalendar = dateUtil.ToJapaneseEra(nendoDate(1))
        headerDataRow.Gengo4 = japaneseCalendar.Era                                    ' 年度４（元号）
        headerDataRow.Nen4 = japaneseCalendar.Year                                     ' 年度４（年）
        headerDataRow.Ninzu4 = ninzu(1)                                                ' 年度４の人数
        headerDataRow.SeizoNinzu4 = seizoNinzu(1)                                      ' 年度４の従者数

        japaneseCalendar = dateUtil.ToJapaneseEra(nendoDate(0))
        headerDataRow.Gengo5 = japaneseCalendar.Era                                    ' 年度５（元号）
        headerDataRow.Nen5 = japaneseCalendar.Year                                     ' 年度５（年）
        headerDataRow.Ninzu5 = ninzu(0)                                                ' 年度５の人数
        headerDataRow.SeizoNinzu5 = seizoNinzu(0)                                      ' 年度５の従者数

        ' 前年度前々年度の見出し
        If zennnenOutput.Equals(KimatuZandakaKbn) Then

            ' 前年度、前々年度の見出しは「期末累計」を使用する
            headerDataRow.Midashi1 = KimatuZandaka
            headerDataRow.Midashi2 = KimatuZandaka
            headerDataRow.Midashi3 = KimatuZandaka
            headerDataRow.Midashi4 = KimatuZandaka
        ElseIf zennnenOutput.Equals(ZenNenZenZenKbn) AndAlso shoriTsuki = 13 Then
            ' With setting "1" and month 13 the earlier columns also read month 13, so they get
            ' the same period-end heading as under setting "0".
            headerDataRow.Midashi1 = KimatuZandaka
            headerDataRow.Midashi2 = KimatuZandaka
            headerDataRow.Midashi3 = KimatuZandaka
            headerDataRow.Midashi4 = KimatuZandaka
        ElseIf zennnenOutput.Equals(ZenNenZenZenKbn) AndAlso shoriTsuki < 13 Then
            ' Example: a KikanTo in June gives "6月期" on every earlier column; the number is the
            ' calendar month of the date, not the Tsukisu value. A month above 13 under setting
            ' "1" sets no heading here.
            headerDataRow.Midashi1 = headerDataRow.TeishutsuTsuki.ToString & ZenNenZenZen  ' 処理対象月
            headerDataRow.Midashi2 = headerDataRow.TeishutsuTsuki.ToString & ZenNenZenZen  ' 処理対象月
            headerDataRow.Midashi3 = headerDataRow.TeishutsuTsuki.ToString & ZenNenZenZen  ' 処理対象月
            headerDataRow.Midashi4 = headerDataRow.TeishutsuTsuki.ToString & ZenNenZenZen  ' 処理対象月
        End If

        ' 当期の見出し
        ' 帳票月数が13の時は期末累計とする
        If shoriTsuki = 13 Then
            ' The current period's heading depends only on the month, not on the ZennnenOutput
            ' setting, because the current column always reads the processing month.
            headerDataRow.Midashi5 = KimatuZandaka

            ' 処理対象月が月として計算された時
        ElseIf shoriTsuki < 13 Then

            ' Uses the same calendar-month text as the earlier columns, so under setting "1" all
            ' five headings match.
            headerDataRow.Midashi5 = headerDataRow.TeishutsuTsuki.ToString & ZenNenZenZen     ' 処理対象月
        End If

        ' The row is returned for the caller to add; this method does not add it to any table.
        Return headerDataRow

    End Function
    ''' <summary>
    ''' 明細データを作成する
    ''' </summary>
    ''' <param name="meisaiDataRow"></param>
    ''' <param name="outputKbn"></param>
    ''' <param name="tsukisu"></param>
    ''' <param name="shoriTsuki"></param>
    ''' <param name="koseihiBunbo"></param>
    ''' <param name="outputStyleSuseiKijunNen"></param>
    ''' <param name="outputStyleZennnenOutput"></param>
    ''' <param name="kessanShiwakeKbn"></param>
    ''' <param name="chohyoOrderRow"></param>
    ''' <param name="zandakaRow"></param>
    ''' <param name="gokeiZandakaRow"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeMeisaiData(ByVal meisaiDataRow As CZaiGokiTaihiMeisaiData.C_ZaiGokiTaihiMeisaiRow _
                , ByVal outputKbn As Integer _
                , ByVal tsukisu As Integer _
                , ByVal shoriTsuki As Integer _
                , ByVal koseihiBunbo() As Decimal _
                , ByVal outputStyleSuseiKijunNen As String _
                , ByVal outputStyleZennnenOutput As String _
                , ByVal kessanShiwakeKbn As Integer _
                , ByVal chohyoOrderRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow _
                , ByVal zandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow _
                , ByVal gokeiZandakaRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow _
                ) As CZaiGokiTaihiMeisaiData.C_ZaiGokiTaihiMeisaiRow

        ' The order row's SeifuKbn negates every amount of the line. For an account already
        ' flipped by KamokuTotalSeifuKbn, two "M" marks cancel: a balance of 1,000 is stored as
        ' -1,000 and printed as 1,000.
        Dim seifuKbn As Decimal = 1
        If chohyoOrderRow.SeifuKbn.Equals(SeihuKbnM) Then
            seifuKbn = -1
        End If

        ' 処理対象月
        meisaiDataRow.Tsukisu = shoriTsuki

        ' 表区分
        meisaiDataRow.HyoKbn = chohyoOrderRow.HyoKbn

        ' 行連番
        meisaiDataRow.GyoRenban = chohyoOrderRow.GyoRenban

        ' 行区分
        meisaiDataRow.GyoKbn = chohyoOrderRow.GyoKbn

        ' 括弧
        ' 前方と後方でセットする文字を変更する
        Dim prevKingaku As Decimal

        ' The bracket pair is chosen before the name so both brackets and name are set whatever
        ' kind of line this is.
        Select Case chohyoOrderRow.NameKakkoKbn
            ' 括弧無し
            Case NameKakkoKbnNashi
                meisaiDataRow.Kakko1 = String.Empty
                meisaiDataRow.Kakko2 = String.Empty
                ' 括弧大
            Case NameKakkoKbnDai
                meisaiDataRow.Kakko1 = "【"
                meisaiDataRow.Kakko2 = "】"
                ' 括弧中
            Case NameKakkoKbnTyu
                meisaiDataRow.Kakko1 = "〔"
                meisaiDataRow.Kakko2 = "〕"
                ' 括弧小
            Case NameKakkoKbnSho
                meisaiDataRow.Kakko1 = "（"
                meisaiDataRow.Kakko2 = "）"
        End Select

        ' Account lines read the five per-period balance rows: columns 1 to 4 follow the
        ' ZennnenOutput setting through GetKingakuZandaka, while column 5 always reads the
        ' processing month through GetKingakuZandakaDataToki.
        If chohyoOrderRow.GyoKbn.Equals(GyoKbnKamoku) Then

            ' 科目行金額
            If chohyoOrderRow.NameKbn.Equals(NameKbnJido) Then
                ' With automatic naming the name comes from the period rows through
                ' GetKamokuHyojiName, falling back to the order row's KamokuHyojiName; spaces of
                ' both widths are removed from every name.
                meisaiDataRow.KamokuName = DeleteSpace(GetKamokuHyojiName(zandakaRow, chohyoOrderRow, outputKbn, kessanShiwakeKbn, tsukisu))

            ElseIf chohyoOrderRow.NameKbn.Equals(NameKbnShitei) Then
                meisaiDataRow.KamokuName = DeleteSpace(chohyoOrderRow.ShiteiHyojiNameH)

            End If
            ' 4期前の金額
            meisaiDataRow.Kingaku1 = GetKingakuZandaka(outputStyleZennnenOutput, zandakaRow(4), shoriTsuki, kessanShiwakeKbn) * seifuKbn
            ' 3期前の金額
            meisaiDataRow.Kingaku2 = GetKingakuZandaka(outputStyleZennnenOutput, zandakaRow(3), shoriTsuki, kessanShiwakeKbn) * seifuKbn
            ' 2期前の金額
            meisaiDataRow.Kingaku3 = GetKingakuZandaka(outputStyleZennnenOutput, zandakaRow(2), shoriTsuki, kessanShiwakeKbn) * seifuKbn
            ' 前期の金額
            meisaiDataRow.Kingaku4 = GetKingakuZandaka(outputStyleZennnenOutput, zandakaRow(1), shoriTsuki, kessanShiwakeKbn) * seifuKbn
            ' 当期の金額
            meisaiDataRow.Kingaku5 = GetKingakuZandakaDataToki(zandakaRow(Toki), shoriTsuki, kessanShiwakeKbn) * seifuKbn

        ElseIf chohyoOrderRow.GyoKbn.Equals(GyoKbnGokei) Then

            ' 合計行金額
            If chohyoOrderRow.NameKbn.Equals(NameKbnJido) Then
                ' Total lines use GokeiHyojiName from the order row, and their amounts come from
                ' the total balance rows under the same column rules as account lines.
                meisaiDataRow.KamokuName = DeleteSpace(chohyoOrderRow.GokeiHyojiName)
            ElseIf chohyoOrderRow.NameKbn.Equals(NameKbnShitei) Then
                meisaiDataRow.KamokuName = DeleteSpace(chohyoOrderRow.ShiteiHyojiNameH)
            End If
            ' 4期前の金額
            meisaiDataRow.Kingaku1 = GetGokeiKingakuZandaka(outputStyleZennnenOutput, gokeiZandakaRow(4), shoriTsuki, kessanShiwakeKbn) * seifuKbn
            ' 3期前の金額
            meisaiDataRow.Kingaku2 = GetGokeiKingakuZandaka(outputStyleZennnenOutput, gokeiZandakaRow(3), shoriTsuki, kessanShiwakeKbn) * seifuKbn
            ' 2期前の金額
            meisaiDataRow.Kingaku3 = GetGokeiKingakuZandaka(outputStyleZennnenOutput, gokeiZandakaRow(2), shoriTsuki, kessanShiwakeKbn) * seifuKbn
            ' 前期の金額
            meisaiDataRow.Kingaku4 = GetGokeiKingakuZandaka(outputStyleZennnenOutput, gokeiZandakaRow(1), shoriTsuki, kessanShiwakeKbn) * seifuKbn
            ' 当期の金額
            meisaiDataRow.Kingaku5 = GetGokeiKingakuZandakaDataToki(gokeiZandakaRow(Toki), shoriTsuki, kessanShiwakeKbn) * seifuKbn

        End If

        ' 推移基準年度の設定により基準の金額を設定する
        Select Case outputStyleSuseiKijunNen
            ' The base is one of the already signed yen amounts, and every column's trend,
            ' including the base column's own, is divided by it, so the base column shows 100
            ' whenever it is non-zero.
            Case SuseiKijunZenNen
                prevKingaku = meisaiDataRow.Kingaku4

            Case SuseiKijunZenZenNen
                prevKingaku = meisaiDataRow.Kingaku3

            Case SuseiKijunSanNenMae
                prevKingaku = meisaiDataRow.Kingaku2

            Case SuseiKijunYoNenMae
                prevKingaku = meisaiDataRow.Kingaku1

        End Select

        ' 各年度の構成比・推移を設定する。
        meisaiDataRow.Koseihi1 = GetKoseihi(meisaiDataRow.Kingaku1, koseihiBunbo(4))
        ' Each column's composition ratio uses its own period's denominator, e.g. Kingaku2 (three
        ' periods back) with koseihiBunbo(3). Example: 250,000 against a denominator of 1,000,000
        ' gives 25.
        meisaiDataRow.Susei1 = GetSusei(meisaiDataRow.Kingaku1, prevKingaku)

        meisaiDataRow.Koseihi2 = GetKoseihi(meisaiDataRow.Kingaku2, koseihiBunbo(3))
        meisaiDataRow.Susei2 = GetSusei(meisaiDataRow.Kingaku2, prevKingaku)

        meisaiDataRow.Koseihi3 = GetKoseihi(meisaiDataRow.Kingaku3, koseihiBunbo(2))
        meisaiDataRow.Susei3 = GetSusei(meisaiDataRow.Kingaku3, prevKingaku)

        meisaiDataRow.Koseihi4 = GetKoseihi(meisaiDataRow.Kingaku4, koseihiBunbo(1))
        meisaiDataRow.Susei4 = GetSusei(meisaiDataRow.Kingaku4, prevKingaku)

        meisaiDataRow.Koseihi5 = GetKoseihi(meisaiDataRow.Kingaku5, koseihiBunbo(0))
        ' The current column's trend is also computed against the chosen base, so with base "0"
        ' the current column shows current over previous times 100.
        meisaiDataRow.Susei5 = GetSusei(meisaiDataRow.Kingaku5, prevKingaku)

        ' 前期増減額
        ' 当期の金額－前期の金額
        meisaiDataRow.ZenkiZogenKingaku = meisaiDataRow.Kingaku5 - meisaiDataRow.Kingaku4

        ' 前年比
        meisaiDataRow.ZenkiZogenHiritsu = GetZennenhi(meisaiDataRow.Kingaku5, meisaiDataRow.Kingaku4)

        ' 帳票オーダーの加仮減仮区分を設定する
        meisaiDataRow.KasenKbn = CInt(chohyoOrderRow.KasenKbn)
        ' NAmikakeKbn keeps the order row's original KasenKbn, while KasenKbn itself may be raised
        ' later by SetKasenKbn from the next detail row.
        meisaiDataRow.NAmikakeKbn = CInt(chohyoOrderRow.KasenKbn)

        ' The filled row is returned unattached; the caller decides whether to add it after the
        ' all-zero check.
        Return meisaiDataRow

    End Function

    ''' <summary>
    ''' 残高を元に金額を取得する処理
    ''' </summary>
    ''' <param name="zennNenOutput">前年度前々年度のOutput</param>
    ''' <returns>金額</returns>
    Private Function GetKingakuZandaka( _
        ByVal zennNenOutput As String, _
        ByVal zandakaData As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
        ByVal shoriTsuki As Integer, _
        ByVal kessanShiwakeKbn As Integer _
        ) As Decimal

        ' Column month: 13 under setting "0", the processing month under setting "1". Example:
        ' setting "0" with KessanShiwakeKbn 0 reads column Zandaka13KessanNashi.
        Dim zandaka13 As Integer

        ' 前年度前々年度Output月数取得
        If zennNenOutput.Equals(KimatuZandakaKbn) Then
            ' 期末を取得する
            zandaka13 = 13

        ElseIf zennNenOutput.Equals(ZenNenZenZenKbn) Then
            ' 処理対象月を取得する
            zandaka13 = shoriTsuki
        End If

        ' 前年度前々年度の金額をセット
        Dim kingaku As Decimal

        ' The column name is built from the constants, e.g. "Zandaka" & "7" gives Zandaka7;
        ' NullReplace.NDec converts the read value to Decimal.
        If kessanShiwakeKbn = KessanFukumu Then
            kingaku = NullReplace.NDec(zandakaData.Item(Zandaka & zandaka13.ToString))
        ElseIf kessanShiwakeKbn = KessanFukumuNai Then
            kingaku = NullReplace.NDec(zandakaData.Item(Zandaka & zandaka13.ToString & KessanNashi))
        End If

        ' A KessanShiwakeKbn other than 0 or 1 matches neither branch and returns the Decimal
        ' default of 0.
        Return kingaku

    End Function

    ''' <summary>
    ''' 残高を元に当期の金額を取得する処理
    ''' </summary>
    ''' <param name="zandakaData"></param>
    ''' <returns>金額</returns>
    Private Function GetKingakuZandakaDataToki( _
        ByVal zandakaData As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
        ByVal shoriTsuki As Integer, _
        ByVal kessanShiwakeKbn As Integer _
        ) As Decimal

        ' The current period always reads the processing month, whatever the ZennnenOutput
        ' setting; month 5 with KessanShiwakeKbn 1 reads column Zandaka5.
        Dim zandakaTsuki As Integer = shoriTsuki

        ' 当期金額
        Dim kingaku As Decimal

        If kessanShiwakeKbn = KessanFukumu Then
            kingaku = NullReplace.NDec(zandakaData.Item(Zandaka & zandakaTsuki.ToString))
        ElseIf kessanShiwakeKbn = KessanFukumuNai Then
            kingaku = NullReplace.NDec(zandakaData.Item(Zandaka & zandakaTsuki.ToString & KessanNashi))
        End If

        Return kingaku

    End Function
    ''' <summary>
    ''' 合計残高を元に金額を取得する処理
    ''' </summary>
    ''' <param name="zennNenOutput">前年度前々年度のOutput</param>
    ''' <returns>金額</returns>
    Private Function GetGokeiKingakuZandaka( _
        ByVal zennNenOutput As String, _
        ByVal zandakaGokeiData As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
        ByVal shoriTsuki As Integer, _
        ByVal kessanShiwakeKbn As Integer _
        ) As Decimal

        ' Same month rule as GetKingakuZandaka, applied to a total-account balance row: 13 under
        ' setting "0", the processing month under setting "1".
        Dim zandaka13 As Integer

        ' 前年度前々年度Output月数取得
        If zennNenOutput.Equals(KimatuZandakaKbn) Then
            ' 期末を取得する
            zandaka13 = 13

        ElseIf zennNenOutput.Equals(ZenNenZenZenKbn) Then
            ' 処理対象月を取得する
            zandaka13 = shoriTsuki
        End If

        ' 前年度前々年度の金額をセット
        Dim kingaku As Decimal

        ' Column names match those of account balance rows, so total and account lines of the same
        ' period read the same month.
        If kessanShiwakeKbn = KessanFukumu Then
            kingaku = NullReplace.NDec(zandakaGokeiData.Item(Zandaka & zandaka13.ToString))
        ElseIf kessanShiwakeKbn = KessanFukumuNai Then
            kingaku = NullReplace.NDec(zandakaGokeiData.Item(Zandaka & zandaka13.ToString & KessanNashi))
        End If

        Return kingaku

    End Function

    ''' <summary>
    ''' 合計残高を元に当期の金額を取得する処理
    ''' </summary>
    ''' <param name="zandakaGokeiData"></param>
    ''' <returns>金額</returns>
    Private Function GetGokeiKingakuZandakaDataToki( _
            ByVal zandakaGokeiData As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
            ByVal shoriTsuki As Integer, _
            ByVal kessanShiwakeKbn As Integer _
            ) As Decimal


        ' The current period's total always reads the processing month's column, with or without
        ' closing entries depending on KessanShiwakeKbn.
        Dim zandakaTsuki As Integer = shoriTsuki

        ' 金額
        Dim kingaku As Decimal

        If kessanShiwakeKbn = KessanFukumu Then
            kingaku = NullReplace.NDec(zandakaGokeiData.Item(Zandaka & zandakaTsuki.ToString))
        ElseIf kessanShiwakeKbn = KessanFukumuNai Then
            kingaku = NullReplace.NDec(zandakaGokeiData.Item(Zandaka & zandakaTsuki.ToString & KessanNashi))
        End If

        Return kingaku

    End Function

    ''' <summary>
    ''' 人数演算処理
    ''' </summary>
    ''' <returns>人数</returns>
    Private Function GetNendobetuNinzu(ByVal zenshaNinzu As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow(), _
                ByVal tsukiSu As Integer, _
                ByVal nendo As Integer, _
                ByVal zenNenOutput As String) As Decimal

        ' Earlier periods (nendo above 1) under setting "0" use month 13; the current period or
        ' setting "1" use tsukiSu. Both operands of And and Or are evaluated, which has no effect
        ' here.
        Dim zenNendoTsukiSu As Integer

        If nendo > 1 And zenNenOutput.Equals(KimatuZandakaKbn) Then
            ' 前年度、前々年度の基準が決算残高の時は期末
            zenNendoTsukiSu = 13
        ElseIf nendo = 1 Or zenNenOutput.Equals(ZenNenZenZenKbn) Then
            ' 当期または基準が処理対象月の時は処理対象月
            zenNendoTsukiSu = tsukiSu
        End If

        ' 戻り値の初期化
        Dim retZenshaNinzu As Decimal

        ' 該当行分を合計する
        For Each myRow As ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow In zenshaNinzu


            ' Sums column TsukiN over every given row, e.g. Tsuki13 for an earlier period under
            ' setting "0"; an empty array gives 0.
            retZenshaNinzu += NullReplace.NDec(myRow.Item("Tsuki" & zenNendoTsukiSu.ToString))

        Next

        Return retZenshaNinzu

    End Function
    ''' <summary>
    ''' 構成比の分母を取得する
    ''' </summary>
    ''' <param name="kouseihiRecord"></param>
    ''' <param name="shoriTsuki"></param>
    ''' <param name="nendo"></param>
    ''' <param name="seihuKbn">正負区分</param>
    ''' <param name="zenNenOutput">前年度前々年度のOutput</param>
    ''' <param name="kessanShiwakeKbn"></param>
    ''' <returns>分母となる集計対象科目の金額</returns>
    Private Function GetKoseihiBunbo( _
            ByVal kouseihiRecord As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow(), _
            ByVal shoriTsuki As Integer, _
            ByVal nendo As Integer, _
            ByVal seihuKbn As String, _
            ByVal zenNenOutput As String, _
            ByVal kessanShiwakeKbn As Integer _
            ) As Decimal

        ' 月数をセット
        Dim zandaka13 As Integer

        ' Month rule matches GetNendobetuNinzu and the balance readers, so each denominator is
        ' read from the same month as the amounts it divides.
        If nendo > 1 And zenNenOutput.Equals(KimatuZandakaKbn) Then
            ' 前年度、前々年度の基準が決算残高の時は期末
            zandaka13 = 13
        ElseIf nendo = 1 Or zenNenOutput.Equals(ZenNenZenZenKbn) Then
            ' 当期または基準が処理対象月の時は処理対象月
            zandaka13 = shoriTsuki
        End If

        ' 戻り値の初期化
        Dim retKingaku As Decimal



        ' Every total row passed in is summed, so several rows matching the GokeiNaibuID filter
        ' add into one denominator.
        If kessanShiwakeKbn = KessanFukumu Then

            ' 該当条件を満たす科目分繰り返す
            For Each myRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow In kouseihiRecord

                retKingaku += NullReplace.NDec(myRow.Item(Zandaka & zandaka13.ToString))

            Next

        ElseIf kessanShiwakeKbn = KessanFukumuNai Then

            For Each myRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow In kouseihiRecord

                retKingaku += NullReplace.NDec(myRow.Item(Zandaka & zandaka13.ToString & KessanNashi))

            Next
        End If


        ' Negation happens after summing: rows of 300 and 200 under "M" give -500.
        If seihuKbn.Equals(SeihuKbnM) Then
            retKingaku = retKingaku * -1
        End If

        ' 戻り値を返す
        Return retKingaku

    End Function

    ''' <summary>
    ''' 帳票オーダーテーブルから出力選択科目を抽出する
    ''' </summary>
    ''' <param name="chohyoOrderData">帳票オーダーデータセット</param>
    ''' <param name="outputKbn">出力区分</param>
    ''' <param name="retData">出力選択科目帳票オーダーデータセット</param>
    ''' <returns>出力選択科目一覧</returns>
    ''' <remarks>
    ''' 出力区分を見てデータを抽出
    ''' 
    ''' ■処理概要
    ''' 貸借対照表（出力区分が１の場合）
    '''     帳票オーダーのHyoKbnが"1"または"2"で行区分が科目（GyoKbn = 0)または合計行（GyoKbn = 2）のレコードを抽出
    '''     表区分、行連番、科目コードの昇順にデータレコードを抽出する
    ''' 
    ''' 事業活動収支計算書（出力区分が2の場合）
    '''     帳票オーダーのHyoKbnが"3"または"4"で行区分が科目（GyoKbn = 0)または合計行（GyoKbn = 2）のレコードを抽出
    '''     行連番、表区分、科目コードの昇順にデータレコードを抽出し、続けてHyoKbnが"5"のレコードを追加する
    ''' </remarks>
    Private Function SelectAndSortChohyoOrder( _
            ByVal chohyoOrderData As VZaiChohyoOrderExData _
            , ByVal outputKbn As Integer _
            , ByVal retData As VZaiChohyoOrderExData _
            ) As VZaiChohyoOrderExData

        ' 抽出されたデータを入れる
        Dim foundRecords() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' 抽出条件
        Dim strSelect As StringBuilder

        ' Kind 1 sorts by table first, so all HyoKbn 1 lines print before HyoKbn 2 lines. Kind 2
        ' sorts by GyoRenban first, interleaving HyoKbn 3 and 4 lines of the same number. Any
        ' other kind returns retData unchanged.
        If outputKbn = OutputTaishakuKbn Then
            ' 抽出条件作成
            strSelect = New StringBuilder
            ' A line is printable only when its usage flag is 1: KamokuShiyoKbn for account lines,
            ' GokeiShiyoKbn for total lines. Rows of other GyoKbn values are never selected.
            strSelect.Append("(HyoKbn = 1 OR HyoKbn = 2) AND ")
            strSelect.Append("((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR ")
            strSelect.Append("(GyoKbn = 2 AND GokeiShiyoKbn = 1))")

            ' 帳票オーダーデータアクセス
            foundRecords = CType(chohyoOrderData.V_ZaiChohyoOrderEx.Select(strSelect.ToString, "HyoKbn ASC, GyoRenban ASC, KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            ' データセットに詰める
            For Each foundRecord As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In foundRecords

                ' ImportRow copies each row into retData, so the source order set is left
                ' unchanged and keeps serving lookups in CreateReportData.
                retData.V_ZaiChohyoOrderEx.ImportRow(foundRecord)

            Next

        ElseIf outputKbn = OutputSonekiKbn Then
            ' 抽出条件作成
            strSelect = New StringBuilder
            ' KamokuCodeChar is the last sort key, so order rows on the same line and table are
            ' visited in code order and the lowest code prints the group.
            strSelect.Append("(HyoKbn = 3 OR HyoKbn = 4) AND ")
            strSelect.Append("((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR ")
            strSelect.Append("(GyoKbn = 2 AND GokeiShiyoKbn = 1))")

            ' 帳票オーダーデータアクセス
            foundRecords = CType(chohyoOrderData.V_ZaiChohyoOrderEx.Select(strSelect.ToString, "GyoRenban ASC, HyoKbn ASC, KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            ' 表区分5の抽出条件作成
            Dim strSelect2 As StringBuilder = New StringBuilder
            ' HyoKbn 5 rows are appended after every HyoKbn 3 and 4 row, whatever their GyoRenban,
            ' sorted only by GyoRenban.
            strSelect2.Append("(HyoKbn = 5) AND ")
            strSelect2.Append("((GyoKbn = 0 AND KamokuShiyoKbn = 1) OR ")
            strSelect2.Append("(GyoKbn = 2 AND GokeiShiyoKbn = 1))")

            Dim foundRecords2() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

            ' 帳票オーダーデータアクセス
            foundRecords2 = CType(chohyoOrderData.V_ZaiChohyoOrderEx.Select(strSelect2.ToString, "GyoRenban ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            ' データセットに詰める
            For Each foundRecord1 As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In foundRecords
                ' The first batch keeps the interleaved 3 and 4 order and the second batch follows
                ' it, which sets the final print order for kind 2.
                retData.V_ZaiChohyoOrderEx.ImportRow(foundRecord1)
            Next

            ' データセットに詰める
            For Each foundRecord3 As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In foundRecords2
                retData.V_ZaiChohyoOrderEx.ImportRow(foundRecord3)
            Next

        End If

        ' 取得したデータを返す
        Return retData

    End Function

    ''' <summary>
    ''' 正負区分が"M"の時は金額の符号を逆にする
    ''' </summary>
    ''' <param name="value">設定する値</param>
    ''' <param name="seifuKbn">科目の正負区分</param>
    ''' <param name="shoriTsuki">処理対象月</param>
    ''' <param name="targetTsuki">対象列の月</param>
    ''' <returns></returns>
    ''' <remarks>処理対象月と対象列の月が異なる時のみ符号を逆にする</remarks>
    Private Function SetSeihuKbnData(ByVal value As Decimal, ByVal seifuKbn As String, _
        Optional ByVal shoriTsuki As Integer = -1, Optional ByVal targetTsuki As Integer = -2) As Decimal

        ' 設定する値
        Dim retData As Decimal = value

        ' 処理対象月と対象列の月が異なる時
        If Not shoriTsuki = targetTsuki Then
            ' 科目の正負区分により符号の逆転を行う
            If seifuKbn.Equals(SeihuKbnM) Then
                ' Example: with shoriTsuki 5, a column passed with targetTsuki 5 keeps its sign
                ' and one passed with 4 is negated. Calls without the month arguments compare -1
                ' with -2, so under "M" they always flip.
                retData = value * -1
            End If
        End If

        ' 設定する値を返す
        Return retData

    End Function
    ''' <summary>
    ''' 対象科目行の正負区分を帳票オーダーから取得し、"M"の時は金額の符号を逆にする
    ''' </summary>
    ''' <param name="taishoZandakaRow">科目残高データ行</param>
    ''' <param name="taishoChohyoOrderExData">正負区分を取得する帳票オーダーデータ</param>
    ''' <param name="shoriTsuki">処理対象月</param>
    ''' <remarks></remarks>
    Private Sub SetKamokuSeifuKbn(ByVal taishoZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal taishoChohyoOrderExData As VZaiChohyoOrderExData, ByVal shoriTsuki As Integer)
        ' 正負区分の初期化
        Dim taishoGyoKamokuNaibuID As String = "P"

        ' 対応正負区分の取得
        Dim kamokuChohyouRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
            CType(taishoChohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & taishoZandakaRow.KamokuNaibuID), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        ' Uses KamokuTotalSeifuKbn of the first printed order row whose InyoKamokuNaibuID matches
        ' the account; with no match the default "P" leaves the row untouched.
        If kamokuChohyouRow.Length > 0 Then
            taishoGyoKamokuNaibuID = kamokuChohyouRow(0).KamokuTotalSeifuKbn
        End If

        ' 正負区分が"M"の時のみ処理
        If taishoGyoKamokuNaibuID.Equals(SeihuKbnM) Then

            ' 決算なし
            ' １
            taishoZandakaRow.KarikataHasseiGaku1KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku1KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 1)
            ' The debit and credit occurrence columns pass their own month, so only the processing
            ' month's pair keeps its sign; the occurrence and balance columns are negated in all
            ' 13 months.
            taishoZandakaRow.KashikataHasseiGaku1KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku1KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 1)
            taishoZandakaRow.HasseiGaku1KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku1KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka1KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka1KessanNashi, taishoGyoKamokuNaibuID)
            ' ２
            taishoZandakaRow.KarikataHasseiGaku2KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku2KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 2)
            taishoZandakaRow.KashikataHasseiGaku2KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku2KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 2)
            taishoZandakaRow.HasseiGaku2KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku2KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka2KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka2KessanNashi, taishoGyoKamokuNaibuID)
            ' ３
            taishoZandakaRow.KarikataHasseiGaku3KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku3KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 3)
            taishoZandakaRow.KashikataHasseiGaku3KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku3KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 3)
            taishoZandakaRow.HasseiGaku3KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku3KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka3KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka3KessanNashi, taishoGyoKamokuNaibuID)
            ' ４
            taishoZandakaRow.KarikataHasseiGaku4KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku4KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 4)
            taishoZandakaRow.KashikataHasseiGaku4KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku4KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 4)
            taishoZandakaRow.HasseiGaku4KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku4KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka4KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka4KessanNashi, taishoGyoKamokuNaibuID)
            ' 5
            taishoZandakaRow.KarikataHasseiGaku5KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku5KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 5)
            taishoZandakaRow.KashikataHasseiGaku5KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku5KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 5)
            taishoZandakaRow.HasseiGaku5KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku5KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka5KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka5KessanNashi, taishoGyoKamokuNaibuID)
            ' ６
            taishoZandakaRow.KarikataHasseiGaku6KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku6KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 6)
            taishoZandakaRow.KashikataHasseiGaku6KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku6KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 6)
            taishoZandakaRow.HasseiGaku6KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku6KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka6KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka6KessanNashi, taishoGyoKamokuNaibuID)
            ' 7
            taishoZandakaRow.KarikataHasseiGaku7KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku7KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 7)
            taishoZandakaRow.KashikataHasseiGaku7KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku7KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 7)
            taishoZandakaRow.HasseiGaku7KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku7KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka7KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka7KessanNashi, taishoGyoKamokuNaibuID)
            ' 8
            taishoZandakaRow.KarikataHasseiGaku8KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku8KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 8)
            taishoZandakaRow.KashikataHasseiGaku8KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku8KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 8)
            taishoZandakaRow.HasseiGaku8KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku8KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka8KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka8KessanNashi, taishoGyoKamokuNaibuID)
            ' 9
            taishoZandakaRow.KarikataHasseiGaku9KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku9KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 9)
            taishoZandakaRow.KashikataHasseiGaku9KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku9KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 9)
            taishoZandakaRow.HasseiGaku9KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku9KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka9KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka9KessanNashi, taishoGyoKamokuNaibuID)
            ' 10
            taishoZandakaRow.KarikataHasseiGaku10KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku10KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 10)
            taishoZandakaRow.KashikataHasseiGaku10KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku10KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 10)
            taishoZandakaRow.HasseiGaku10KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku10KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka10KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka10KessanNashi, taishoGyoKamokuNaibuID)
            ' 11
            taishoZandakaRow.KarikataHasseiGaku11KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku11KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 11)
            taishoZandakaRow.KashikataHasseiGaku11KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku11KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 11)
            taishoZandakaRow.HasseiGaku11KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku11KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka11KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka11KessanNashi, taishoGyoKamokuNaibuID)
            ' 12
            taishoZandakaRow.KarikataHasseiGaku12KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku12KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 12)
            taishoZandakaRow.KashikataHasseiGaku12KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku12KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 12)
            taishoZandakaRow.HasseiGaku12KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku12KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka12KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka12KessanNashi, taishoGyoKamokuNaibuID)
            ' 13
            taishoZandakaRow.KarikataHasseiGaku13KessanNashi = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku13KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 13)
            taishoZandakaRow.KashikataHasseiGaku13KessanNashi = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku13KessanNashi, taishoGyoKamokuNaibuID, shoriTsuki, 13)
            taishoZandakaRow.HasseiGaku13KessanNashi = SetSeihuKbnData(taishoZandakaRow.HasseiGaku13KessanNashi, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka13KessanNashi = SetSeihuKbnData(taishoZandakaRow.Zandaka13KessanNashi, taishoGyoKamokuNaibuID)

            ' 決算含む
            ' １
            taishoZandakaRow.KarikataHasseiGaku1 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku1, taishoGyoKamokuNaibuID, shoriTsuki, 1)
            ' The columns with closing entries get the same treatment as those without, so the
            ' sign is the same whichever KessanShiwakeKbn later picks.
            taishoZandakaRow.KashikataHasseiGaku1 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku1, taishoGyoKamokuNaibuID, shoriTsuki, 1)
            taishoZandakaRow.HasseiGaku1 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku1, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka1 = SetSeihuKbnData(taishoZandakaRow.Zandaka1, taishoGyoKamokuNaibuID)
            ' ２
            taishoZandakaRow.KarikataHasseiGaku2 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku2, taishoGyoKamokuNaibuID, shoriTsuki, 2)
            taishoZandakaRow.KashikataHasseiGaku2 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku2, taishoGyoKamokuNaibuID, shoriTsuki, 2)
            taishoZandakaRow.HasseiGaku2 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku2, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka2 = SetSeihuKbnData(taishoZandakaRow.Zandaka2, taishoGyoKamokuNaibuID)
            ' ３
            taishoZandakaRow.KarikataHasseiGaku3 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku3, taishoGyoKamokuNaibuID, shoriTsuki, 3)
            taishoZandakaRow.KashikataHasseiGaku3 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku3, taishoGyoKamokuNaibuID, shoriTsuki, 3)
            taishoZandakaRow.HasseiGaku3 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku3, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka3 = SetSeihuKbnData(taishoZandakaRow.Zandaka3, taishoGyoKamokuNaibuID)
            ' ４
            taishoZandakaRow.KarikataHasseiGaku4 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku4, taishoGyoKamokuNaibuID, shoriTsuki, 4)
            taishoZandakaRow.KashikataHasseiGaku4 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku4, taishoGyoKamokuNaibuID, shoriTsuki, 4)
            taishoZandakaRow.HasseiGaku4 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku4, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka4 = SetSeihuKbnData(taishoZandakaRow.Zandaka4, taishoGyoKamokuNaibuID)
            ' 5
            taishoZandakaRow.KarikataHasseiGaku5 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku5, taishoGyoKamokuNaibuID, shoriTsuki, 5)
            taishoZandakaRow.KashikataHasseiGaku5 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku5, taishoGyoKamokuNaibuID, shoriTsuki, 5)
            taishoZandakaRow.HasseiGaku5 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku5, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka5 = SetSeihuKbnData(taishoZandakaRow.Zandaka5, taishoGyoKamokuNaibuID)
            ' ６
            taishoZandakaRow.KarikataHasseiGaku6 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku6, taishoGyoKamokuNaibuID, shoriTsuki, 6)
            taishoZandakaRow.KashikataHasseiGaku6 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku6, taishoGyoKamokuNaibuID, shoriTsuki, 6)
            taishoZandakaRow.HasseiGaku6 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku6, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka6 = SetSeihuKbnData(taishoZandakaRow.Zandaka6, taishoGyoKamokuNaibuID)
            ' 7
            taishoZandakaRow.KarikataHasseiGaku7 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku7, taishoGyoKamokuNaibuID, shoriTsuki, 7)
            taishoZandakaRow.KashikataHasseiGaku7 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku7, taishoGyoKamokuNaibuID, shoriTsuki, 7)
            taishoZandakaRow.HasseiGaku7 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku7, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka7 = SetSeihuKbnData(taishoZandakaRow.Zandaka7, taishoGyoKamokuNaibuID)
            ' 8
            taishoZandakaRow.KarikataHasseiGaku8 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku8, taishoGyoKamokuNaibuID, shoriTsuki, 8)
            taishoZandakaRow.KashikataHasseiGaku8 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku8, taishoGyoKamokuNaibuID, shoriTsuki, 8)
            taishoZandakaRow.HasseiGaku8 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku8, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka8 = SetSeihuKbnData(taishoZandakaRow.Zandaka8, taishoGyoKamokuNaibuID)
            ' 9
            taishoZandakaRow.KarikataHasseiGaku9 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku9, taishoGyoKamokuNaibuID, shoriTsuki, 9)
            taishoZandakaRow.KashikataHasseiGaku9 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku9, taishoGyoKamokuNaibuID, shoriTsuki, 9)
            taishoZandakaRow.HasseiGaku9 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku9, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka9 = SetSeihuKbnData(taishoZandakaRow.Zandaka9, taishoGyoKamokuNaibuID)
            ' 10
            taishoZandakaRow.KarikataHasseiGaku10 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku10, taishoGyoKamokuNaibuID, shoriTsuki, 10)
            taishoZandakaRow.KashikataHasseiGaku10 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku10, taishoGyoKamokuNaibuID, shoriTsuki, 10)
            taishoZandakaRow.HasseiGaku10 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku10, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka10 = SetSeihuKbnData(taishoZandakaRow.Zandaka10, taishoGyoKamokuNaibuID)
            ' 11
            taishoZandakaRow.KarikataHasseiGaku11 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku11, taishoGyoKamokuNaibuID, shoriTsuki, 11)
            taishoZandakaRow.KashikataHasseiGaku11 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku11, taishoGyoKamokuNaibuID, shoriTsuki, 11)
            taishoZandakaRow.HasseiGaku11 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku11, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka11 = SetSeihuKbnData(taishoZandakaRow.Zandaka11, taishoGyoKamokuNaibuID)
            ' 12
            taishoZandakaRow.KarikataHasseiGaku12 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku12, taishoGyoKamokuNaibuID, shoriTsuki, 12)
            taishoZandakaRow.KashikataHasseiGaku12 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku12, taishoGyoKamokuNaibuID, shoriTsuki, 12)
            taishoZandakaRow.HasseiGaku12 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku12, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka12 = SetSeihuKbnData(taishoZandakaRow.Zandaka12, taishoGyoKamokuNaibuID)
            ' 13
            taishoZandakaRow.KarikataHasseiGaku13 = SetSeihuKbnData(taishoZandakaRow.KarikataHasseiGaku13, taishoGyoKamokuNaibuID, shoriTsuki, 13)
            taishoZandakaRow.KashikataHasseiGaku13 = SetSeihuKbnData(taishoZandakaRow.KashikataHasseiGaku13, taishoGyoKamokuNaibuID, shoriTsuki, 13)
            taishoZandakaRow.HasseiGaku13 = SetSeihuKbnData(taishoZandakaRow.HasseiGaku13, taishoGyoKamokuNaibuID)
            taishoZandakaRow.Zandaka13 = SetSeihuKbnData(taishoZandakaRow.Zandaka13, taishoGyoKamokuNaibuID)
        End If
    End Sub

    ''' <summary>
    ''' 科目データを集計する
    ''' </summary>
    ''' <param name="kamokuRow">集計用科目データ</param>
    ''' <param name="zenNenOutput">集計計算設定</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳設定</param>
    ''' <param name="kiKbn">計算対象科目の表示期間</param>
    ''' <returns>集計した科目残高データの一行</returns>
    Private Function SumKamokuDataRow(ByVal kamokuRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                ByVal zenNenOutput As String, _
                ByVal shoriTsuki As Integer, _
                ByVal kessanShiwakeKbn As Integer, _
                ByVal outputKbn As Integer, _
                ByVal kiKbn As Integer, _
                ByVal taishoChohyoOrderExData As VZaiChohyoOrderExData) _
                As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        ' 集計対象の科目データセット
        Dim kamokuData As New CZaiKamokuZandakaData

        ' 集計結果の行
        Dim tmpKamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' ImportRow copies the selected rows into a new dataset whose table also supplies the new
        ' summed row, so the cached period tables are only read here.
        For Each myRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuRow
            kamokuData.C_ZaiKamokuZandaka.ImportRow(myRow)
        Next

        ' データセットより行作成を行う
        tmpKamokuRow = kamokuData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow

        ' 科目情報をコピーする行
        Dim targetZandaka As Integer = GetTaishoKingakuIndex(kamokuRow, outputKbn, shoriTsuki, kessanShiwakeKbn, kiKbn)

        ' 対象科目の科目情報をコピーする

        If kamokuRow.Length > 0 Then

            ' Identification columns come from the first member with a non-zero amount in this
            ' period, or member 0 if none; GetTaishoKingakuIndex scans kamokuRow, whose order
            ' matches the imported rows. With no members this block is skipped.
            tmpKamokuRow.KamokuNaibuID = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).KamokuNaibuID                  ' 科目内部ID
            tmpKamokuRow.HojoNaibuID = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).HojoNaibuID                      ' 補助科目内部ID
            tmpKamokuRow.KamokuCode = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).KamokuCode                        ' 科目コード
            tmpKamokuRow.KamokuCodeChar = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).KamokuCodeChar                ' 科目コード(文字列)
            tmpKamokuRow.HojoCode = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).HojoCode                            ' 補助科目コード
            tmpKamokuRow.KamokuHyojiName = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).KamokuHyojiName              ' 科目表示名称
            tmpKamokuRow.HojoHyojiName = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).HojoHyojiName                  ' 補助科目表示名称
            tmpKamokuRow.YosoKbn = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).YosoKbn                              ' 要素区分
            tmpKamokuRow.KariKashiKbn = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).KariKashiKbn                    ' 借方貸方区分
            tmpKamokuRow.BSPLKbn = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).BSPLKbn                              ' BSPL区分
            tmpKamokuRow.TotalHyoKbn = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).TotalHyoKbn                      ' 集計表対象区分
            tmpKamokuRow.TotalLevelKbn = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).TotalLevelKbn                  ' 集計階層
            tmpKamokuRow.TotalSeifuKbn = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).TotalSeifuKbn                  ' 集計正負区分
            tmpKamokuRow.ShukeisakiNaibuID = kamokuData.C_ZaiKamokuZandaka.Item(targetZandaka).ShukeisakiNaibuID          ' 集計先内部ID

        End If

        ' 残高を集計する
        For Each jissekiZandaka As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow In kamokuData.C_ZaiKamokuZandaka

            ' 符号処理を実行
            Dim seifuKbn As String = "P"

            ' 対応正負区分の取得
            Dim kamokuChohyouRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
                CType(taishoChohyoOrderExData.V_ZaiChohyoOrderEx.Select("InyoKamokuNaibuID = " & jissekiZandaka.KamokuNaibuID), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
            ' Each member's own KamokuTotalSeifuKbn signs it before adding, so a group can mix
            ' added and subtracted accounts: members of 800 ("P") and 300 ("M") give 500 in a
            ' balance column.
            If kamokuChohyouRow.Length > 0 Then
                seifuKbn = kamokuChohyouRow(0).KamokuTotalSeifuKbn
            End If

            ' KishuZandaka is summed as stored, without any sign change.
            tmpKamokuRow.KishuZandaka += jissekiZandaka.KishuZandaka

            ' 決算なし
            ' １
            tmpKamokuRow.KarikataHasseiGaku1KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku1KessanNashi, seifuKbn, shoriTsuki, 1)
            ' As in SetKamokuSeifuKbn, the processing month's debit and credit pair is added
            ' unsigned, while other months' pairs and all occurrence and balance columns follow
            ' the member's sign class.
            tmpKamokuRow.KashikataHasseiGaku1KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku1KessanNashi, seifuKbn, shoriTsuki, 1)
            tmpKamokuRow.HasseiGaku1KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku1KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka1KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka1KessanNashi, seifuKbn)
            ' ２
            tmpKamokuRow.KarikataHasseiGaku2KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku2KessanNashi, seifuKbn, shoriTsuki, 2)
            tmpKamokuRow.KashikataHasseiGaku2KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku2KessanNashi, seifuKbn, shoriTsuki, 2)
            tmpKamokuRow.HasseiGaku2KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku2KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka2KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka2KessanNashi, seifuKbn)
            ' ３
            tmpKamokuRow.KarikataHasseiGaku3KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku3KessanNashi, seifuKbn, shoriTsuki, 3)
            tmpKamokuRow.KashikataHasseiGaku3KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku3KessanNashi, seifuKbn, shoriTsuki, 3)
            tmpKamokuRow.HasseiGaku3KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku3KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka3KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka3KessanNashi, seifuKbn)
            ' ４
            tmpKamokuRow.KarikataHasseiGaku4KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku4KessanNashi, seifuKbn, shoriTsuki, 4)
            tmpKamokuRow.KashikataHasseiGaku4KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku4KessanNashi, seifuKbn, shoriTsuki, 4)
            tmpKamokuRow.HasseiGaku4KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku4KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka4KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka4KessanNashi, seifuKbn)
            ' 5
            tmpKamokuRow.KarikataHasseiGaku5KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku5KessanNashi, seifuKbn, shoriTsuki, 5)
            tmpKamokuRow.KashikataHasseiGaku5KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku5KessanNashi, seifuKbn, shoriTsuki, 5)
            tmpKamokuRow.HasseiGaku5KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku5KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka5KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka5KessanNashi, seifuKbn)
            ' ６
            tmpKamokuRow.KarikataHasseiGaku6KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku6KessanNashi, seifuKbn, shoriTsuki, 6)
            tmpKamokuRow.KashikataHasseiGaku6KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku6KessanNashi, seifuKbn, shoriTsuki, 6)
            tmpKamokuRow.HasseiGaku6KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku6KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka6KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka6KessanNashi, seifuKbn)
            ' 7
            tmpKamokuRow.KarikataHasseiGaku7KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku7KessanNashi, seifuKbn, shoriTsuki, 7)
            tmpKamokuRow.KashikataHasseiGaku7KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku7KessanNashi, seifuKbn, shoriTsuki, 7)
            tmpKamokuRow.HasseiGaku7KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku7KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka7KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka7KessanNashi, seifuKbn)
            ' 8
            tmpKamokuRow.KarikataHasseiGaku8KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku8KessanNashi, seifuKbn, shoriTsuki, 8)
            tmpKamokuRow.KashikataHasseiGaku8KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku8KessanNashi, seifuKbn, shoriTsuki, 8)
            tmpKamokuRow.HasseiGaku8KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku8KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka8KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka8KessanNashi, seifuKbn)
            ' 9
            tmpKamokuRow.KarikataHasseiGaku9KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku9KessanNashi, seifuKbn, shoriTsuki, 9)
            tmpKamokuRow.KashikataHasseiGaku9KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku9KessanNashi, seifuKbn, shoriTsuki, 9)
            tmpKamokuRow.HasseiGaku9KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku9KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka9KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka9KessanNashi, seifuKbn)
            ' 10
            tmpKamokuRow.KarikataHasseiGaku10KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku10KessanNashi, seifuKbn, shoriTsuki, 10)
            tmpKamokuRow.KashikataHasseiGaku10KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku10KessanNashi, seifuKbn, shoriTsuki, 10)
            tmpKamokuRow.HasseiGaku10KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku10KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka10KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka10KessanNashi, seifuKbn)
            ' 11
            tmpKamokuRow.KarikataHasseiGaku11KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku11KessanNashi, seifuKbn, shoriTsuki, 11)
            tmpKamokuRow.KashikataHasseiGaku11KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku11KessanNashi, seifuKbn, shoriTsuki, 11)
            tmpKamokuRow.HasseiGaku11KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku11KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka11KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka11KessanNashi, seifuKbn)
            ' 12
            tmpKamokuRow.KarikataHasseiGaku12KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku12KessanNashi, seifuKbn, shoriTsuki, 12)
            tmpKamokuRow.KashikataHasseiGaku12KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku12KessanNashi, seifuKbn, shoriTsuki, 12)
            tmpKamokuRow.HasseiGaku12KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku12KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka12KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka12KessanNashi, seifuKbn)
            ' 13
            tmpKamokuRow.KarikataHasseiGaku13KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku13KessanNashi, seifuKbn, shoriTsuki, 13)
            tmpKamokuRow.KashikataHasseiGaku13KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku13KessanNashi, seifuKbn, shoriTsuki, 13)
            tmpKamokuRow.HasseiGaku13KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku13KessanNashi, seifuKbn)
            tmpKamokuRow.Zandaka13KessanNashi += Me.SetSeihuKbnData(jissekiZandaka.Zandaka13KessanNashi, seifuKbn)


            ' 決算含む
            ' １
            tmpKamokuRow.KarikataHasseiGaku1 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku1, seifuKbn, shoriTsuki, 1)
            ' Columns with closing entries are summed by the same rules, so both KessanShiwakeKbn
            ' choices see the same signed totals.
            tmpKamokuRow.KashikataHasseiGaku1 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku1, seifuKbn, shoriTsuki, 1)
            tmpKamokuRow.HasseiGaku1 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku1, seifuKbn)
            tmpKamokuRow.Zandaka1 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka1, seifuKbn)
            ' ２
            tmpKamokuRow.KarikataHasseiGaku2 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku2, seifuKbn, shoriTsuki, 2)
            tmpKamokuRow.KashikataHasseiGaku2 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku2, seifuKbn, shoriTsuki, 2)
            tmpKamokuRow.HasseiGaku2 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku2, seifuKbn)
            tmpKamokuRow.Zandaka2 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka2, seifuKbn)
            ' ３
            tmpKamokuRow.KarikataHasseiGaku3 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku3, seifuKbn, shoriTsuki, 3)
            tmpKamokuRow.KashikataHasseiGaku3 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku3, seifuKbn, shoriTsuki, 3)
            tmpKamokuRow.HasseiGaku3 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku3, seifuKbn)
            tmpKamokuRow.Zandaka3 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka3, seifuKbn)
            ' ４
            tmpKamokuRow.KarikataHasseiGaku4 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku4, seifuKbn, shoriTsuki, 4)
            tmpKamokuRow.KashikataHasseiGaku4 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku4, seifuKbn, shoriTsuki, 4)
            tmpKamokuRow.HasseiGaku4 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku4, seifuKbn)
            tmpKamokuRow.Zandaka4 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka4, seifuKbn)
            ' 5
            tmpKamokuRow.KarikataHasseiGaku5 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku5, seifuKbn, shoriTsuki, 5)
            tmpKamokuRow.KashikataHasseiGaku5 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku5, seifuKbn, shoriTsuki, 5)
            tmpKamokuRow.HasseiGaku5 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku5, seifuKbn)
            tmpKamokuRow.Zandaka5 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka5, seifuKbn)
            ' ６
            tmpKamokuRow.KarikataHasseiGaku6 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku6, seifuKbn, shoriTsuki, 6)
            tmpKamokuRow.KashikataHasseiGaku6 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku6, seifuKbn, shoriTsuki, 6)
            tmpKamokuRow.HasseiGaku6 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku6, seifuKbn)
            tmpKamokuRow.Zandaka6 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka6, seifuKbn)
            ' 7
            tmpKamokuRow.KarikataHasseiGaku7 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku7, seifuKbn, shoriTsuki, 7)
            tmpKamokuRow.KashikataHasseiGaku7 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku7, seifuKbn, shoriTsuki, 7)
            tmpKamokuRow.HasseiGaku7 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku7, seifuKbn)
            tmpKamokuRow.Zandaka7 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka7, seifuKbn)
            ' 8
            tmpKamokuRow.KarikataHasseiGaku8 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku8, seifuKbn, shoriTsuki, 8)
            tmpKamokuRow.KashikataHasseiGaku8 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku8, seifuKbn, shoriTsuki, 8)
            tmpKamokuRow.HasseiGaku8 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku8, seifuKbn)
            tmpKamokuRow.Zandaka8 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka8, seifuKbn)
            ' 9
            tmpKamokuRow.KarikataHasseiGaku9 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku9, seifuKbn, shoriTsuki, 9)
            tmpKamokuRow.KashikataHasseiGaku9 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku9, seifuKbn, shoriTsuki, 9)
            tmpKamokuRow.HasseiGaku9 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku9, seifuKbn)
            tmpKamokuRow.Zandaka9 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka9, seifuKbn)
            ' 10
            tmpKamokuRow.KarikataHasseiGaku10 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku10, seifuKbn, shoriTsuki, 10)
            tmpKamokuRow.KashikataHasseiGaku10 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku10, seifuKbn, shoriTsuki, 10)
            tmpKamokuRow.HasseiGaku10 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku10, seifuKbn)
            tmpKamokuRow.Zandaka10 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka10, seifuKbn)
            ' 11
            tmpKamokuRow.KarikataHasseiGaku11 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku11, seifuKbn, shoriTsuki, 11)
            tmpKamokuRow.KashikataHasseiGaku11 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku11, seifuKbn, shoriTsuki, 11)
            tmpKamokuRow.HasseiGaku11 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku11, seifuKbn)
            tmpKamokuRow.Zandaka11 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka11, seifuKbn)
            ' 12
            tmpKamokuRow.KarikataHasseiGaku12 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku12, seifuKbn, shoriTsuki, 12)
            tmpKamokuRow.KashikataHasseiGaku12 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku12, seifuKbn, shoriTsuki, 12)
            tmpKamokuRow.HasseiGaku12 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku12, seifuKbn)
            tmpKamokuRow.Zandaka12 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka12, seifuKbn)
            ' 13
            tmpKamokuRow.KarikataHasseiGaku13 += Me.SetSeihuKbnData(jissekiZandaka.KarikataHasseiGaku13, seifuKbn, shoriTsuki, 13)
            tmpKamokuRow.KashikataHasseiGaku13 += Me.SetSeihuKbnData(jissekiZandaka.KashikataHasseiGaku13, seifuKbn, shoriTsuki, 13)
            tmpKamokuRow.HasseiGaku13 += Me.SetSeihuKbnData(jissekiZandaka.HasseiGaku13, seifuKbn)
            tmpKamokuRow.Zandaka13 += Me.SetSeihuKbnData(jissekiZandaka.Zandaka13, seifuKbn)
        Next

        ' 作成された行を配列にして返す
        Dim retKamokuDataRowArray(0) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' The summed row is never added to kamokuData's table; it is returned alone in a
        ' one-element array.
        retKamokuDataRowArray(0) = tmpKamokuRow

        ' データを返す
        Return retKamokuDataRowArray

    End Function

    ''' <summary>
    ''' 金額データの存在をチェック。
    ''' </summary>
    ''' <param name="addRow"></param>
    ''' <remarks></remarks>
    Private Function SelectValeData(ByVal addRow As CZaiGokiTaihiMeisaiData.C_ZaiGokiTaihiMeisaiRow) As Boolean

        ' 行データがない時
        If addRow Is Nothing Then
            ' A missing row is rejected before its amounts are read.
            Return False
        End If

        ' 金額がすべて０の時
        If addRow.Kingaku1 = 0 AndAlso _
            addRow.Kingaku2 = 0 AndAlso _
            addRow.Kingaku3 = 0 AndAlso _
            addRow.Kingaku4 = 0 AndAlso _
            addRow.Kingaku5 = 0 Then
            ' Only the five period amounts are checked, so a total line whose amounts are all 0 is
            ' dropped like an account line.
            Return False
        End If

        ' Any non-zero amount in any period, positive or negative, keeps the row.
        Return True
    End Function

    ''' <summary>
    ''' 指定された文字列から半角／全角のスペースを削除する
    ''' </summary>
    ''' <param name="target">対象文字列</param>
    ''' <returns>スペース削除後の文字列</returns>
    ''' <remarks></remarks>
    Private Function DeleteSpace(ByVal target As String) As String

        ' Spaces are removed anywhere in the name, not only at the ends; the full-width space is
        ' removed in the next step.
        target = target.Replace(" ", "")
        target = target.Replace("　", "")

        Return target
    End Function

    ''' <summary>
    ''' 前年比演算処理
    ''' </summary>
    ''' <param name="kingaku">算出金額</param>
    ''' <param name="zennenKingaku">比較金額</param>
    ''' <returns>前年比</returns>
    ''' <remarks>計算式 前年比＝(算出行の値/前年の値)*100</remarks>
    Private Function GetZennenhi(ByVal kingaku As Decimal, ByVal zennenKingaku As Decimal) As Decimal

        ' Starts at 0 and is returned as 0 when the comparison amount is 0, avoiding a division by
        ' zero.
        Dim retZennenhi As Decimal

        ' 比較金額が０の時は０とする
        If zennenKingaku = 0 Then
            ' Example: 1,234 against 1,000 gives 123.4; the result is cut to two decimals by the
            ' framework's Math.RoundDownAfterPoint.
            retZennenhi = 0
        Else
            ' 前年比演算
            retZennenhi = (kingaku / zennenKingaku) * 100

            ' 小数点第三位以降を切り捨てる
            retZennenhi = Math.RoundDownAfterPoint(retZennenhi, 2)

            ' 10000を超える時は上限値とする
            If retZennenhi > 10000 Then
                ' Only values above 10000 are capped at 9999.99; exactly 10000 stays, and negative
                ' ratios are not limited.
                retZennenhi = 9999.99D
            End If

        End If

        Return retZennenhi

    End Function

    ''' <summary>
    ''' 構成比演算処理
    ''' </summary>
    ''' <param name="kingaku">算出金額</param>
    ''' <param name="bunbo">分母</param>
    ''' <returns>構成比</returns>
    ''' <remarks>計算式 構成比＝(算出行の値/分母)*100</remarks>
    Private Function GetKoseihi(ByVal kingaku As Decimal, ByVal bunbo As Decimal) As Decimal

        ' Composition ratio with a zero denominator returns 0.
        Dim retKoseihi As Decimal

        ' 分母が０の時は０とする
        If bunbo = 0 Then
            ' Unlike the trend and year-on-year ratios there is no upper cap: 3,000,000 over
            ' 10,000 gives 30000.
            retKoseihi = 0
        Else
            ' 構成比演算
            retKoseihi = (kingaku / bunbo) * 100

            ' 小数点第三位以降を切り捨てる
            retKoseihi = Math.RoundDownAfterPoint(retKoseihi, 2)

        End If

        Return retKoseihi

    End Function

    ''' <summary>
    ''' 推移演算処理
    ''' </summary>
    ''' <returns>推移</returns>
    ''' <remarks>計算式 推移＝(算出行の値/基準年度の値)*100</remarks>
    Private Function GetSusei(ByVal kingaku As Decimal, ByVal suseiKijun As Decimal) As Decimal

        ' Trend ratio against the base column chosen in MakeMeisaiData; a zero base returns 0 for
        ' every column.
        Dim retSusei As Decimal

        ' 基準年度の値が０の時は０とする
        If suseiKijun = 0 Then
            ' Example: 150,000 against a base of 120,000 gives 125; like GetZennenhi, values above
            ' 10000 become 9999.99.
            retSusei = 0
        Else
            ' 推移演算
            retSusei = (kingaku / suseiKijun) * 100

            ' 小数点第三位以降を切り捨てる
            retSusei = Math.RoundDownAfterPoint(retSusei, 2)

            ' 10000を超える時は上限値とする
            If retSusei > 10000 Then
                retSusei = 9999.99D
            End If

        End If

        Return retSusei

    End Function

    ''' <summary>
    ''' 科目行の加仮減仮区分のセット処理
    ''' </summary>
    ''' <param name="meisaiData">明細データセット</param>
    ''' <returns>明細データセット</returns>
    ''' <remarks></remarks>
    Private Function SetKasenKbn(ByVal meisaiData As CZaiGokiTaihiMeisaiData) As CZaiGokiTaihiMeisaiData

        ' Index of the next detail row, compared with the current one.
        Dim kensakuKasenKbn As Integer

        ' 同じ処理対象月の次の行の加仮減仮区分が大きい時はその値を設定する
        For rowCnt As Integer = 0 To meisaiData.C_ZaiGokiTaihiMeisai.Rows.Count - 1

            ' Rows are compared in the order they were added, which is month by month in print
            ' order, so neighbours of the same Tsukisu are consecutive lines of one month.
            kensakuKasenKbn = rowCnt + 1

            ' The final row has no next row, and the last row of each month faces a row of another
            ' month, so neither is changed.
            If kensakuKasenKbn < meisaiData.C_ZaiGokiTaihiMeisai.Rows.Count Then

                ' 次の行が同じ処理対象月の時
                If meisaiData.C_ZaiGokiTaihiMeisai(rowCnt).Tsukisu = meisaiData.C_ZaiGokiTaihiMeisai(kensakuKasenKbn).Tsukisu Then

                    ' 行の加仮減仮区分が次の行のそれより小さい場合は設定する
                    If meisaiData.C_ZaiGokiTaihiMeisai(rowCnt).KasenKbn < meisaiData.C_ZaiGokiTaihiMeisai(kensakuKasenKbn).KasenKbn Then

                        ' Row i+1 is changed only after row i reads it, so each row takes the
                        ' larger of its own and the next row's original value without cascading:
                        ' 0, 1, 2 becomes 1, 2, 2.
                        meisaiData.C_ZaiGokiTaihiMeisai(rowCnt).KasenKbn = meisaiData.C_ZaiGokiTaihiMeisai(kensakuKasenKbn).KasenKbn
                    End If

                End If

            End If
        Next

        ' The same dataset is returned after being changed in place.
        Return (meisaiData)

    End Function

    ''' <summary>
    ''' 金額を千円単位に変換する
    ''' </summary>
    ''' <param name="meisaiDataRow">値を設定する行</param>
    ''' <remarks></remarks>
    Private Function SetSenTaniKingaku(ByVal meisaiDataRow As CZaiGokiTaihiMeisaiData.C_ZaiGokiTaihiMeisaiRow) As CZaiGokiTaihiMeisaiData.C_ZaiGokiTaihiMeisaiRow

        ' 1000で割り、小数部は切り捨てる

        ' 各期の金額
        meisaiDataRow.Kingaku1 = Math.RoundDownAfterPoint(meisaiDataRow.Kingaku1 / 1000, 0)
        ' Example: 12,345 yen becomes 12 thousand yen; each column is converted from its yen value
        ' on its own.
        meisaiDataRow.Kingaku2 = Math.RoundDownAfterPoint(meisaiDataRow.Kingaku2 / 1000, 0)
        meisaiDataRow.Kingaku3 = Math.RoundDownAfterPoint(meisaiDataRow.Kingaku3 / 1000, 0)
        meisaiDataRow.Kingaku4 = Math.RoundDownAfterPoint(meisaiDataRow.Kingaku4 / 1000, 0)
        meisaiDataRow.Kingaku5 = Math.RoundDownAfterPoint(meisaiDataRow.Kingaku5 / 1000, 0)

        ' 前期増減額
        meisaiDataRow.ZenkiZogenKingaku = Math.RoundDownAfterPoint(meisaiDataRow.ZenkiZogenKingaku / 1000, 0)
        ' 前年度比・構成比は対象外

        Return meisaiDataRow

    End Function
    ''' <summary>
    ''' 科目表示名を取得する
    ''' </summary>
    ''' <param name="zandakaRow"></param>
    ''' <param name="chyOrder"></param>
    ''' <param name="outputKbn"></param>
    ''' <param name="kessanShiwakeKbn"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKamokuHyojiName(ByVal zandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal chyOrder As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal outputKbn As Integer, ByVal kessanShiwakeKbn As Integer, ByVal tsukisu As Integer) As String

        ' The order row's KamokuHyojiName is kept when no period has a non-zero amount.
        Dim hyojiName As String = chyOrder.KamokuHyojiName
        Dim zandakaCharKamokuName As String = ""
        Dim zandakaKingaku As Decimal
        Dim intCt As Integer = 0

        ' Among periods with a non-zero amount, the one whose row has the smallest KamokuCodeChar
        ' supplies the name; ties keep the newer period because only a strictly smaller code
        ' replaces the choice.
        zandakaKingaku = GetCheckKingaku(zandakaRow(0), outputKbn, tsukisu, kessanShiwakeKbn, 1)

        If zandakaKingaku <> 0 Then
            intCt = 1
            zandakaCharKamokuName = zandakaRow(0).KamokuCodeChar
        End If

        ' Example: period 0 with code "1110" and period 2 with code "1105", both non-zero, select
        ' period 2's row and its name.
        For ii As Integer = 1 To 4
            zandakaKingaku = GetCheckKingaku(zandakaRow(ii), outputKbn, tsukisu, kessanShiwakeKbn, ii + 1)

            If zandakaKingaku <> 0 Then

                If zandakaCharKamokuName.Length = 0 Then
                    intCt = ii + 1
                    zandakaCharKamokuName = zandakaRow(ii).KamokuCodeChar

                ElseIf String.Compare(zandakaCharKamokuName, zandakaRow(ii).KamokuCodeChar) > 0 Then
                    intCt = ii + 1
                    zandakaCharKamokuName = zandakaRow(ii).KamokuCodeChar
                End If
            End If
        Next

        ' intCt is one more than the chosen index, so 1 maps to the current period and 5 to four
        ' periods back; 0 keeps the default name.
        Select Case intCt
            Case 1
                hyojiName = zandakaRow(0).KamokuHyojiName
            Case 2
                hyojiName = zandakaRow(1).KamokuHyojiName
            Case 3
                hyojiName = zandakaRow(2).KamokuHyojiName
            Case 4
                hyojiName = zandakaRow(3).KamokuHyojiName
            Case 5
                hyojiName = zandakaRow(4).KamokuHyojiName
        End Select

        ' The returned name still contains spaces; MakeMeisaiData removes them through
        ' DeleteSpace.
        Return hyojiName

    End Function
    ''' <summary>
    ''' 金額をチェックする
    ''' </summary>
    ''' <param name="zandakaRow">科目データセット</param>
    ''' <param name="outputKbn">出力区分</param>
    ''' <param name="kiKbn">計算対象科目の表示期間</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳設定</param>
    ''' <param name="tsukisu">処理対象月数</param>
    ''' <returns>金額</returns>
    Private Function GetCheckKingaku(ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal outputKbn As Integer, ByVal tsukisu As Integer, ByVal kessanShiwakeKbn As Integer, ByVal kiKbn As Integer) As Decimal

        Dim kingaku As Decimal = 0

        ' Reads the ZennnenOutput setting from m_OutputStyleData, which CreateReportData loads, so
        ' these checks depend on that call having run first; output kinds other than 1 and 2 give
        ' 0.
        If outputKbn = 1 Then
            kingaku = GetKingaku(zandakaRow, m_OutputStyleData.M_ZaiOutputStyle(0).GokiBSZennnenOutput, tsukisu, kessanShiwakeKbn, kiKbn)
        ElseIf outputKbn = 2 Then
            kingaku = GetKingaku(zandakaRow, m_OutputStyleData.M_ZaiOutputStyle(0).GokiPLZennnenOutput, tsukisu, kessanShiwakeKbn, kiKbn)
        End If

        Return kingaku

    End Function

    ''' <summary>
    ''' 対象金額インデックスを取得する
    ''' </summary>
    ''' <param name="zandakaRows">科目データ行</param>
    ''' <param name="outputKbn">出力区分</param>
    ''' <param name="tsukisu">処理対象月数</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳設定</param>
    ''' <param name="kiKbn">計算対象科目の表示期間</param>
    Private Function GetTaishoKingakuIndex(ByVal zandakaRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow,
                                           ByVal outputKbn As Integer,
                                           ByVal tsukisu As Integer,
                                           ByVal kessanShiwakeKbn As Integer,
                                           ByVal kiKbn As Integer) As Integer

        ' Defaults to 0, which is also returned for an empty array or when every member's amount
        ' is 0.
        Dim targetZandaka As Integer = 0

        For ii As Integer = 0 To zandakaRows.Length - 1

            ' Only whether the amount is non-zero matters, so the sign flips applied to the rows
            ' do not change the chosen index.
            If GetCheckKingaku(zandakaRows(ii), outputKbn, tsukisu, kessanShiwakeKbn, kiKbn) <> 0 Then
                targetZandaka = ii
                Exit For
            End If
        Next

        Return targetZandaka

    End Function
    ''' <summary>
    ''' 残高にて使用する金額を決定する
    ''' </summary>
    ''' <param name="zandakaRow">科目データ</param>
    ''' <param name="zennnenOutput"></param>
    ''' <param name="tsukisu"></param>
    ''' <param name="kessanShiwakeKbn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetKingaku(ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal zennnenOutput As String, ByVal tsukisu As Integer, ByVal kessanShiwakeKbn As Integer, ByVal kiKbn As Integer) As Decimal

        Dim kingaku As Decimal = 0

        ' Setting "0" for any period other than KiKbn 1 reads Zandaka13 or Zandaka13KessanNashi
        ' directly; setting "1" or the current period reads the processing month's column.
        ' Example: setting "0", KiKbn 3, KessanShiwakeKbn 0 reads Zandaka13KessanNashi.
        If zennnenOutput = "0" And kiKbn <> 1 Then

            If kessanShiwakeKbn = 1 Then
                kingaku = zandakaRow.Zandaka13
            ElseIf kessanShiwakeKbn = 0 Then
                kingaku = zandakaRow.Zandaka13KessanNashi
            End If
        ElseIf zennnenOutput = "1" Or kiKbn = 1 Then
            If kessanShiwakeKbn = 1 Then
                kingaku = NullReplace.NDec(zandakaRow.Item(Zandaka & tsukisu.ToString))
            ElseIf kessanShiwakeKbn = 0 Then
                kingaku = NullReplace.NDec(zandakaRow.Item(Zandaka & tsukisu.ToString & KessanNashi))
            End If
        End If

        ' KessanShiwakeKbn values other than 0 and 1, and settings other than "0" and "1", return
        ' 0.
        Return kingaku

    End Function
End Class
