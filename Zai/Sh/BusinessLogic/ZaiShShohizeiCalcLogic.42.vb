' Declares the private code tables and a result pair used by a consumption-tax calculation class
' whose logic sits in its other partial declarations, plus a separate class that fetches the tax
' error checklist. The enums only fix integer codes, and their numbering follows patterns such as
' a category digit or a fixed offset. The checklist class keeps no state and passes the user
' context straight to its data-access object on each call.
Option Explicit On

Imports System.Math
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Business categories numbered 1 through 6; the same digits appear as the units place of the
    ''' per-category sales and return codes in KazeiKbn.
    ''' </summary>
    Private Enum JigyoKbn
        ' 事業区分
        DaiIchiShuJigyo = 1         ' 第一種事業
        DaiNiShuJigyo = 2           ' 第二種事業
        DaiSanShuJigyo = 3          ' 第三種事業
        DaiYonShuJigyo = 4          ' 第四種事業
        DaiGoShuJigyo = 5           ' 第五種事業
        DaiRokuShuJigyo = 6         ' 第六種事業
    End Enum

    ''' <summary>
    ''' Codes are grouped by tens: 10s and 20s pair sales with their price returns, 30s cover
    ''' export, non-taxable and securities transfers, 40s to 60s cover purchases by the sales they
    ''' match, 70s bad debts and inventory, and 80s exceptional and interim-payment entries.
    ''' </summary>
    Private Enum KazeiKbn
        ' 課税区分
        Fukazei = 0                                    ' 不課税
        ''' <summary>
        ''' A per-category code is the group base plus a JigyoKbn value; for example DaiSanShuJigyo
        ''' 3 gives KazeiUriageDaiSanShu 13 and TaikaHenkanDaiSanShu 23, so subtracting 10 or 20
        ''' recovers the category.
        ''' </summary>
        KazeiUriage = 10                               ' 課税売上高
        KazeiUriageDaiIchiShu = 11                     ' 課税売上高第一種
        KazeiUriageDaiNiShu = 12                       ' 課税売上高第二種
        KazeiUriageDaiSanShu = 13                      ' 課税売上高第三種
        KazeiUriageDaiYonShu = 14                      ' 課税売上高第四種
        KazeiUriageDaiGoShu = 15                       ' 課税売上高第五種
        KazeiUriageDaiRokuShu = 16                     ' 課税売上高第六種
        TaikaHenkan = 20                               ' 対価返還額
        TaikaHenkanDaiIchiShu = 21                     ' 対価返還額第一種
        TaikaHenkanDaiNiShu = 22                       ' 対価返還額第二種
        TaikaHenkanDaiSanShu = 23                      ' 対価返還額第三種
        TaikaHenkanDaiYonShu = 24                      ' 対価返還額第四種
        TaikaHenkanDaiGoShu = 25                       ' 対価返還額第五種
        TaikaHenkanDaiRokuShu = 26                     ' 対価返還額第六種
        YushutsuUriage = 30                            ' 輸出売上高
        TaikaHenkanYushutsuUriage = 31                 ' 対価返還額輸出売上高
        YushutsuUriageHikazeiShisan = 32               ' 輸出売上高非課税資産譲渡
        TaikaHenkanHikazeiYushutsu = 33                ' 対価返還額非課税資産譲渡
        HikazeiUriage = 34                             ' 非課税売上高
        TaikaHenkanHikazeiUriage = 35                  ' 対価返還額非課税売上高
        YukashokenJoto = 36                            ' 有価証券等譲渡
        KazeiUriageKashiDaoreKaishu = 37               ' 課税売上高貸倒回収額
        ''' <summary>
        ''' In the 40s, 50s and 60s the units digit keeps one meaning: 0 purchase, 1 price return, 2
        ''' specified purchase, 3 its return, 4 telecommunication service, 5 taxable cargo, 6
        ''' national-tax cargo; the 50s stop at 5.
        ''' </summary>
        KazeiShiireKazeiUriageShiire = 40              ' 課税仕入（控除税額）
        TaikaHenkanKazeiUriageShiire = 41              ' 対価返還額課税仕入
        TokuteiShiireKazeiUriage = 42                  ' 特定課税仕入課税売上課税仕入れ
        TokuteiHenkanKazeiUriage = 43                  ' 特定課税仕入返還額課税売上課税仕入れ
        DenkiTsushinEkimuKazeiUriage = 44              ' 電気通信利用役務提供課税売上課税仕入れ
        KazeiKamotsuKazeiUriageShiire = 45             ' 課税貨物課税売上
        KazeiKamotsuKokuzeiKazeiUriageShiire = 46      ' 課税貨物国税課税売上
        KazeiShiireHikazeiUriageShiire = 50            ' 課税仕入（非控除税額）
        TaikaHenkanHikazeiUriageShiire = 51            ' 対価返還額非課税売上対応課税仕入れ
        TokuteiShiireHikazeiUriage = 52                ' 特定課税仕入非課税売上課税仕入れ
        TokuteiHenkanHikazeiUriage = 53                ' 特定課税仕入返還額非課税売上課税仕入れ
        DenkiTsushinEkimuHikazeiUriage = 54            ' 電気通信利用役務提供非課税売上課税仕入れ
        KazeiKamotsuHiKazeiUriageShiire = 55           ' 課税貨物非課税売上課税仕入れ
        KazeiShiireKazeiHikazeiUriage = 60             ' 課税仕入課税売上非課税売上課税仕入れ
        TaikaHenkanKazeiHikazeiUriage = 61             ' 対価返還額課税売上非課税売上課税仕入れ
        TokuteiShiireKazeiHikazei = 62                 ' 特定課税仕入（課税対応）
        TokuteiHenkanKazeiHikazei = 63                 ' 特定課税仕入返還額（課税対応）
        DenkiTsushinEkimuKazeiHikazei = 64             ' 電気通信利用役務提供課税売上非課税売上課税仕入れ
        KazeiKamotsuKazeiHikazeiUriage = 65            ' 課税貨物課税売上非課税売上課税仕入れ
        KazeiKamotsuKokuzeiKazeiHikazeiUriage = 66     ' 課税貨物国税課税売上非課税売上課税仕入れ
        KazeiUriageKashiDaoreSonshitsu = 70            ' 課税売上高貸倒損失額
        HikazeiShiire = 72                             ' 非課税資産の輸入
        TanaoroshiKazei = 74                           ' 棚卸資産（課税分）
        TanaoroshiKazeiHikazei = 76                    ' 棚卸資産（非課税分）
        ShohizeiSeisan = 80                            ' 消費税額計算例外入力用
        ChukanNofuZeigaku = 81                         ' 中間納付消費税額
        ChukanNofuJotowarigaku = 82                    ' 中間納付譲渡割額
        MikakuteiKonzai = 99                           ' 未確定混在用

        ' 以下、80％用課税区分

        KazeiShiire80hikae = 140                       ' 課税仕入協力なし80％
        ''' <summary>
        ''' Each 80% code is its base code plus 100, e.g. 40 becomes 140 and 41 becomes 141; only
        ''' units digits 0, 1 and 4 of the 40s, 50s and 60s have such variants.
        ''' </summary>
        TaikaHenkan80hikae = 141                       ' 対価返還額80％
        KazeiUriageDenkiTsushinEkimu80hikae = 144      ' 課税売上高電気通信利用役務提供協力なし80％
        KazeiShiireHikazei80hikae = 150                ' 課税仕入非課税売上対応80％
        TaikaHenkanHikazeiUriageShiire80hikae = 151    ' 対価返還額非課税売上対応80％
        HikazeiUriageDenkiTsushinEkimu80hikae = 154    ' 非課税売上高電気通信利用役務提供協力なし80％
        KazeiShiireKazeiHikazeiUriage80hikae = 160     ' 課税売上高非課税売上共通80％
        TaikaHenkanKazeiHikazeiUriage80hikae = 161     ' 対価返還額課税売上高非課税売上高共通80％
        DenkiTsushinEkimuKazeiHikazei80hikae = 164     ' 電気通信利用役務提供課税売上高非課税売上高共通80％

        ' 以下、50％用課税区分
        KazeiShiire50hikae = 240                       ' 課税仕入協力なし50％
        ''' <summary>
        ''' Each 50% code is its base code plus 200, so 240 mirrors 40 and 140, and 264 mirrors
        ''' DenkiTsushinEkimuKazeiHikazei 64.
        ''' </summary>
        TaikaHenkan50hikae = 241                       ' 対価返還額50％
        KazeiUriageDenkiTsushinEkimu50hikae = 244      ' 課税売上高電気通信利用役務提供協力なし50％
        KazeiShiireHikazei50hikae = 250                ' 課税仕入非課税売上対応50％
        TaikaHenkanHikazeiUriageShiire50hikae = 251    ' 対価返還額非課税売上対応50％
        HikazeiUriageDenkiTsushinEkimu50hikae = 254    ' 非課税売上高電気通信利用役務提供協力なし50％
        KazeiShiireKazeiHikazeiUriage50hikae = 260     ' 課税売上高非課税売上共通50％
        TaikaHenkanKazeiHikazeiUriage50hikae = 261     ' 対価返還額課税売上高非課税売上高共通50％
        DenkiTsushinEkimuKazeiHikazei50hikae = 264     ' 電気通信利用役務提供課税売上高非課税売上高共通50％

    End Enum

    ''' <summary>
    ''' Values run without gaps from 0 to 4, so they fit zero-based positions in a five-slot array.
    ''' </summary>
    Private Enum PerNo
        P3 = 0
        P5 = 1
        P8 = 2
        Pk8 = 3
        P10 = 4
    End Enum
    Private Enum RetsuNo
        RA = 0
        RB = 1
        RC = 2
        RD = 3
        RE = 4
        RF = 4
    End Enum

    ''' <summary>
    ''' Pairs a tax-excluded amount with its tax amount as Decimal values, so one return carries
    ''' both and sums stay in base ten.
    ''' </summary>
    Private Structure ZeinukiResult
        Dim Zeinuki As Decimal
        Dim Zeigaku As Decimal
    End Structure
End Class


#Region "消費税チェックリスト"
<ClassVersion("1.0.0")> _
Public Class ZaiShShohizeiErrorListBusinessLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Builds a new data-access object on every call and returns its SelectData result unchanged,
    ''' so what rows come back depends entirely on how that query uses userContext.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData) As ZaiShShohizeiErrorListResultData
        Dim dac As New ZaiShShohizeiErrorListResultDac

        Return dac.SelectData(userContext)

    End Function
End Class
#End Region
