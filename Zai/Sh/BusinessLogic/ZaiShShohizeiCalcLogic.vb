' Holds the codes, rate tables and table names used by the consumption-tax calculation, plus
' public entry points that each create a fresh ZaiShShohizeiCalcLogicDac, pass the query to it and
' cast the returned object to the expected data type. CheckShohizeiError and IsUnknownZeiritsu
' both call GetShohizeiErrCheck and differ only in the mode argument (0 or 2) and in whether the
' standard-tax check flag is passed through. IsUnknownZeiritsu turns that result into a yes/no by
' counting rows. ShohizeiDenpyoShukei and ShohizeiDenpyoShukeiYosoku both turn the integer month
' array into one comma-joined string before calling the data access class. The only instance state
' is shukeiColumnNames, which the constructor fills so that column letters can be mapped to amount
' column names.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports System.Collections.Specialized
Imports Jalnorex.Ixvorio.Framework

''' <summary>
''' 消費税の計算処理を行う論理クラス
''' </summary>
Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "定数"
    ''' <summary>消費税率3%</summary>
    Private Const ZeiritsuSanPercent As Decimal = 3D
    ''' <summary>消費税率5%</summary>
    Private Const ZeiritsuGoPercent As Decimal = 5D


    ''' <summary>処理日付の「処理区分」値　仕訳</summary>
    Private Const ShiwakeBunriShoriKbnShiwake As Integer = 0
    '------------------------------------------
    '- 課税区分 -
    '------------------------------------------
    ''' <summary>課税区分 売上課税区分（5％または3.15％に対し算出を行うもの）</summary>
    Private Const KazeiUriageKazeiKbn As String = "10, 11, 12, 13, 14, 15"
    ''' <summary>課税区分 譲渡返還売上課税区分（5％または3.15％に対し算出を行うもの）</summary>
    Private Const TaikaHenkanKazeiKbn As String = "20, 21, 22, 23, 24, 25"
    ''' <summary>課税区分 売上課税区分6種（軽減税率8％に対し算出を行うもの）</summary>
    Private Const KazeiUriageKazeiKbn6Shu As String = "10, 11, 12, 13, 14, 15, 16"
    ''' <summary>課税区分 譲渡返還課税6種（軽減税率8％に対し算出を行うもの）</summary>
    Private Const TaikaHenkanKazeiKbn6Shu As String = "20, 21, 22, 23, 24, 25, 26"
    ''' <summary>課税区分 仕入課税、輸入課税区分（5％または3.15％に対し算出を行うもの）</summary>
    Private Const KazeiShiireKazeiKbn As String = "40, 50, 60"
    ''' <summary>課税区分 譲渡返還仕入課税、輸入課税区分（5％または3.15％に対し算出を行うもの）</summary>
    Private Const TaikaHenkanKazeiHikazeiKazeiKbn As String = "41, 51, 61"
    ''' <summary>課税区分 特定課税仕入課税区分（5％または3.15％に対し算出を行うもの）</summary>
    Private Const TokuteiShiireKazeiKbn As String = "42, 52, 62"
    ''' <summary>課税区分 特定仕入返還課税区分（5％または3.15％に対し算出を行うもの）</summary>
    Private Const TokuteiHenkanKazeiKbn As String = "43, 53, 63"
    ''' <summary>課税区分 電気通信役務課税区分（5％または3.15％に対し算出を行うもの）</summary>
    Private Const DenkiTsushinEkimuKazeiKbn As String = "44, 54, 64"

    ''' <summary>課税区分 仕入その他課税課税区分（5％または3.15％に対し算出を行うもの）</summary>
    Private Const KazeiKamotsuKazeiKbn As String = "45, 55, 65"

    ''' <summary>課税区分 仕入その他課税一部控除対象課税区分（5％または3.15％に対し算出を行うもの）</summary>
    Private Const KazeiKamotsuKokuzeiKazeiKbn As String = "46, 56, 66"
    ''' <summary>課税区分 仕入その他課税一部控除対象課税　耐用年数32年超のもの</summary>
    ''' <remarks>　2021年4月から追加</remarks>
    Private Const TanaoroshiShisanChoseiKazeiKbn As String = "74, 75, 76"
    '------------------------------------------
    '- 税額計算方法区分 -
    '------------------------------------------
    ''' <summary>税額計算方法区分「積上げ計算方法」</summary>
    Private Const ShohizeiCalcMethodKbnTsumiage As String = "0"
    ''' <summary>税額計算方法区分「売上税額+積上管理区分の仕入税額計算」</summary>
    Private Const ShohizeiCalcMethodKbnUriageTsumiage As String = "1"
    ''' <summary>税額計算方法区分「合計差引計算」</summary>
    Private Const ShohizeiCalcMethodKbnGokei As String = "2"
    ''' <summary>税額計算方法区分「売上税額更正＋合計差引計算」</summary>
    Private Const ShohizeiCalcMethodKbnUriageGokei As String = "3"

    '------------------------------------------
    '- 財務処理 -
    '------------------------------------------
    ''' <summary>決算月</summary>
    ''' <remarks>決算の月を「年度集計→決算月マスタ」から取得することをやめ、定数（13）にする</remarks>
    Private Const KessanTsuki As Integer = 13

    '------------------------------------------
    '- 期区分 -
    '------------------------------------------
    ''' <summary>期区分 (3:前々期)</summary>
    Private Const KiKbnZenzenki As String = "3"

    '------------------------------------------
    '- サブシステムID
    '------------------------------------------
    ''' <summary> サブシステムID:消費税</summary>
    Private Const SubSystemIDShz As String = "Shz"

    '------------------------------------------
    '- 課税区分
    '------------------------------------------
    ''' <summary> 課税区分:0(免税)</summary>
    Private Const KazeiKbnMenzei As String = "0"
    ''' <summary> 課税区分:1(簡易課税)</summary>
    Private Const KazeiKbnKanni As String = "1"
    ''' <summary> 課税区分:2(本則課税)</summary>
    Private Const KazeiKbnHonsoku As String = "2"

    '------------------------------------------
    '- 申告所区分
    '------------------------------------------
    ''' <summary> 申告所区分:1(確定)</summary>
    Private Const ShinkokushoKbnKakutei As String = "1"

    '2019年10月施行の消費税改正に伴い 以下となった
    ''' <summary> 課税売上 課税仕入（課税区分40,41,45,74）</summary>
    Private Const KazeiUriageKazeiShiireKazeiKbn As String = "40, 41, 45, 74"
    ''' <summary> 非課売上 課税仕入（課税区分50,51,55,75）</summary>
    Private Const HikazeiUriageKazeiShiireKazeiKbn As String = "50, 51, 55, 75"
    ''' <summary> 課非売上 課税仕入（課税区分60,61,65,76）</summary>
    Private Const KazeiHikazeiUriageKazeiShiireKazeiKbn As String = "60, 61, 65, 76"

    '2022/03/31復活 再追加
    ''' <summary> 貸倒損失に係る税額控除調整対象職</summary>
    ''' <remarks>仕入控除税額の計算所表内の課税売上額の計（課税仕入）</remarks>
    Private Const KashidaoreSonshitsuKazeiKbn As String = "70"

    'R4追加　申告書F40
    ''' <summary> 課税区分：81(中間納付税額)</summary>
    Private Const KazeiKubunChukanNofuZeigaku As String = "81"
    ''' <summary> 課税区分：82(中間納付譲渡割額)</summary>
    Private Const KazeiKubunChukanNofuJotowarigaku As String = "82"

    'VR051適用追加
    ''' <summary>所用項目区分 30(輸出売上(除く免税売上))</summary>
    Private Const YushutsUri30KazeiKbn As String = "30"
    ''' <summary>所用項目区分 31(輸出売上(免税売上))</summary>
    Private Const YushutsUri31KazeiKbn As String = "31"

    'R6追加　8割控除課税仕入課税区分
    '仕入課税
    ''' <summary> 課税区分 8割控除仕入課税6種　経過措置対象課税仕入れに係る返還等及び特定課税仕入れに係る事業者向け電気通信利用役務の提供に係る返還等に係る課税仕入れ等の消費税額の調整規定の適用を受ける場合(8割控除))</summary>
    Private Const KazeiShiire80KazeiKbn As String = "140, 150, 160"
    ''' <summary> 課税区分 8割控除 譲渡返還仕入課税、輸入課税6種　経過措置対象課税仕入れに係る返還等及び特定課税仕入れに係る事業者向け電気通信利用役務の提供に係る返還等に係る課税仕入れ等の消費税額の調整規定の適用を受ける場合(8割控除)</summary>
    Private Const TaikaHenkan80kazeiKbn As String = "141, 151, 161"
    ''' <summary> 課税区分 8割控除 電気通信役務課税区分6種　経過措置対象課税仕入れに係る返還等及び特定課税仕入れに係る事業者向け電気通信利用役務の提供に係る返還等に係る課税仕入れ等の消費税額の調整規定の適用を受ける場合(8割控除)</summary>
    Private Const DenkiTsushi80kazeiKbn As String = "144, 154, 164"
    'R6追加　5割控除課税仕入課税区分
    ''' <summary> 課税区分 5割控除仕入課税6種　経過措置対象課税仕入れに係る返還等及び特定課税仕入れに係る事業者向け電気通信利用役務の提供に係る返還等に係る課税仕入れ等の消費税額の調整規定の適用を受ける場合(5割控除))</summary>
    Private Const KazeiShiire50KazeiKbn As String = "240, 250, 260"
    ''' <summary> 課税区分 5割控除 譲渡返還仕入課税、輸入課税6種　経過措置対象課税仕入れに係る返還等及び特定課税仕入れに係る事業者向け電気通信利用役務の提供に係る返還等に係る課税仕入れ等の消費税額の調整規定の適用を受ける場合(5割控除)</summary>
    Private Const TaikaHenkan50kazeiKbn As String = "241, 251, 261"
    ''' <summary> 課税区分 5割控除 電気通信役務課税区分6種　経過措置対象課税仕入れに係る返還等及び特定課税仕入れに係る事業者向け電気通信利用役務の提供に係る返還等に係る課税仕入れ等の消費税額の調整規定の適用を受ける場合(5割控除)</summary>
    Private Const DenkiTsushi50kazeiKbn As String = "244, 254, 264"

    '申告書様式区分
    ''' <summary> 0(5%) </summary>
    Private Const ShinkokushoYoshikiKbn0 As String = "0"
    ''' <summary> 1(3％) </summary>
    Private Const ShinkokushoYoshikiKbn1 As String = "1"
    ''' <summary> 2(2買い物) </summary>
    Private Const ShinkokushoYoshikiKbn2 As String = "2"
    ''' <summary>3(F110) R4追加</summary>
    Private Const ShinkokushoYoshikiKbn3 As String = "3"
    ''' <summary>4(2収分) R4追加</summary>
    Private Const ShinkokushoYoshikiKbn4 As String = "4"
    ''' <summary>5([中納付]F401-1調整入力[2収分]) R4追加</summary>
    Private Const ShinkokushoYoshikiKbn5 As String = "5"
    ''' <summary>6(F401-2調整入力) R4追加</summary>
    Private Const ShinkokushoYoshikiKbn6 As String = "6"
    '消費税率の追加対応(5%を8%に)の記述の追加
    'R6対応　8%軽減税率の追加対応

    ''' <summary>消費税率8%</summary>
    Private Const ZeiritsuHachiPercent As Decimal = 8D
    ''' <summary>消費税率8%(経過措置 8%適用分)</summary>
    Private Const ZeiritsuKeigen8Percent As Decimal = 8D
    ''' <summary>消費税率10%(2016年4月より)</summary>
    Private Const Zeiritsu10Percent As Decimal = 10D

    'ABC税額計算表・課税売上額等の計算表用共通定数
    ''' <summary>附表用・計算表用　様式区分（1:2表用）</summary>
    Private Const FuhyoYoshikiKbn1 As String = "0"
    ''' <summary>附表用・計算表用　様式区分（2:4,5,5-2表用）</summary>
    Private Const FuhyoYoshikiKbn2 As String = "1"

    ''' <summary>附表用・計算表用　税率区分・合計（0）</summary>
    Private Const ZeiritsuKubunGokei As String = "0"
    ''' <summary>附表用・計算表用　税率区分・3%（1）</summary>
    Private Const ZeiritsuKubun3Per As String = "1"
    ''' <summary>附表用・計算表用　税率区分・5%（2）</summary>
    Private Const ZeiritsuKubun5Per As String = "2"
    ''' <summary>附表用・計算表用　税率区分・8%（3）</summary>
    Private Const ZeiritsuKubun8Per As String = "3"
    ''' <summary>附表用・計算表用　税率区分・8%（4）</summary>
    Private Const ZeiritsuKubunKeigen8Per As String = "4"
    ''' <summary>附表用・計算表用　税率区分・10%（5）</summary>
    Private Const ZeiritsuKubun10Per As String = "5"
    ''' <summary>附表用・計算表用　税率区分・小計（9）</summary>
    Private Const ZeiritsuKubunShokei As String = "9"

#End Region

#Region "定数で使用する配列"
    ''' <summary>
    ''' ZeiritsuKubunList and the three Kokuzei arrays after it are parallel, so the same index
    ''' picks the same rate division in each. Each numerator is the national rate divided by the
    ''' total rate, and each denominator is 100 plus the total rate. For example, index 2 holds 6.3,
    ''' then 6.3 ÷ 8 = 0.7875, then 108; index 1 holds 4, then 4 ÷ 5 = 0.8, then 105; index 0 holds
    ''' 3, then 3 ÷ 3 = 1, then 103.
    ''' </summary>
    Private Shared ZeiritsuKubunList() As String = {"1", "2", "3"}
    ''' <summary>国税率を保持する配列</summary>
    ''' <remarks>要素1は3%、要素2は4%、要素3は6.3%</remarks>
    Private Shared ZeiritsuPercentKokuzei() As Decimal = {3D, 4D, 6.3D}
    ''' <summary>国税率計算分子を保持する配列</summary>
    ''' <remarks>要素1は1、要素2は0.8、要素3は0.7875のため Decimal型</remarks>
    Private Shared ZeirigakuKeisanBunshiKokuzei() As Decimal = {1D, 0.8D, 0.7875D}
    ''' <summary>国税率計算分母を保持する配列</summary>
    ''' <remarks>要素1は103、要素2は105、要素3は108</remarks>
    Private Shared ZeirigakuKeisanBunboKokuzei() As Decimal = {103D, 105D, 108D}

    'VR051 合併用　課税売上額用
    Private Shared ZeiritsuKubunList10Per() As String = {"1", "2", "3", "4", "5"}
    ''' <summary>
    ''' The 10Per arrays keep the first three entries of the shorter arrays unchanged and add two
    ''' more: 6.24 with 0.78 (6.24 ÷ 8) over 108, and 7.8 with 0.78 (7.8 ÷ 10) over 110. Indexes 0
    ''' to 2 therefore give the same values whichever set is read. The VR051 arrays further down
    ''' hold the same values as these.
    ''' </summary>
    Private Shared ZeiritsuPercentKokuzei10Per() As Decimal = {3D, 4D, 6.3D, 6.24D, 7.8D}
    ''' 課税売上額用(VR051適用以降) Decimal型
    Private Shared ZeirigakuKeisanBunshiKokuzei10Per() As Decimal = {1D, 0.8D, 0.7875D, 0.78D, 0.78D}
    ''' <summary>
    ''' Indexes 2 and 3 share the denominator 108 but have different numerators (0.7875 and 0.78),
    ''' so the two 8% divisions can only be told apart by the numerator or by the list position,
    ''' never by the denominator.
    ''' </summary>
    Private Shared ZeirigakuKeisanBunboKokuzei10Per() As Decimal = {103D, 105D, 108D, 108D, 110D}

    '2019/09/21 非課売上係る消費税額の合計額算出用に追加
    Private Shared ShokeiTargetZeiritsuKubunList10Per() As String = {"1", "2", "3"}

    '２０２１年４月から追加
    Private Shared ZeiritsuKubunListVR051() As String = {"1", "2", "3", "4", "5"}
    ''' <summary>国税率を保持する配列</summary>
    ''' <remarks>要素1は3%、要素2は4%、要素3は6.3%、要素4は6.24%、要素5は7.8%</remarks>
    Private Shared ZeiritsuPercentKokuzeiVR051() As Decimal = {3D, 4D, 6.3D, 6.24D, 7.8D}
    ''' <summary>国税率計算分子を保持する配列</summary>
    ''' <remarks>要素1は1、要素2は0.8、要素3は0.7875、要素4・5は0.78のため Decimal型</remarks>
    Private Shared ZeirigakuKeisanBunshiKokuzeiVR051() As Decimal = {1D, 0.8D, 0.7875D, 0.78D, 0.78D}
    ''' <summary>国税率計算分母を保持する配列</summary>
    ''' <remarks>要素1は103、要素2は105、要素3は108、要素4は108、要素5は110</remarks>
    Private Shared ZeirigakuKeisanBunboKokuzeiVR051() As Decimal = {103D, 105D, 108D, 108D, 110D}

    '2019/09/21 非課売上係る消費税額の合計額算出用に追加
    Private Shared ShokeiTargetZeiritsuKubunListVR051() As String = {"1", "2", "3"}
