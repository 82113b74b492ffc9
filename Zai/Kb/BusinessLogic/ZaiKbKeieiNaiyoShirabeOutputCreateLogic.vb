Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' ZaiKbKeieiNaiyoShirabeOutputCreateLogicクラス
''' </summary>
''' <remarks>
''' </remarks>
Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数"

    ''' <summary>
    ''' 可能です
    ''' </summary>
    Private Const Kanou As String = "可能です"

    ''' <summary>
    ''' 検討を要する
    ''' </summary>
    Private Const KentouYou As String = "検討を要する"

#End Region

#Region "メンバ変数"

    ''' <summary>
    ''' 当期残高(当期範囲の閉鎖残高)
    ''' </summary>
    Private tokiRangeTozashisan As New CZaiKamokuZandakaAndKoteihiData        '当期
    ''' <summary>
    ''' The summary block above documents only the declaration directly before this line. This
    ''' 前期 field has no doc comment of its own, so its meaning comes from its trailing comment
    ''' alone.
    ''' </summary>
    Private zenkiRangeTozashisan As New CZaiKamokuZandakaAndKoteihiData        '前期

    ''' <summary>
    ''' 当期残高(当期範囲の平均残高)
    ''' </summary>
    Private tokiRangeHeikinKyuyo As New CZaiKamokuZandakaAndKoteihiData        '当期
    ''' <summary>
    ''' As with the closing balances, the summary above attaches only to the 当期 field. This
    ''' field and the next one are described by their trailing comments alone.
    ''' </summary>
    Private zenkiRangeHeikinKyuyo As New CZaiKamokuZandakaAndKoteihiData        '前期
    ''' <summary>
    ''' Averaged balances are the only group in this section with a 前々期 field. The
    ''' closing-balance fields below go back no further than 前期.
    ''' </summary>
    Private zenzenkiRangeHeikinKyuyo As New CZaiKamokuZandakaAndKoteihiData        '前々期

    ''' <summary>
    ''' 当期範囲の閉鎖残高
    ''' </summary>
    Private tokiRangeEigyogaiShiharaiTegata As New CZaiKamokuZandakaAndKoteihiData        '営業外支払手形
    ''' <summary>
    ''' Every field in this class is created with New at construction. Each one therefore holds
    ''' its own instance and is never Nothing before it is first used.
    ''' </summary>
    Private tokiRangeChokikariirekin As New CZaiKamokuZandakaAndKoteihiData        '長期借入金
    ''' <summary>
    ''' From here the fields come in 当期/前期 pairs named toki and zenki. The fields 営業外支払手形 and
    ''' 長期借入金 above, and tokiRangeWaribikiTegata and tokiRangeSknGenkinAndRyudoseiYokin at the
    ''' end, have a 当期 field only.
    ''' </summary>
    Private tokiRangeUketoritegata As New CZaiKamokuZandakaAndKoteihiData        '当期
    Private zenkiRangeUketoritegata As New CZaiKamokuZandakaAndKoteihiData        '前期
    Private tokiRangeUrikakekin As New CZaiKamokuZandakaAndKoteihiData        '当期
    Private zenkiRangeUrikakekin As New CZaiKamokuZandakaAndKoteihiData        '前期
    Private tokiRangeShiharaitegata As New CZaiKamokuZandakaAndKoteihiData        '当期
    Private zenkiRangeShiharaitegata As New CZaiKamokuZandakaAndKoteihiData        '前期
    Private tokiRangeKaikakekin As New CZaiKamokuZandakaAndKoteihiData        '当期
    Private zenkiRangeKaikakekin As New CZaiKamokuZandakaAndKoteihiData        '前期
    Private tokiRangeKeieiNaiyoShiiredaka As New CZaiKamokuZandakaAndKoteihiData        '当期
    Private zenkiRangeKeieiNaiyoShiiredaka As New CZaiKamokuZandakaAndKoteihiData        '前期
    Private tokiRangeKimatsuSeihinShohin As New CZaiKamokuZandakaAndKoteihiData        '当期
    Private zenkiRangeKimatsuSeihinShohin As New CZaiKamokuZandakaAndKoteihiData        '前期
    Private tokiRangeWaribikiTegata As New CZaiKamokuZandakaAndKoteihiData        '当期
    Private tokiRangeSknGenkinAndRyudoseiYokin As New CZaiKamokuZandakaAndKoteihiData        '当期

    ''' <summary>
    ''' 集計項目
    ''' </summary>
    Private tokiJunUriage As New CZaiGokeiKamokuZandakaData        '純売上高：当期
    Private zenkiJunUriage As New CZaiGokeiKamokuZandakaData        '純売上高：前期
    ''' <summary>
    ''' The income-statement totals carry a 前々期 field: sales, gross profit, SG&amp;A, ordinary
    ''' profit, manufacturing cost and labor cost. The balance-sheet totals from 棚卸資産 onward
    ''' stop at 前期.
    ''' </summary>
    Private zenzenkiJunUriage As New CZaiGokeiKamokuZandakaData        '純売上高：前々期
    Private tokiUriageSoSoneki As New CZaiGokeiKamokuZandakaData        '売上総損益：当期
    Private zenkiUriageSoSoneki As New CZaiGokeiKamokuZandakaData        '売上総損益：前期
    Private zenzenkiUriageSoSoneki As New CZaiGokeiKamokuZandakaData        '売上総損益：前々期
    Private tokiHankanhi As New CZaiGokeiKamokuZandakaData        '販管費：当期
    Private zenkiHankanhi As New CZaiGokeiKamokuZandakaData        '販管費：前期
    Private zenzenkiHankanhi As New CZaiGokeiKamokuZandakaData        '販管費：前々期
    Private tokiKeijoSoneki As New CZaiGokeiKamokuZandakaData        '経常損益：当期
    Private zenkiKeijoSoneki As New CZaiGokeiKamokuZandakaData        '経常損益：前期
    Private zenzenkiKeijoSoneki As New CZaiGokeiKamokuZandakaData        '経常損益：前々期
    Private tokiTokiSeizoGenka As New CZaiGokeiKamokuZandakaData        '当期製造原価：当期
    Private zenkiTokiSeizoGenka As New CZaiGokeiKamokuZandakaData        '当期製造原価：前期
    Private zenzenkiTokiSeizoGenka As New CZaiGokeiKamokuZandakaData        '当期製造原価：前々期
    Private tokiTanaoroshiShisan As New CZaiGokeiKamokuZandakaData        '棚卸資産：当期
    Private zenkiTanaoroshiShisan As New CZaiGokeiKamokuZandakaData        '棚卸資産：前期
    Private tokiRyudoShisan As New CZaiGokeiKamokuZandakaData        '流動資産：当期
    Private zenkiRyudoShisan As New CZaiGokeiKamokuZandakaData        '流動資産：前期
    Private tokiKoteiShisan As New CZaiGokeiKamokuZandakaData        '固定資産：当期
    Private zenkiKoteiShisan As New CZaiGokeiKamokuZandakaData        '固定資産：前期
    Private tokiKurinobeShisan As New CZaiGokeiKamokuZandakaData        '繰延べ資産：当期
    Private zenkiKurinobeShisan As New CZaiGokeiKamokuZandakaData        '繰延べ資産：前期
    Private tokiShisan As New CZaiGokeiKamokuZandakaData        '資産：当期
    Private zenkiShisan As New CZaiGokeiKamokuZandakaData        '資産：前期
    Private tokiRyudoFusai As New CZaiGokeiKamokuZandakaData        '流動負債：当期
    Private zenkiRyudoFusai As New CZaiGokeiKamokuZandakaData        '流動負債：前期
    Private tokiKoteiFusai As New CZaiGokeiKamokuZandakaData        '固定負債：当期
    Private zenkiKoteiFusai As New CZaiGokeiKamokuZandakaData        '固定負債：前期
    Private tokiFusai As New CZaiGokeiKamokuZandakaData        '負債：当期
    Private zenkiFusai As New CZaiGokeiKamokuZandakaData        '負債：前期
    Private tokishihonkin As New CZaiGokeiKamokuZandakaData        '資本金：当期
    Private zenkishihonkin As New CZaiGokeiKamokuZandakaData        '資本金：前期
    Private tokiJunShisan As New CZaiGokeiKamokuZandakaData        '純資産：当期
    Private zenkiJunShisan As New CZaiGokeiKamokuZandakaData        '純資産：前期
    Private tokiFusaijunsisan As New CZaiGokeiKamokuZandakaData        '負債・純資産：当期
    Private zenkiFusaijunsisan As New CZaiGokeiKamokuZandakaData        '負債・純資産：前期
    Private tokiYukeiKoteiShisan As New CZaiGokeiKamokuZandakaData        '有形固定資産：当期
    Private zenkiYukeiKoteiShisan As New CZaiGokeiKamokuZandakaData        '有形固定資産：前期
    ''' <summary>
    ''' 営業外収益 and 営業外費用 are held for 当期 only, unlike the neighbouring totals, which also keep
    ''' 前期.
    ''' </summary>
    Private tokiEigyogaiShueki As New CZaiGokeiKamokuZandakaData        '営業外収益：当期
    Private tokiEigyogaiHiyo As New CZaiGokeiKamokuZandakaData        '営業外費用：当期
    Private tokiJinkenhiRomuhi As New CZaiGokeiKamokuZandakaData        '人件費・労務費：当期
    Private zenkiJinkenhiRomuhi As New CZaiGokeiKamokuZandakaData        '人件費・労務費：前期
    Private zenzenkiJinkenhiRomuhi As New CZaiGokeiKamokuZandakaData        '人件費・労務費：前々期
    Private tokiUriageGenka As New CZaiGokeiKamokuZandakaData        '売上原価：当期
    Private zenkiUriageGenka As New CZaiGokeiKamokuZandakaData        '売上原価：前期
    Private tokiSonotaJunShisan As New CZaiGokeiKamokuZandakaData        'その他純資産：当期
    Private zenkiSonotaJunShisan As New CZaiGokeiKamokuZandakaData        'その他純資産：前期
    Private tokiKanseiUriage As New CZaiGokeiKamokuZandakaData        '完成品売上：当期
    Private zenkiKanseiUriage As New CZaiGokeiKamokuZandakaData        '完成品売上：前期
    Private tokiKanseiUriageGenka As New CZaiGokeiKamokuZandakaData        '完成品売上原価：当期
    Private zenkiKanseiUriageGenka As New CZaiGokeiKamokuZandakaData        '完成品売上原価：前期

    ''' <summary>
    ''' 資金繰り表用当期範囲
    ''' </summary>
    Private shikinguri011 As Decimal        '01-1営業者利益
    ''' <summary>
    ''' Items 01 to 27 come in pairs suffixed 1 and 2, matching the "-1" and "-2" in the
    ''' trailing comments. All of them are Decimal, so an item that is never assigned reads as
    ''' zero rather than raising an error.
    ''' </summary>
    Private shikinguri012 As Decimal        '01-2営業者利益
    Private shikinguri021 As Decimal        '02-1減価償却費
    Private shikinguri022 As Decimal        '02-2減価償却費
    Private shikinguri031 As Decimal        '03-1売掛金の減少額(前々期 - 前期 + 当期)
    Private shikinguri032 As Decimal        '03-2売掛金の減少額(前々期 - 前期 + 当期)
    Private shikinguri041 As Decimal        '04-1支払手形の増加額(前々期 - 前期 + 当期)
    Private shikinguri042 As Decimal        '04-2支払手形の増加額(前々期 - 前期 + 当期)
    Private shikinguri051 As Decimal        '05-1買掛金の増加額(前々期 - 前期 + 当期)
    Private shikinguri052 As Decimal        '05-2買掛金の増加額(前々期 - 前期 + 当期)
    Private shikinguri061 As Decimal        '06-1棚卸資産の減少額(前々期 - 前期 + 当期)
    Private shikinguri062 As Decimal        '06-2棚卸資産の減少額(前々期 - 前期 + 当期)
    Private shikinguri071 As Decimal        '07-1支払利息
    Private shikinguri072 As Decimal        '07-2支払利息
    Private shikinguri081 As Decimal        '08-1投資有価証券の減少額(前々期 - 前期 + 当期)
    Private shikinguri082 As Decimal        '08-2投資有価証券の減少額(前々期 - 前期 + 当期)
    Private shikinguri091 As Decimal        '09-1長期定期預金の減少額(前々期 - 前期 + 当期)
    Private shikinguri092 As Decimal        '09-2長期定期預金の減少額(前々期 - 前期 + 当期)
    Private shikinguri101 As Decimal        '10-1有形固定資産の減少額(前々期 - 前期 + 当期)
    Private shikinguri102 As Decimal        '10-2有形固定資産の減少額(前々期 - 前期 + 当期)
    Private shikinguri111 As Decimal        '11-1短期借入金の増加額(前々期 - 前期 + 当期)
    Private shikinguri112 As Decimal        '11-2短期借入金の増加額(前々期 - 前期 + 当期)
    Private shikinguri121 As Decimal        '12-1手形借入金の増加額(前々期 - 前期 + 当期)
    Private shikinguri122 As Decimal        '12-2手形借入金の増加額(前々期 - 前期 + 当期)
    Private shikinguri131 As Decimal        '13-1長期借入金の増加額(前々期 - 前期 + 当期)
    Private shikinguri132 As Decimal        '13-2長期借入金の増加額(前々期 - 前期 + 当期)
    Private shikinguri141 As Decimal        '14-1純資産の増加額(前々期 - 前期 + 当期)
    Private shikinguri142 As Decimal        '14-2純資産の増加額(前々期 - 前期 + 当期)
    ''' <summary>
    ''' Items 16 and 17 carry the same trailing label, 資金増減額, but they are separate fields.
    ''' Assigning one never updates the other.
    ''' </summary>
    Private shikinguri161 As Decimal        '16-1資金増減額
    Private shikinguri162 As Decimal        '16-2資金増減額
    Private shikinguri171 As Decimal        '17-1資金増減額
    Private shikinguri172 As Decimal        '17-2資金増減額
    Private shikinguri181 As Decimal        '18-1現金及び現金同等物の増減額(現金及び現金同等物の期末残高 - 期首残高)
    Private shikinguri182 As Decimal        '18-2現金及び現金同等物の増減額(現金及び現金同等物の期末残高 - 期首残高)
    Private shikinguri191 As Decimal        '19-1人件費・労務費
    Private shikinguri192 As Decimal        '19-2人件費・労務費
    Private shikinguri201 As Decimal        '20-1受取手形の減少額
    Private shikinguri202 As Decimal        '20-2受取手形の減少額
    Private shikinguri211 As Decimal        '21-1その他の現金支出項目
    Private shikinguri212 As Decimal        '21-2その他の現金支出項目
    ''' <summary>
    ''' Items 22 to 26 all carry the label その他の増減額. Only 24 and 25 note the 前々期 - 前期 + 当期 form,
    ''' so the item number is the only way to tell these fields apart.
    ''' </summary>
    Private shikinguri221 As Decimal        '22-1その他の増減額
    Private shikinguri222 As Decimal        '22-2その他の増減額
    Private shikinguri231 As Decimal        '23-1その他の増減額
    Private shikinguri232 As Decimal        '23-2その他の増減額
    Private shikinguri241 As Decimal        '24-1その他の増減額(前々期 - 前期 + 当期)
    Private shikinguri242 As Decimal        '24-2その他の増減額(前々期 - 前期 + 当期)
    Private shikinguri251 As Decimal        '25-1その他の増減額(前々期 - 前期 + 当期)
    Private shikinguri252 As Decimal        '25-2その他の増減額(前々期 - 前期 + 当期)
    Private shikinguri261 As Decimal        '26-1その他の増減額
    Private shikinguri262 As Decimal        '26-2その他の増減額
    Private shikinguri271 As Decimal        '27-1ネットキャッシュフロー
    Private shikinguri272 As Decimal        '27-2ネットキャッシュフロー
    ''' <summary>
    ''' From 28 onward the pairing ends. Items 28 and 29 have only a "-1" field, and items 30 to
    ''' 36 have only a "-2" field.
    ''' </summary>
    Private shikinguri281 As Decimal        '28-1資金収支差引尻
    Private shikinguri291 As Decimal        '29-1増減平均額
    Private shikinguri302 As Decimal        '30-2　　増減平均額
    Private shikinguri312 As Decimal        '31-2　　可則
    Private shikinguri322 As Decimal        '32-2可動期間 - 当期）
    Private shikinguri332 As Decimal        '33-2　　不足資金額
    Private shikinguri342 As Decimal        '34-2　　経常収支
    Private shikinguri362 As Decimal        '36-2収支

    ''' <summary>
    ''' 利益率
    ''' </summary>
    Private riekiRitsu As Decimal

    ''' <summary>
    ''' 決算月判定(期中決算対応)
    ''' </summary>
    Private kessanAriNashi As String = ""

#End Region

End Class
