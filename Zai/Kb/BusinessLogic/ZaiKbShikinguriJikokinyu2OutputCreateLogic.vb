' Declares the instance state of ZaiKbShikinguriJikokinyu2OutputCreateLogic, a BusinessLogicBase
' subclass, and nothing else: a flag, month-count data, account and total-account balance sets,
' account-master ranges and total-account records, 13-slot per-period arrays, fund-flow rows typed
' from ZaiShikinGuriData, and Decimal running totals. All of it lives on the instance, so a value
' set by one call stays visible to later calls on the same object. Object references start as
' Nothing and numeric fields at zero, so reading a member of a row or range that has not been
' assigned throws NullReferenceException rather than giving an empty value.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic.Utility
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.Utility
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data

Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiKbShikinguriJikokinyu2OutputCreateLogic
    Inherits BusinessLogicBase
    ''' <summary>
    ''' kessanFlg starts False, as any Boolean field does. The month-count array below has upper
    ''' bound 1, so it holds two CZaiTsukisuData slots, indices 0 and 1. The two row arrays after it
    ''' have no bound, so they stay Nothing until an array is assigned, and reading their Length or
    ''' any element before then throws NullReferenceException.
    ''' </summary>
    Private kessanFlg As Boolean
    '月数Data
    Private tsukisuData(1) As CZaiTsukisuData
    ' 月数チェック用の配列
    Private tsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow
    ' 月数チェック用の配列
    Private shoriTsukisuDataRow() As CZaiTsukisuData.C_ZaiTsukisuRow
    ''' <summary>
    ''' A plain Integer field, so it reads 0 until set.
    ''' </summary>
    Private tsukisu As Integer
    ''' <summary>
    ''' Upper bound 2 gives three slots, indices 0 to 2, each Nothing until filled; index 3 throws
    ''' IndexOutOfRangeException.
    ''' </summary>
    Private kamokuZanData(2) As CZaiKamokuZandakaData
    ''' <summary>
    ''' Same shape as the account-balance array above, three slots from 0 to 2, so one counter from
    ''' 0 to 2 is valid in both arrays.
    ''' </summary>
    Private gokeiZanData(2) As CZaiGokeiKamokuZandakaData
    Private m_shikinguriData As ZaiShikinGuriData
    ' 勘定科目マスタ検索用Data
    Private rangeGenkin As ZaiKanjoKamokuData
    ''' <summary>
    ''' Each range field is a separate ZaiKanjoKamokuData reference that starts as Nothing; the
    ''' account each one holds is given only by its trailing comment, and nothing in the type ties a
    ''' field to that account.
    ''' </summary>
    Private rangeUketoritegata As ZaiKanjoKamokuData
    Private rangeUrikakekin As ZaiKanjoKamokuData '売掛金
    Private rangeMishukin As ZaiKanjoKamokuData '未収入金
    Private rangeGenkaShokyakuRuikei As ZaiKanjoKamokuData '減価償却累計
    Private rangeShiharaitegata As ZaiKanjoKamokuData '支払手形
    Private rangeEigyogaiShiharaiTegata As ZaiKanjoKamokuData '営業外支払手形
    Private rangekaikakekin As ZaiKanjoKamokuData '買掛金
    Private rangeTankiKariirekin As ZaiKanjoKamokuData '1年内返済予定の長期借入金
    Private rangeMibaraikin As ZaiKanjoKamokuData '未払金
    ''' <summary>
    ''' Same type as the range fields around it despite lacking the range prefix, so a search for
    ''' rangeWaribikiTegata will not find it.
    ''' </summary>
    Private waribikiTegata As ZaiKanjoKamokuData '割引手形
    Private rangeChokikariirekin As ZaiKanjoKamokuData '長期借入金
    Private rangeShihonkinMotoirekin As ZaiKanjoKamokuData '資本金
    Private rangeShiharaiRisoku As ZaiKanjoKamokuData '支払利息
    Private rangeUketoriRisoku As ZaiKanjoKamokuData '受取利息

    ''2008/01/07　減価 add start
    Private rangeKoteiShisanAsshuku As ZaiKanjoKamokuData '2013/10/27 固定資産圧縮
    Private rangeGensonSonshitsuRuikei As ZaiKanjoKamokuData '2013/10/27 減損損失
    Private rangeSknGenkinAndRyudoseiYokin As ZaiKanjoKamokuData '2013/10/27 現金及び流動性預金
    ''' <summary>
    ''' The eight fields from here through gokeiEigyoSaiken are ZaiGokeiKamokuData rather than
    ''' ZaiKanjoKamokuData, so they are a different kind of record from the ranges above, and each
    ''' also starts as Nothing.
    ''' </summary>
    Private gokeiRyudoseiYokin As ZaiGokeiKamokuData
    Private gokeiKoteiseiYokin As ZaiGokeiKamokuData
    Private gokeiTanaoroshiShisan As ZaiGokeiKamokuData
    Private gokeiKoteiShisan As ZaiGokeiKamokuData
    Private gokeiShisan As ZaiGokeiKamokuData
    Private gokeiFusai As ZaiGokeiKamokuData
    Private gokeiJunShisan As ZaiGokeiKamokuData
    Private gokeiEigyoSaiken As ZaiGokeiKamokuData

    ''2008/01/07　減価 add end
    Private shoriKiKbn(12) As Integer
    ''' <summary>
    ''' The six per-period arrays all have upper bound 12, which gives 13 slots, indices 0 to 12, so
    ''' any index valid in one is valid in all, and index 13 throws IndexOutOfRangeException.
    ''' Unfilled slots read 0 for the Integer arrays, Date.MinValue for the two Date arrays, and
    ''' False in shoriYukoKbn, so reading an unset period raises no error.
    ''' </summary>
    Private shoriTsukisu(12) As Integer
    Private shoriTsuki(12) As Integer
    Private shoriKikanTo(12) As Date
    Private shoriKikanFrom(12) As Date
    Private shoriYukoKbn(12) As Boolean

    ''作成したデータ
    Private isOutputDataFlg As Boolean = False
    ''' <summary>
    ''' isOutputDataFlg above is set to False explicitly, which matches the Boolean default. The
    ''' fund-flow row fields form two series: 29 fields ending in 1, numbered 011 to 291 in steps of
    ''' 10, and 31 fields ending in 2. Each is Nothing until a row is assigned, so setting a column
    ''' on one must come after that assignment.
    ''' </summary>
    Private shikinguriDataRow011 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow021 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow031 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow041 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow051 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow061 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow071 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow081 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow091 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow101 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow111 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow121 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow131 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow141 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow151 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow161 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow171 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow181 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow191 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow201 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow211 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow221 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow231 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow241 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow251 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow261 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow271 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow281 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow291 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    ''' <summary>
    ''' The second series runs 012 to 302 and then 362, two more fields than the first, so a pairing
    ''' of 011 with 012, 021 with 022 and so on leaves 302 and 362 without a partner.
    ''' </summary>
    Private shikinguriDataRow012 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow022 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow032 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow042 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow052 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow062 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow072 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow082 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow092 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow102 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow112 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow122 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow132 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow142 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow152 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow162 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow172 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow182 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow192 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow202 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow212 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow222 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow232 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow242 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow252 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow262 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow272 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow282 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow292 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    Private shikinguriDataRow302 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス
    ''' <summary>
    ''' The series skips 312 through 352, and 362 follows 302 directly, so names built from a
    ''' counter stepping by 10 find no fields for those numbers.
    ''' </summary>
    Private shikinguriDataRow362 As ZaiShikinGuriData.M_ZaiShikinGuriRow     '資金繰データクラス

    ''' <summary>
    ''' The genkingokei totals form two series of 33 fields each, numbered 01 to 33 with suffix 06
    ''' here and suffix 12 from genkingokei0112 on. Decimal keeps 28 to 29 significant digits and
    ''' throws OverflowException instead of wrapping, so an oversized running sum fails rather than
    ''' turning silently wrong. The Decimal.Zero initializers run once, at construction, so only a
    ''' fresh object starts these sums at zero.
    ''' </summary>
    Private genkingokei0106 As Decimal = Decimal.Zero  '2013.12.10 合計値計算のための変数初期化
    Private genkingokei0206 As Decimal = Decimal.Zero
    Private genkingokei0306 As Decimal = Decimal.Zero
    Private genkingokei0406 As Decimal = Decimal.Zero
    Private genkingokei0506 As Decimal = Decimal.Zero
    Private genkingokei0606 As Decimal = Decimal.Zero
    Private genkingokei0706 As Decimal = Decimal.Zero
    Private genkingokei0806 As Decimal = Decimal.Zero
    Private genkingokei0906 As Decimal = Decimal.Zero
    Private genkingokei1006 As Decimal = Decimal.Zero
    Private genkingokei1106 As Decimal = Decimal.Zero
    Private genkingokei1206 As Decimal = Decimal.Zero
    Private genkingokei1306 As Decimal = Decimal.Zero
    Private genkingokei1406 As Decimal = Decimal.Zero
    Private genkingokei1506 As Decimal = Decimal.Zero
    Private genkingokei1606 As Decimal = Decimal.Zero
    Private genkingokei1706 As Decimal = Decimal.Zero
    Private genkingokei1806 As Decimal = Decimal.Zero
    Private genkingokei1906 As Decimal = Decimal.Zero
    Private genkingokei2006 As Decimal = Decimal.Zero
    Private genkingokei2106 As Decimal = Decimal.Zero
    Private genkingokei2206 As Decimal = Decimal.Zero
    Private genkingokei2306 As Decimal = Decimal.Zero
    Private genkingokei2406 As Decimal = Decimal.Zero
    Private genkingokei2506 As Decimal = Decimal.Zero
    Private genkingokei2606 As Decimal = Decimal.Zero
    Private genkingokei2706 As Decimal = Decimal.Zero
    Private genkingokei2806 As Decimal = Decimal.Zero
    Private genkingokei2906 As Decimal = Decimal.Zero
    Private genkingokei3006 As Decimal = Decimal.Zero
    Private genkingokei3106 As Decimal = Decimal.Zero
    Private genkingokei3206 As Decimal = Decimal.Zero
    Private genkingokei3306 As Decimal = Decimal.Zero
    ''' <summary>
    ''' The suffix 12 series uses the same 01 to 33 numbering, so each field here has a partner
    ''' above with the same two leading digits.
    ''' </summary>
    Private genkingokei0112 As Decimal = Decimal.Zero
    Private genkingokei0212 As Decimal = Decimal.Zero
    Private genkingokei0312 As Decimal = Decimal.Zero
    Private genkingokei0412 As Decimal = Decimal.Zero
    Private genkingokei0512 As Decimal = Decimal.Zero
    Private genkingokei0612 As Decimal = Decimal.Zero
    Private genkingokei0712 As Decimal = Decimal.Zero
    Private genkingokei0812 As Decimal = Decimal.Zero
    Private genkingokei0912 As Decimal = Decimal.Zero
    Private genkingokei1012 As Decimal = Decimal.Zero
    Private genkingokei1112 As Decimal = Decimal.Zero
    Private genkingokei1212 As Decimal = Decimal.Zero
    Private genkingokei1312 As Decimal = Decimal.Zero
    Private genkingokei1412 As Decimal = Decimal.Zero
    Private genkingokei1512 As Decimal = Decimal.Zero
    Private genkingokei1612 As Decimal = Decimal.Zero
    Private genkingokei1712 As Decimal = Decimal.Zero
    Private genkingokei1812 As Decimal = Decimal.Zero
    Private genkingokei1912 As Decimal = Decimal.Zero
    Private genkingokei2012 As Decimal = Decimal.Zero
    Private genkingokei2112 As Decimal = Decimal.Zero
    Private genkingokei2212 As Decimal = Decimal.Zero
    Private genkingokei2312 As Decimal = Decimal.Zero
    Private genkingokei2412 As Decimal = Decimal.Zero
    Private genkingokei2512 As Decimal = Decimal.Zero
    Private genkingokei2612 As Decimal = Decimal.Zero
    Private genkingokei2712 As Decimal = Decimal.Zero
    Private genkingokei2812 As Decimal = Decimal.Zero
    Private genkingokei2912 As Decimal = Decimal.Zero
    Private genkingokei3012 As Decimal = Decimal.Zero
    Private genkingokei3112 As Decimal = Decimal.Zero
    Private genkingokei3212 As Decimal = Decimal.Zero
    Private genkingokei3312 As Decimal = Decimal.Zero

    ''' <summary>
    ''' tegatagokei starts at 02, not 01, and runs to 26, giving 25 fields with suffix 06 here and
    ''' 25 with suffix 12 below; no tegatagokei0106 or tegatagokei0112 exists to pair with
    ''' genkingokei0106 or genkingokei0112.
    ''' </summary>
    Private tegatagokei0206 As Decimal = Decimal.Zero
    Private tegatagokei0306 As Decimal = Decimal.Zero
    Private tegatagokei0406 As Decimal = Decimal.Zero
    Private tegatagokei0506 As Decimal = Decimal.Zero
    Private tegatagokei0606 As Decimal = Decimal.Zero
    Private tegatagokei0706 As Decimal = Decimal.Zero
    Private tegatagokei0806 As Decimal = Decimal.Zero
    Private tegatagokei0906 As Decimal = Decimal.Zero
    Private tegatagokei1006 As Decimal = Decimal.Zero
    Private tegatagokei1106 As Decimal = Decimal.Zero
    Private tegatagokei1206 As Decimal = Decimal.Zero
    Private tegatagokei1306 As Decimal = Decimal.Zero
    Private tegatagokei1406 As Decimal = Decimal.Zero
    Private tegatagokei1506 As Decimal = Decimal.Zero
    Private tegatagokei1606 As Decimal = Decimal.Zero
    Private tegatagokei1706 As Decimal = Decimal.Zero
    Private tegatagokei1806 As Decimal = Decimal.Zero
    Private tegatagokei1906 As Decimal = Decimal.Zero
    Private tegatagokei2006 As Decimal = Decimal.Zero
    Private tegatagokei2106 As Decimal = Decimal.Zero
    Private tegatagokei2206 As Decimal = Decimal.Zero
    Private tegatagokei2306 As Decimal = Decimal.Zero
    Private tegatagokei2406 As Decimal = Decimal.Zero
    Private tegatagokei2506 As Decimal = Decimal.Zero
    Private tegatagokei2606 As Decimal = Decimal.Zero
    ''' <summary>
    ''' The suffix 12 tegatagokei fields run 02 to 26, matching the suffix 06 series one for one.
    ''' </summary>
    Private tegatagokei0212 As Decimal = Decimal.Zero
    Private tegatagokei0312 As Decimal = Decimal.Zero
    Private tegatagokei0412 As Decimal = Decimal.Zero
    Private tegatagokei0512 As Decimal = Decimal.Zero
    Private tegatagokei0612 As Decimal = Decimal.Zero
    Private tegatagokei0712 As Decimal = Decimal.Zero
    Private tegatagokei0812 As Decimal = Decimal.Zero
    Private tegatagokei0912 As Decimal = Decimal.Zero
    Private tegatagokei1012 As Decimal = Decimal.Zero
    Private tegatagokei1112 As Decimal = Decimal.Zero
    Private tegatagokei1212 As Decimal = Decimal.Zero
    Private tegatagokei1312 As Decimal = Decimal.Zero
    Private tegatagokei1412 As Decimal = Decimal.Zero
    Private tegatagokei1512 As Decimal = Decimal.Zero
    Private tegatagokei1612 As Decimal = Decimal.Zero
    Private tegatagokei1712 As Decimal = Decimal.Zero
    Private tegatagokei1812 As Decimal = Decimal.Zero
    Private tegatagokei1912 As Decimal = Decimal.Zero
    Private tegatagokei2012 As Decimal = Decimal.Zero
    Private tegatagokei2112 As Decimal = Decimal.Zero
    Private tegatagokei2212 As Decimal = Decimal.Zero
    Private tegatagokei2312 As Decimal = Decimal.Zero
    Private tegatagokei2412 As Decimal = Decimal.Zero
    Private tegatagokei2512 As Decimal = Decimal.Zero
    Private tegatagokei2612 As Decimal = Decimal.Zero

    ''' <summary>
    ''' sankougokei has seven fields per suffix, 01 to 07, so by number it matches only the first
    ''' seven genkingokei fields, such as sankougokei0706 with genkingokei0706, and has no fields
    ''' for 08 onward.
    ''' </summary>
    Private sankougokei0106 As Decimal = Decimal.Zero
    Private sankougokei0206 As Decimal = Decimal.Zero
    Private sankougokei0306 As Decimal = Decimal.Zero
    Private sankougokei0406 As Decimal = Decimal.Zero
    Private sankougokei0506 As Decimal = Decimal.Zero
    Private sankougokei0606 As Decimal = Decimal.Zero
    Private sankougokei0706 As Decimal = Decimal.Zero
    ''' <summary>
    ''' Like every Decimal field here this starts at zero and keeps scale, so adding 1234.50 and
    ''' then -234.50 leaves 1000.00 with both decimal places.
    ''' </summary>
    Private sankougokei0112 As Decimal = Decimal.Zero
    Private sankougokei0212 As Decimal = Decimal.Zero
    Private sankougokei0312 As Decimal = Decimal.Zero
    Private sankougokei0412 As Decimal = Decimal.Zero
    Private sankougokei0512 As Decimal = Decimal.Zero
    Private sankougokei0612 As Decimal = Decimal.Zero
    Private sankougokei0712 As Decimal = Decimal.Zero
End Class