#End Region

    ''' <summary>付加価値額等の計算表・個別対応方式分の計算表の課税売上割合及び税額計算の課税売上割合計算において、連番のG列を求める際に指定されたデータをSUM（加算）するためのカラム</summary>
    Private Shared ColumnZeiritsuPostFixList() As String = {"A", "B", "C"}

    'VR051 合併用普通鉯吸収
    Private Shared ColumnZeiritsuPostFixList10Per() As String = {"D", "E"}

#Region "定数(テーブル名)"

    ''' <summary>
    ''' These table names have no summaries. The 8per group uses the same Kani suffix as the 6Shu
    ''' simplified-taxation tables below, while the V272 group ends in Ippan, matching the
    ''' general-taxation summaries.
    ''' </summary>
    Private Const TableNameShzBase As String = "T_ShzBase"
    Private Const TableNameShz8perFuhyo4 As String = "T_Shz8perFhyo4Kani"
    Private Const TableNameShz8PerFuhyo5 As String = "T_Shz8perFhyo5Kani"
    Private Const TableNameShz8perFuhyo5_2 As String = "T_Shz8perFhyo5_2Kani"
    Private Const TableNameShz8perShinkokushoKanni As String = "T_Shz8perShinkokushoKani"
    ''' <summary>消費税計算結果データテーブル名(6種様式 簡易課税 付表5)</summary>
    Private Const TableNameShz6ShuFuhyo5 As String = "T_Shz6ShuFhyo5Kani"
    ''' <summary>消費税計算結果データテーブル名(6種様式 簡易課税 付表5-2)</summary>
    Private Const TableNameShz6ShuFuhyo5_2 As String = "T_Shz6ShuFhyo5_2Kani"
    ''' <summary>消費税計算結果データテーブル名(6種様式 簡易課税 申告書)</summary>
    Private Const TableNameShz6ShuShinkokushoKanni As String = "T_Shz6ShuShinkokushoKani"
    ''' <summary>消費税計算結果データテーブル名(2019/10/1以降適用 一般課税 付表1)</summary>
    Private Const TableNameShzV272Fhyo1Ippan As String = "T_ShzV272Fhyo1Ippan"
    ''' <summary>消費税計算結果データテーブル名(2019/10/1以降適用 一般課税 付表2)</summary>
    Private Const TableNameShzV272Fhyo2Ippan As String = "T_ShzV272Fhyo2Ippan"
    ''' <summary>消費税計算結果データテーブル名(2019/10/1以降適用 一般課税 付表2-2)</summary>
    Private Const TableNameShzV272Fhyo2_2Ippan As String = "T_ShzV272Fhyo2_2Ippan"
    ''' <summary>消費税計算結果データテーブル名(2019/10/1以降適用 一般課税 特例用課税仕入れ・・・付表4-3)</summary>
    Private Const TableNameShzV272TokuKazeiShiire As String = "T_ShzV272TokuKazeiShiire"
    ''' <summary>消費税計算結果データテーブル名(2019/10/1以降適用 一般課税 申告書)</summary>
    Private Const TableNameShzV272ShinkokushoIppan As String = "T_ShzV272ShinkokushoIppan"

