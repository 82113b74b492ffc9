' Builds the data for a cash-flow analysis spreadsheet for the client in the user context.
' CreateReportData loads every table it needs once: basic info, analysis balances, financial
' balances, account master, output style, total accounts and element identification. It then hands
' them to DataSetting, which fills one output row. That row holds the period dates in Japanese-era
' parts, the table 1 cash-flow figures read from the analysis balances, and the table 2 figures
' from getGokeiZandaka and getKanjoZandaka, all for three periods and all finally turned into
' thousands. The helpers read only the in-memory tables passed to them, and the class keeps no
' state beyond its constants.
Option Explicit On

Imports System.Data
'************************************
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.DataAccess
'************************************
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Cf.DataAccess
'************************************

'************************************
'* プロジェクト   : 財務
'* プログラムID   : ZaiCfBunsekiHyoXlsOutputCreateLogic
'* モジュール名   : BusinessLogic
'* クラス名       : ZaiCfBunsekiHyoXlsOutputCreateLogic
'* プログラム名称 : 分析表データロジック
'*   作成日       : 2011/03/01
'*   保守履歴     : 
'************************************

''' <summary>
''' ClassName : ZaiCfBunsekiHyoXlsOutputCreateLogic
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("1.8.0")> _
Public Class ZaiCfBunsekiHyoXlsOutputCreateLogic
    Inherits BusinessLogicBase

    Private Const RangeUriage = "RangeUriage"
    Private Const HanGenkaShokyakuhi = "HanGenkaShokyakuhi"
    Private Const SeiGenkaShokyakuhi = "SeiGenkaShokyakuhi"
    ''' <summary>
    ''' 現金費用範囲
    ''' </summary>
    ''' <remarks></remarks>
    Private Const RangeCFGenkaShoKyakuhi = "RangeCFGenkaShokyakuhi"
    Private Const RangeRyudoFusai = "RangeRyudoFusai"
    Private Const RangeChokikariirekin = "RangeChokikariirekin"
    ''' <summary>
    ''' This constant, RangeShiharaiRisoku and RangeHojinzeito are passed to getKanjoZandaka as the
    ''' YosoShikibetsuID to match, giving the long-term borrowings (including bonds), interest paid
    ''' and tax figures of table 2.
    ''' </summary>
    Private Const RangeChokiKariirekinShasai = "RangeChokiKariirekinShasai"
    Private Const RangeShiharaiRisoku = "RangeShiharaiRisoku"
    Private Const RangeHojinzeito = "RangeHojinzeito"

    '分析区分
    Private Const BunsekiKbnIti As String = "1" '営業
    ''' <summary>
    ''' These codes are concatenated unquoted into DataTable.Select filters on BunsekiKbn, so they
    ''' must stay plain digits. Code 5 feeds the opening cash balance fields and code 6 feeds the
    ''' cash increase fields, in that crossed order in DataSetting.
    ''' </summary>
    Private Const BunsekiKbnNi As String = "2" '投資
    Private Const BunsekiKbnSan As String = "3" '財務
    Private Const BunsekiKbnGo As String = "5" '期首
    Private Const BunsekiKbnRoku As String = "6" '期末

    '表示要素ＩＤ
    Private Const TokiJunsoneki = "TokiJunsoneki"     '純損益
    ''' <summary>
    ''' These element IDs go to getGokeiZandaka, which resolves them through total-account rows.
    ''' Which of JunUriage and JunUriageKei is used for sales depends on the industry class in
    ''' DataSetting.
    ''' </summary>
    Private Const JunUriage = "JunUriage"             '売上高
    Private Const JunUriageKei = "JunUriageKei"             '売上計
    Private Const RyudoFusai = "RyudoFusai"             '流動負債

    '業種区分
    Private Const Kensetsugyo As String = "2" '建設業

    '勘定科目区分
    ''' <summary>
    ''' 勘定科目区分（現金収支）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const kanjoKamokuKbn As Integer = 0
    ''' <summary>
    ''' KamokuKbn value that marks total-account rows in the element identification table and is
    ''' used by getGokeiZandaka; kanjoKamokuKbn (0) plays the same part in getKanjoZandaka.
    ''' KanjoShikibetsuKamoku has the same value 1 but is compared with a different column,
    ''' ShikibetsuKamokuKbn, in the balance table.
    ''' </summary>
    Private Const GokeiKamokuKbn As Integer = 1
    ''' <summary>
    ''' 識別科目区分（勘定科目自体）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const KanjoShikibetsuKamoku As Integer = 1
    ''' <summary>
    ''' 識別科目区分（合計科目）
    ''' </summary>
    ''' <remarks></remarks>
    Private Const GokeiShikibetsuKamoku As Integer = 2

    ''' <summary>
    ''' 使用可能
    ''' </summary>
    Private Const Use As String = "1"

    ''' <summary>
    ''' レポートデータの作成を実行します。
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns>帳票データクラス</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData) As ZaiCfBunsekiHyoXlsOutputResultData
        Dim repXls As New ZaiCfBunsekiHyoXlsOutputResultData
        Dim basicInfoDac As New ZaiBasicInfoDac
        Dim basicInfoData As ZaiBasicInfoData

        ' Each data access call is given the office ID and the client's internal ID from the user
        ' context, plus two Nothing arguments and 0. All tables are loaded here so that
        ' DataSetting and its helpers work only on in-memory data.
        basicInfoData = basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim BunsekiZandaka As CZaiCfBunsekiZandakaData
        ' The analysis balance rows carry BunsekiKbn, MidashiMeisaiKbn, Kikbn and DisplayOrder,
        ' and DataSetting filters on these columns for table 1.
        Dim cfKamokuDac As New ZaiCfCfKamokuDac

        '分析データの取得(前月末繰越残高（累計）)
        BunsekiZandaka = cfKamokuDac.SelectInfoCfKamoku(userContext.JimushoID, _
                                                            userContext.Komonsaki.NaibuID, _
                                                            Nothing, _
                                                            Nothing, 0)

        'Zai_CFZaimuZandakaデータの取得
        Dim zaimuZandakaDac As New ZaiCfCfZaimuZandakaDac
        ' The financial balance table is the single source of the table 2 amounts. Both helpers
        ' look rows up in it by identification class, internal ID and period class.
        Dim zaimuZandakaData As ZaiCFZaimuZandakaData = _
                    zaimuZandakaDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' 勘定科目自体データの取得
        Dim cfKanjoDac As New ZaiCFKanjoKamokuDac
        ' The account master maps element codes (YosoKbn) to account internal IDs for
        ' getKanjoZandaka.
        Dim cfKanjoData As ZaiCFKanjoKamokuData = _
                    cfKanjoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        Dim outputStyleDac As New ZaiOutputStyleDac
        Dim outputStyleDs As ZaiOutputStyleData = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        'Zai_CFGokeiKamokuデータの取得
        Dim gokeiDac As New ZaiCfGokeiKamokuDac
        ' The total-account master maps element codes to total internal IDs for getGokeiZandaka.
        Dim gokeiData As ZaiGokeiKamokuData = _
                    gokeiDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        'Zai_ZaiYosoShikibetsuデータの取得
        Dim yosoShikibetsuDac As New ZaiYosoShikibetsuDac
        ' The element identification rows link an element ID string such as RyudoFusai to one or
        ' more YosoKbn codes, which both helpers need.
        Dim yosoShikibetsuData As ZaiYosoShikibetsuData = _
                    yosoShikibetsuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '帳票データ
        repXls.OutputStyleDs = outputStyleDs
        ' The output style dataset is passed through unchanged. Every other table is reduced by
        ' DataSetting into the single-row report dataset.
        repXls.BunsekiHyoXlsOutputDs = DataSetting(userContext, basicInfoData, gokeiData, cfKanjoData, BunsekiZandaka, zaimuZandakaData, yosoShikibetsuData)

        Return repXls

    End Function

    ''' <summary>
    ''' 帳票データをセットする
    ''' </summary>
    ''' <param name="basicInfoData"></param>
    ''' <returns>レポートデータ</returns>
    ''' <remarks></remarks>
    Private Function DataSetting(ByVal usercontext As UserContextData, ByVal basicInfoData As ZaiBasicInfoData, _
                                 ByVal gokeiData As ZaiGokeiKamokuData, ByVal cfKanjoData As ZaiCFKanjoKamokuData, _
                                 ByVal cfKamokuZandakaData As CZaiCfBunsekiZandakaData, ByVal zaimuZandakaData As ZaiCFZaimuZandakaData, _
                                 ByVal yosoShikibetsuData As ZaiYosoShikibetsuData) As CZaiCfBunsekiHyoXlsOutputData
        Dim repData As New CZaiCfBunsekiHyoXlsOutputData
        Dim repDetail As CZaiCfBunsekiHyoXlsOutputData.C_ZaiCfBunsekiHyoXlsOutputDataRow
        ' The row is only created here and is filled field by field. It is added to the table at
        ' the very end, so a failure midway leaves repData empty.
        repDetail = repData.C_ZaiCfBunsekiHyoXlsOutputData.NewC_ZaiCfBunsekiHyoXlsOutputDataRow

        Dim jigyoNendoData As ZaiFw6JigyoNendoData()

        '事業年度を取得する
        Dim tsukisuCalcLogic As New ZaiFwTsukisuCalcLogic

        jigyoNendoData = tsukisuCalcLogic.GetJigyoNendo(usercontext)

        Dim cfKamokuZandaka As CZaiCfBunsekiZandakaData.M_ZaiCfBunsekiZandakaRow()

        Dim FromKeisanKikan As Framework.Library.JapaneseEra
        Dim ToKeisanKikan As Framework.Library.JapaneseEra

        Dim FromZenkiKikan As Framework.Library.JapaneseEra
        Dim ToZenkiKikan As Framework.Library.JapaneseEra

        Dim FromZenzenkiKikan As Framework.Library.JapaneseEra
        Dim ToZenzenkiKikan As Framework.Library.JapaneseEra

        Dim dtUtil As New DateUtil

        ' Only the first basic-info row is read, so the load must return at least one row. The
        ' current period is converted unconditionally, while the previous and two-before periods
        ' are converted only when their dates are present.
        FromKeisanKikan = dtUtil.ToJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).KeisanKikanFrom)
        ToKeisanKikan = dtUtil.ToJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).KeisanKikanTo)

        ' The N-prefixed accessor is tested against DBNull before the typed date property is read.
        ' FromZenkiKikan therefore stays unassigned when the client has no previous-period date.
        If Not basicInfoData.M_ZaiBasicInfo(0).NZenkiKeisanKikanFrom Is DBNull.Value Then
            FromZenkiKikan = dtUtil.ToJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ZenkiKeisanKikanFrom)
        End If
        If Not basicInfoData.M_ZaiBasicInfo(0).NZenkiKeisanKikanTo Is DBNull.Value Then
            ToZenkiKikan = dtUtil.ToJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ZenkiKeisanKikanTo)
        End If

        If Not basicInfoData.M_ZaiBasicInfo(0).NZenzenkiKeisanKikanFrom Is DBNull.Value Then
            FromZenzenkiKikan = dtUtil.ToJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ZenzenkiKeisanKikanFrom)
        End If
        If Not basicInfoData.M_ZaiBasicInfo(0).NZenzenkiKeisanKikanTo Is DBNull.Value Then
            ToZenzenkiKikan = dtUtil.ToJapaneseEra(basicInfoData.M_ZaiBasicInfo(0).ZenzenkiKeisanKikanTo)
        End If

        '期間
        repDetail.FromKeisanKikanGGG = FromKeisanKikan.Era
        ' Each date is split into era, year, month and day fields so the sheet can show it in the
        ' Japanese calendar.
        repDetail.FromKeisanKikanYY = FromKeisanKikan.Year
        repDetail.FromKeisanKikanMM = FromKeisanKikan.Month
        repDetail.FromKeisanKikanDD = FromKeisanKikan.Day

        repDetail.ToKeisanKikanGGG = ToKeisanKikan.Era
        repDetail.ToKeisanKikanYY = ToKeisanKikan.Year
        repDetail.ToKeisanKikanMM = ToKeisanKikan.Month
        repDetail.ToKeisanKikanDD = ToKeisanKikan.Day

        '前期
        If Not basicInfoData.M_ZaiBasicInfo(0).NZenkiKeisanKikanFrom Is DBNull.Value Then
            repDetail.FromZenkiKikanGGG = FromZenkiKikan.Era
            repDetail.FromZenkiKikanYY = FromZenkiKikan.Year
            repDetail.FromZenkiKikanMM = FromZenkiKikan.Month
            repDetail.FromZenkiKikanDD = FromZenkiKikan.Day
        End If

        If Not basicInfoData.M_ZaiBasicInfo(0).NZenkiKeisanKikanTo Is DBNull.Value Then
            repDetail.ToZenkiKikanGGG = ToZenkiKikan.Era
            repDetail.ToZenkiKikanYY = ToZenkiKikan.Year
            repDetail.ToZenkiKikanMM = ToZenkiKikan.Month
            repDetail.ToZenkiKikanDD = ToZenkiKikan.Day
        End If

        If Not basicInfoData.M_ZaiBasicInfo(0).NZenzenkiKeisanKikanFrom Is DBNull.Value Then
            '前前期
            repDetail.FromZenzenkiKikanGGG = FromZenzenkiKikan.Era
            repDetail.FromZenzenkiKikanYY = FromZenzenkiKikan.Year
            repDetail.FromZenzenkiKikanMM = FromZenzenkiKikan.Month
            repDetail.FromZenzenkiKikanDD = FromZenzenkiKikan.Day
        End If

        If Not basicInfoData.M_ZaiBasicInfo(0).NZenzenkiKeisanKikanTo Is DBNull.Value Then
            '前前期
            repDetail.ToZenzenkiKikanGGG = ToZenzenkiKikan.Era
            repDetail.ToZenzenkiKikanYY = ToZenzenkiKikan.Year
            repDetail.ToZenzenkiKikanMM = ToZenzenkiKikan.Month
            repDetail.ToZenzenkiKikanDD = ToZenzenkiKikan.Day
        End If

        '【表１】
        '今期
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnIti & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_TD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.TokiEigyokatsudoCF = NullReplace.NDec(cfKamokuZandaka(0).NZandaka)
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnNi & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_TD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.TokiToshikatsudoCF = NullReplace.NDec(cfKamokuZandaka(0).NZandaka)
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnSan & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_TD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.TokiZaimukatsudoCF = NullReplace.NDec(cfKamokuZandaka(0).NZandaka)
        End If
        ' Class 6 rows fill the cash increase field and class 5 rows below fill the opening cash
        ' balance field.
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnRoku & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_TD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.TokiGenkinYokinZokagaku = cfKamokuZandaka(0).Zandaka
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnGo & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_TD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.TokiGenkinYokinKishuZandaka = cfKamokuZandaka(0).Zandaka
        End If
        '前期
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnIti & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenkiEigyokatsudoCF = cfKamokuZandaka(0).Zandaka
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnNi & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenkiToshikatsudoCF = cfKamokuZandaka(0).Zandaka
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnSan & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenkiZaimukatsudoCF = cfKamokuZandaka(0).Zandaka
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnRoku & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenkiGenkinYokinZokagaku = cfKamokuZandaka(0).Zandaka
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnGo & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenkiGenkinYokinKishuZandaka = cfKamokuZandaka(0).Zandaka
        End If
        '前々期
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnIti & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenzenkiEigyokatsudoCF = cfKamokuZandaka(0).Zandaka
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnNi & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenzenkiToshikatsudoCF = cfKamokuZandaka(0).Zandaka
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnSan & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenzenkiZaimukatsudoCF = cfKamokuZandaka(0).Zandaka
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnRoku & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenzenkiGenkinYokinZokagaku = cfKamokuZandaka(0).Zandaka
        End If
        cfKamokuZandaka = cfKamokuZandakaData.M_ZaiCfBunsekiZandaka.Select("BunsekiKbn = " & BunsekiKbnGo & " AND MidashiMeisaiKbn <> 0 AND Kikbn = " & Zai_Kikbn_ZZD, "DisplayOrder DESC")
        If cfKamokuZandaka.Length > 0 Then
            repDetail.ZenzenkiGenkinYokinKishuZandaka = cfKamokuZandaka(0).Zandaka
        End If

        '【表２】
        Dim jun As String

        '業種区分によって表示を変える
        If Not basicInfoData.M_ZaiBasicInfo(0).GyoshuKbn.Equals(Kensetsugyo) Then
            jun = JunUriage
        Else
            jun = JunUriageKei
        End If

        '今期
        repDetail.TokiUriagedaka = getGokeiZandaka(Zai_Kikbn_TD, gokeiData, yosoShikibetsuData, zaimuZandakaData, jun) '純売上高
        ' Sales, net profit and current liabilities come from total accounts through
        ' getGokeiZandaka. The remaining four items come from individual accounts through
        ' getKanjoZandaka, each summed over every element row registered for its ID.
        repDetail.TokiJunrieki = getGokeiZandaka(Zai_Kikbn_TD, gokeiData, yosoShikibetsuData, zaimuZandakaData, TokiJunsoneki) '純損益
        repDetail.TokiRyudofusaiZandaka = getGokeiZandaka(Zai_Kikbn_TD, gokeiData, yosoShikibetsuData, zaimuZandakaData, RyudoFusai) '流動負債残高
        repDetail.TokiGenkashokyakuhi = getKanjoZandaka(Zai_Kikbn_TD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeCFGenkaShoKyakuhi) '現金減価償却費
        repDetail.TokiChokiYurishifusaiZandaka = getKanjoZandaka(Zai_Kikbn_TD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeChokiKariirekinShasai) '長期借入金（社債含む）
        repDetail.TokiRisokuShiharaigaku = getKanjoZandaka(Zai_Kikbn_TD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeShiharaiRisoku) '支払利息
        repDetail.TokiZeikin = getKanjoZandaka(Zai_Kikbn_TD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeHojinzeito) '税金

        '前期
        repDetail.ZenkiUriagedaka = getGokeiZandaka(Zai_Kikbn_ZD, gokeiData, yosoShikibetsuData, zaimuZandakaData, jun) '純売上高
        repDetail.ZenkiJunrieki = getGokeiZandaka(Zai_Kikbn_ZD, gokeiData, yosoShikibetsuData, zaimuZandakaData, TokiJunsoneki) '純損益
        repDetail.ZenkiRyudofusaiZandaka = getGokeiZandaka(Zai_Kikbn_ZD, gokeiData, yosoShikibetsuData, zaimuZandakaData, RyudoFusai) '流動負債残高
        repDetail.ZenkiGenkashokyakuhi = getKanjoZandaka(Zai_Kikbn_ZD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeCFGenkaShoKyakuhi) '現金減価償却費
        repDetail.ZenkiChokiYurishifusaiZandaka = getKanjoZandaka(Zai_Kikbn_ZD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeChokiKariirekinShasai) '長期借入金（社債含む）
        repDetail.ZenkiRisokuShiharaigaku = getKanjoZandaka(Zai_Kikbn_ZD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeShiharaiRisoku) '支払利息
        repDetail.ZenkiZeikin = getKanjoZandaka(Zai_Kikbn_ZD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeHojinzeito) '税金

        '前前期
        repDetail.ZenzenkiUriagedaka = getGokeiZandaka(Zai_Kikbn_ZZD, gokeiData, yosoShikibetsuData, zaimuZandakaData, jun) '純売上高
        repDetail.ZenzenkiJunrieki = getGokeiZandaka(Zai_Kikbn_ZZD, gokeiData, yosoShikibetsuData, zaimuZandakaData, TokiJunsoneki) '純損益
        repDetail.ZenzenkiRyudofusaiZandaka = getGokeiZandaka(Zai_Kikbn_ZZD, gokeiData, yosoShikibetsuData, zaimuZandakaData, RyudoFusai) '流動負債残高
        repDetail.ZenzenkiGenkashokyakuhi = getKanjoZandaka(Zai_Kikbn_ZZD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeCFGenkaShoKyakuhi) '現金減価償却費
        repDetail.ZenzenkiChokiYurishifusaiZandaka = getKanjoZandaka(Zai_Kikbn_ZZD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeChokiKariirekinShasai) '長期借入金（社債含む）
        repDetail.ZenzenkiRisokuShiharaigaku = getKanjoZandaka(Zai_Kikbn_ZZD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeShiharaiRisoku) '支払利息
        repDetail.ZenzenkiZeikin = getKanjoZandaka(Zai_Kikbn_ZZD, cfKanjoData, yosoShikibetsuData, zaimuZandakaData, RangeHojinzeito) '税金

        '「（千円）」単位変換
        '今期
        '千未満切捨て
        repDetail.TokiEigyokatsudoCF = Math.RoundDownAfterPoint((repDetail.TokiEigyokatsudoCF / 1000), 0)
        repDetail.TokiToshikatsudoCF = Math.RoundDownAfterPoint((repDetail.TokiToshikatsudoCF / 1000), 0)
        repDetail.TokiZaimukatsudoCF = Math.RoundDownAfterPoint((repDetail.TokiZaimukatsudoCF / 1000), 0)
        repDetail.TokiGenkinYokinZokagaku = Math.RoundDownAfterPoint((repDetail.TokiGenkinYokinZokagaku / 1000), 0)
        repDetail.TokiGenkinYokinKishuZandaka = Math.RoundDownAfterPoint((repDetail.TokiGenkinYokinKishuZandaka / 1000), 0)
        repDetail.TokiUriagedaka = Math.RoundDownAfterPoint((repDetail.TokiUriagedaka / 1000), 0)
        repDetail.TokiJunrieki = Math.RoundDownAfterPoint((repDetail.TokiJunrieki / 1000), 0)
        repDetail.TokiRyudofusaiZandaka = Math.RoundDownAfterPoint((repDetail.TokiRyudofusaiZandaka / 1000), 0)
        repDetail.TokiGenkashokyakuhi = Math.RoundDownAfterPoint((repDetail.TokiGenkashokyakuhi / 1000), 0)
        repDetail.TokiChokiYurishifusaiZandaka = Math.RoundDownAfterPoint((repDetail.TokiChokiYurishifusaiZandaka / 1000), 0)
        repDetail.TokiRisokuShiharaigaku = Math.RoundDownAfterPoint((repDetail.TokiRisokuShiharaigaku / 1000), 0)
        repDetail.TokiZeikin = Math.RoundDownAfterPoint((repDetail.TokiZeikin / 1000), 0)

        '前期
        '千未満切捨て
        repDetail.ZenkiEigyokatsudoCF = Math.RoundDownAfterPoint((repDetail.ZenkiEigyokatsudoCF / 1000), 0)
        repDetail.ZenkiToshikatsudoCF = Math.RoundDownAfterPoint((repDetail.ZenkiToshikatsudoCF / 1000), 0)
        repDetail.ZenkiZaimukatsudoCF = Math.RoundDownAfterPoint((repDetail.ZenkiZaimukatsudoCF / 1000), 0)
        repDetail.ZenkiGenkinYokinZokagaku = Math.RoundDownAfterPoint((repDetail.ZenkiGenkinYokinZokagaku / 1000), 0)
        repDetail.ZenkiGenkinYokinKishuZandaka = Math.RoundDownAfterPoint((repDetail.ZenkiGenkinYokinKishuZandaka / 1000), 0)
        repDetail.ZenkiUriagedaka = Math.RoundDownAfterPoint((repDetail.ZenkiUriagedaka / 1000), 0)
        repDetail.ZenkiJunrieki = Math.RoundDownAfterPoint((repDetail.ZenkiJunrieki / 1000), 0)
        repDetail.ZenkiRyudofusaiZandaka = Math.RoundDownAfterPoint((repDetail.ZenkiRyudofusaiZandaka / 1000), 0)
        repDetail.ZenkiGenkashokyakuhi = Math.RoundDownAfterPoint((repDetail.ZenkiGenkashokyakuhi / 1000), 0)
        repDetail.ZenkiChokiYurishifusaiZandaka = Math.RoundDownAfterPoint((repDetail.ZenkiChokiYurishifusaiZandaka / 1000), 0)
        repDetail.ZenkiRisokuShiharaigaku = Math.RoundDownAfterPoint((repDetail.ZenkiRisokuShiharaigaku / 1000), 0)
        repDetail.ZenkiZeikin = Math.RoundDownAfterPoint((repDetail.ZenkiZeikin / 1000), 0)

        '前前期
        '千未満切捨て
        repDetail.ZenzenkiEigyokatsudoCF = Math.RoundDownAfterPoint((repDetail.ZenzenkiEigyokatsudoCF / 1000), 0)
        repDetail.ZenzenkiToshikatsudoCF = Math.RoundDownAfterPoint((repDetail.ZenzenkiToshikatsudoCF / 1000), 0)
        repDetail.ZenzenkiZaimukatsudoCF = Math.RoundDownAfterPoint((repDetail.ZenzenkiZaimukatsudoCF / 1000), 0)
        repDetail.ZenzenkiGenkinYokinZokagaku = Math.RoundDownAfterPoint((repDetail.ZenzenkiGenkinYokinZokagaku / 1000), 0)
        repDetail.ZenzenkiGenkinYokinKishuZandaka = Math.RoundDownAfterPoint((repDetail.ZenzenkiGenkinYokinKishuZandaka / 1000), 0)
        repDetail.ZenzenkiUriagedaka = Math.RoundDownAfterPoint((repDetail.ZenzenkiUriagedaka / 1000), 0)
        repDetail.ZenzenkiJunrieki = Math.RoundDownAfterPoint((repDetail.ZenzenkiJunrieki / 1000), 0)
        repDetail.ZenzenkiRyudofusaiZandaka = Math.RoundDownAfterPoint((repDetail.ZenzenkiRyudofusaiZandaka / 1000), 0)
        repDetail.ZenzenkiGenkashokyakuhi = Math.RoundDownAfterPoint((repDetail.ZenzenkiGenkashokyakuhi / 1000), 0)
        repDetail.ZenzenkiChokiYurishifusaiZandaka = Math.RoundDownAfterPoint((repDetail.ZenzenkiChokiYurishifusaiZandaka / 1000), 0)
        repDetail.ZenzenkiRisokuShiharaigaku = Math.RoundDownAfterPoint((repDetail.ZenzenkiRisokuShiharaigaku / 1000), 0)
        repDetail.ZenzenkiZeikin = Math.RoundDownAfterPoint((repDetail.ZenzenkiZeikin / 1000), 0)

        ' The report dataset always holds exactly this one row.
        repData.C_ZaiCfBunsekiHyoXlsOutputData.AddC_ZaiCfBunsekiHyoXlsOutputDataRow(repDetail)

        Return repData
    End Function

    ''' <summary>
    ''' 合計科目残高を取得する
    ''' 勘定科目コードに対応した残高を取得する
    ''' </summary>
    ''' <param name="kikbn">年度区分</param>
    ''' <param name="gokeiData">帳票データ</param>
    ''' <param name="yosoID">合計科目ID</param>
    ''' <returns>勘定科目の残高</returns>
    ''' <remarks></remarks>
    Private Function getGokeiZandaka(ByVal kikbn As Integer, ByVal gokeiData As ZaiGokeiKamokuData, ByVal yosoShikibetsuData As ZaiYosoShikibetsuData, ByVal zaimuZandakaData As ZaiCFZaimuZandakaData, ByVal yosoID As String) As Decimal
        ' A single element ID can map to several element rows. The result is the sum of one
        ' balance per row that resolves fully, and rows that fail to resolve add nothing.
        Dim yosoRows As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuDataTable = yosoShikibetsuData.M_ZaiYosoShikibetsu
        Dim yosoRow As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow()
        ' Nothing assigned to a Decimal yields 0, so an ID with no matching rows returns 0 rather
        ' than failing.
        Dim ret As Decimal = Nothing

        'Zai_ZaiYosoShikibetsu.YosoIDから(合計科目区)の識別科目IDを取得している
        yosoRow = yosoRows.Select("KamokuKbn = " & GokeiKamokuKbn & " AND YosoShikibetsuID = '" & yosoID & "'")
        For rowsCount As Integer = 0 To yosoRow.Length - 1
            Dim yosoKbn As String
            ' The element code is inserted unquoted into the next filter, so it is expected to be
            ' numeric text.
            yosoKbn = NullReplace.NStr(yosoRow(rowsCount).YosoKbn)

            Dim gokeiRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow()
            ' Only the first total-account row for the code is used; its GokeiNaibuID identifies
            ' the balance row.
            gokeiRow = gokeiData.M_ZaiGokeiKamoku.Select("YosoKbn = " & yosoKbn)

            If gokeiRow.Length <> 0 Then

                '合計科目区分によって合計内部ID⇔科目識別内部IDの関連付けをしている
                Dim GokeiNaibuID As Integer = gokeiRow(0).GokeiNaibuID

                'Zai_CFZaimuZandakaから合計科目の残高を取得
                '合計を行っている
                Dim CFZaimuZandakaRow() As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow
                ' The balance row must match identification class 2 (total account), the total's
                ' internal ID and the requested period class. For example, two element rows whose
                ' totals have balances of 500,000 and 300,000 return 800,000.
                CFZaimuZandakaRow = zaimuZandakaData.M_ZaiCFZaimuZandaka.Select("ShikibetsuKamokuKbn = " & GokeiShikibetsuKamoku & _
                                                                                " AND ShikibetsuKamokuNaibuID = " & GokeiNaibuID & _
                                                                                " AND Kikbn = " & kikbn)

                If CFZaimuZandakaRow.Length <> 0 Then
                    ' Only the first matching balance row's TogetsuZandaka is added, even if the
                    ' filter returns more.
                    ret += CFZaimuZandakaRow(0).TogetsuZandaka
                End If

            End If
        Next

        ' The amount is still in yen; DataSetting divides it by 1000 afterwards.
        Return ret

    End Function

    ''' <summary>
    ''' 勘定科目残高を取得する
    ''' 勘定科目コードに対応した残高を取得する
    ''' </summary>
    ''' <param name="kikbn">年度区分</param>
    ''' <param name="kanjoData"></param>
    ''' <param name="yosoID">勘定科目ID</param>
    ''' <returns>勘定科目の残高</returns>
    ''' <remarks></remarks>
    Private Function getKanjoZandaka(ByVal kikbn As Integer, ByVal kanjoData As ZaiCFKanjoKamokuData, ByVal yosoShikibetsuData As ZaiYosoShikibetsuData, ByVal zaimuZandakaData As ZaiCFZaimuZandakaData, ByVal yosoID As String) As Decimal
        ' Same resolution as getGokeiZandaka, but through the account master. It sums one balance
        ' per element row whose account and balance row are both found, and returns 0 when none
        ' are found.
        Dim yosoRows As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuDataTable = yosoShikibetsuData.M_ZaiYosoShikibetsu
        Dim yosoRow As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow()
        Dim ret As Decimal = Nothing

        ' KamokuKbn 0 selects element rows defined on individual accounts rather than on totals.
        yosoRow = yosoRows.Select("KamokuKbn = " & kanjoKamokuKbn & " AND YosoShikibetsuID = '" & yosoID & "'")
        For rowsCount As Integer = 0 To yosoRow.Length - 1
            Dim yosoKbn As String
            yosoKbn = NullReplace.NStr(yosoRow(rowsCount).YosoKbn)

            Dim kanjoRow As ZaiCFKanjoKamokuData.M_ZaiCFKanjoKamokuRow()
            ' Only accounts whose ShiyoKbn equals Use ("1") count, and the first such account for
            ' the code supplies the internal ID.
            kanjoRow = kanjoData.M_ZaiCFKanjoKamoku.Select("YosoKbn = " & yosoKbn & " AND ShiyoKbn = " & Use)

            If kanjoRow.Length > 0 Then

                '科目内部IDを取得
                Dim NaibuID As Integer = kanjoRow(0).KamokuNaibuID

                'Zai_ZaiCFZaimuZandakaから残高を取得する
                Dim CFZaimuZandakaRow() As ZaiCFZaimuZandakaData.M_ZaiCFZaimuZandakaRow
                ' Identification class 1 means the account itself. HojoNaibuID is Null restricts
                ' the match to the account's own balance row, excluding rows that carry a
                ' sub-account ID, within the requested period class.
                CFZaimuZandakaRow = zaimuZandakaData.M_ZaiCFZaimuZandaka.Select("ShikibetsuKamokuKbn = " & KanjoShikibetsuKamoku & _
                                                                                " AND ShikibetsuKamokuNaibuID = " & NaibuID & _
                                                                                " AND Kikbn = " & kikbn & _
                                                                                " AND HojoNaibuID is Null")

                If CFZaimuZandakaRow.Length <> 0 Then
                    ' As in getGokeiZandaka, only the first matching balance row contributes for
                    ' each element row.
                    ret += CFZaimuZandakaRow(0).TogetsuZandaka
                End If

            End If

        Next

        ' The result is a yen amount, scaled to thousands later by DataSetting.
        Return ret

    End Function

End Class