#End Region

#Region "定数（アセンブリ名）"
    ''' <summary>
    ''' アセンブリ名
    ''' </summary>
    Private Const AssemblyNameBaseShzBL As String = "Shz.BusinessLogic"
#End Region

    ' ********************************************************************************
    ' * 変数定義
    ' ********************************************************************************
#Region "変数"

    '集計用カラム名を格納
    Private shukeiColumnNames As NameValueCollection

#End Region

#Region "定数(計算条件ユーザー区分)"

    ''' <summary>
    ''' The calculation-condition codes are strings "1" to "6", so callers must compare them with
    ''' string values and not with integers.
    ''' </summary>
    Private Const CalcJoken1 As String = "1"
    Private Const CalcJoken2 As String = "2"
    Private Const CalcJoken3 As String = "3"
    Private Const CalcJoken4 As String = "4"
    Private Const CalcJoken5 As String = "5"
    Private Const CalcJoken6 As String = "6"

    ''' <summary>
    ''' The direct-debit division uses the three string codes "0", "1" and "2". Each constant's name
    ''' carries its meaning, so the values are not spelled out elsewhere.
    ''' </summary>
    Private Const DirectDebitKbnFurikaeShinai As String = "0"
    Private Const DirectDebitKbnKobetsu As String = "1"
    Private Const DirectDebitKbnNenIkkatsu As String = "2"

    ''' <summary>
    ''' These are the rounding-mode codes for fractions: "0" is HalfAjust, "1" is round down and "2"
    ''' is round up, all kept as strings.
    ''' </summary>
    Private Const HasuShoriToHalfAjust As String = "0"
    Private Const HasuShoriRoundDown As String = "1"
    Private Const HasuShoriRoundUp As String = "2"

#End Region

#Region "定数(補助金取得関連)"
    '予想種類
    '収益
    Private Const YosoShuruiShueki As Integer = 1
    '費用
    Private Const YosoShuruiHiyo As Integer = 2

    'ユーザー科目区分
    Private Const KamokuKbnKamoku As String = "0"
    ''' <summary>
    ''' The user subject division has two values, "0" for KamokuKbnKamoku and "1" for KamokuKbnHojo.
    ''' </summary>
    Private Const KamokuKbnHojo As String = "1"

#End Region

#Region "定数(年一括計算ファイル作成関連)"
    ''' <summary>
    ''' The year-lump calculation type is a Boolean, so one flag chooses between the two methods:
    ''' False means Gokei and True means Tsumiage.
    ''' </summary>
    Private Const NenIkkatsuKeisanTypeGokei As Boolean = False
    Private Const NenIkkatsuKeisanTypeTsumiage As Boolean = True
#End Region

#Region "定数(決算区分)"
    ''' <summary>
    ''' "0" is the settlement division value named as not included.
    ''' </summary>
    Private Const KessanKbnNotInclude As String = "0"
#End Region

#Region "変数定義(税額計算の調整表の計算順序)"

    ''' <summary>
    ''' 税額計算調整のための列項目「採用列番号」の集約番号「3.課税売上額(税込み)」における集約対象の列番号
    ''' </summary>
    Private ReadOnly ZeigaiOrderShueki() As Integer = {0, 2, 1, 8, 12, 10, 14, 6, 9, 13, 11, 15, 3, 7, 4, 5}

    ''' <summary>
    ''' 共通処理で使用される列項目「採用列番号」の集約番号「3.課税売上額(税込み)」における集約対象の列番号
    ''' </summary>
    Private ReadOnly ZeigaiOrderShuekiIgai() As Integer = {2, 0, 1, 8, 12, 10, 14, 6, 9, 13, 11, 15, 3, 7, 4, 5}

#End Region

#Region "コンストラクタ"

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    Public Sub New()
        ' The keys are single letters. A, B and C match ColumnZeiritsuPostFixList, and D and E
        ' match ColumnZeiritsuPostFixList10Per, so a postfix letter taken from those arrays can be
        ' looked up here to get a column name. F appears in neither array. NameValueCollection.Add
        ' appends a value to any existing key, but each key is added only once because this runs
        ' once per instance.
        shukeiColumnNames = New NameValueCollection()
        shukeiColumnNames.Add("A", "ZeikomiKingaku")
        shukeiColumnNames.Add("B", "ZeinukiKingaku")
        shukeiColumnNames.Add("C", "ZeigakuKingaku")
        shukeiColumnNames.Add("D", "FurikaegozeinukiKingaku")
        shukeiColumnNames.Add("E", "FurikaeshohizeiKingaku")
        ' The value name SonotaKingakku is used exactly as written; any lookup through key F gets
        ' this exact string.
        shukeiColumnNames.Add("F", "SonotaKingakku")
    End Sub

#End Region

#Region "競合チェック関連 Public  Function/Sub"

    ''' <summary>消費税額計算の前チェック</summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="fromMonth">対象期間開始月</param>
    ''' <param name="toMonth">対象期間終了月</param>
    ''' <param name="isKazeiKbnHyojunCheck">課税区分：標準課税チェックの場合、True</param>
    Public Function CheckShohizeiError(userContext As UserContextData,
                                       ByVal kiKbn As Integer,
                                       ByVal fromMonth As Integer,
                                       ByVal toMonth As Integer,
                                       Optional ByVal isKazeiKbnHyojunCheck As Boolean = False) As CZaiShohizeiErrorListOutputMeisaiData

        ' A new data access object is made on every call, so no connection or query state carries
        ' over between calls or between the methods of this class.
        Dim dac As New ZaiShShohizeiCalcLogicDac
        ' DirectCast throws InvalidCastException if the returned object is of another type, and
        ' passes a Nothing result through unchanged as Nothing.
        Dim shohizeiErrorData As CZaiShohizeiErrorListOutputMeisaiData

        ' 消費税一覧のエラーチェック
        shohizeiErrorData = DirectCast(dac.GetShohizeiErrCheck(userContext,
                                                               kiKbn,
                                                               fromMonth,
                                                               toMonth,
                                                               isKazeiKbnHyojunCheck,
                                                               0,
                                                               Nothing,
                                                               Nothing,
                                                               0), CZaiShohizeiErrorListOutputMeisaiData)
        ' The result is returned without any further check, so the caller gets whatever rows the
        ' mode-0 query produced, including an empty table.
        Return shohizeiErrorData
    End Function

    ''' <summary>消費税額計算の前チェック 未定税率の伝票をチェックする</summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <param name="fromMonth">対象期間開始月</param>
    ''' <param name="toMonth">対象期間終了月</param>
    Public Function IsUnknownZeiritsu(ByVal userContext As UserContextData,
                                       ByVal kiKbn As Integer,
                                       ByVal fromMonth As Integer,
                                       ByVal toMonth As Integer) As Boolean
        ' This is the same query as in CheckShohizeiError, but the standard-tax flag is always
        ' False and the mode argument is 2 instead of 0.
        Dim dac As New ZaiShShohizeiCalcLogicDac()
        Dim result As CZaiShohizeiErrorListOutputMeisaiData

        ' 未定消費税額が存在するかのチェック
        result = DirectCast(dac.GetShohizeiErrCheck(userContext, kiKbn, fromMonth, toMonth, False, 2, Nothing, Nothing, 0), CZaiShohizeiErrorListOutputMeisaiData)

        ' Any row at all counts as a slip with an undecided rate, and zero rows gives False. If
        ' the query returns Nothing, reading Rows throws NullReferenceException instead of
        ' returning False.
        If result.C_ZaiShohizeiErrorListOutputMeisai.Rows.Count > 0 Then
            ' One row is enough to report True; the number of rows beyond that does not matter.
            Return True
        Else
            ' The method returns False only when the query ran and returned an empty table.
            Return False
        End If

    End Function

    ''' <summary>消費税の伝票の集計を行う</summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="fromMonth">対象期間開始月</param>
    ''' <param name="toMonth">対象期間終了月</param>
    ''' <param name="serialNumber">月</param>
    Public Function ShohizeiDenpyoShukei(ByVal userContext As UserContextData,
                          ByVal fromMonth As Integer,
                          ByVal toMonth As Integer,
                          ByVal serialNumber() As Integer) As CZaiTotalShohizeiDenpyoKekkaInfoData

        'DAOで利用するため文字列に変換
        Dim serialNumberStr() As String
        ' The data access call takes the months as one string, so the integer array is converted
        ' element by element before being joined.
        Dim serial As String
        ' VB array bounds are upper indexes, so ReDim to Length - 1 gives exactly one slot per
        ' month. If serialNumber is Nothing, reading Length throws NullReferenceException before
        ' any query runs.
        ReDim serialNumberStr(serialNumber.Length - 1)
        ' Order is kept, so for {4, 5, 6} the string array becomes {"4", "5", "6"}.
        For i As Integer = 0 To serialNumber.Length - 1
            serialNumberStr(i) = serialNumber(i).ToString
        Next
        ' The separator is a bare comma: {4, 5, 6} becomes "4,5,6", with no space. This differs
        ' from the ", " used in the tax-division constants. Duplicate months are passed through as
        ' given.
        serial = String.Join(",", serialNumberStr)

        'DAO呼出
        Dim dac As New ZaiShShohizeiCalcLogicDac
        ' Apart from the month string, the data access call takes Nothing, Nothing and 0 for its
        ' last three arguments, the same as the error-check calls.
        Dim resultDto As CZaiTotalShohizeiDenpyoKekkaInfoData
        'データ取得
        resultDto = DirectCast(dac.GetShohizeiDenpyoShukei(userContext,
                                                           fromMonth,
                                                           toMonth,
                                                           serial,
                                                           Nothing,
                                                           Nothing,
                                                           0), CZaiTotalShohizeiDenpyoKekkaInfoData)

        ' The aggregated slip totals are returned as cast, and a Nothing result reaches the caller
        ' as Nothing.
        Return resultDto
    End Function

    ''' <summary>消費税の伝票の集計を行い、予測集計行単位で結果を出力する処理</summary>
    ''' <param name="userContext">ユーザコンテキスト</param>
    ''' <param name="fromMonth">対象期間開始月</param>
    ''' <param name="toMonth">対象期間終了月</param>
    ''' <param name="serialNumber">月</param>
    Public Function ShohizeiDenpyoShukeiYosoku(ByVal userContext As UserContextData,
                          ByVal fromMonth As Integer,
                          ByVal toMonth As Integer,
                          ByVal serialNumber() As Integer) As CZaiYosokuTotalShohizeiInfoData
        'DAO呼出
        Dim dac As New ZaiShShohizeiCalcLogicDac
        ' The Yosoku version does the month conversion inline with Array.ConvertAll and then joins
        ' with a bare comma. {10, 11, 12} becomes "10,11,12", the same string ShohizeiDenpyoShukei
        ' builds, so both queries get identical month filters for identical input.
        Dim resultDto As CZaiYosokuTotalShohizeiInfoData
        'データ取得
        resultDto = DirectCast(dac.GetShohizeiDenpyoShukeiYosoku(userContext,
                                                           fromMonth,
                                                           toMonth,
                                                           String.Join(",", Array.ConvertAll(Of Integer, String)(serialNumber, Function(x) x.ToString)),
                                                           Nothing,
                                                           Nothing,
                                                           0), CZaiYosokuTotalShohizeiInfoData)

        ' The result is returned as cast, grouped by forecast aggregation row instead of the plain
        ' totals that ShohizeiDenpyoShukei returns.
        Return resultDto
    End Function


#End Region

End Class
