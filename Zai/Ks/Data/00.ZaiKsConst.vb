' Gathers the shared codes, enums and fixed captions that the financial-statement output code
' uses: string and Boolean option codes, period and layout enums, and the item numbering for the
' profit appropriation statement. Nothing here runs and no state is held, because every member is
' a Const or an enum reached through the class name. Many option groups reuse the same short
' strings "0", "1" and "2", so a stored code only has meaning together with the group it came
' from. Several enums give one value more than one name, so turning a value back into a name does
' not reliably recover the name that was used.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data

Public Class ZaiKsConst
    ''' <summary>
    ''' Starts at 1 rather than 0, so an Integer left at its default of 0 matches no member.
    ''' </summary>
    Public Enum UchiwakeNumber
        TanaoroshiShisanUchiwake = 1
    End Enum
    ''' <summary>
    ''' 0:勘定式
    ''' </summary>
    ''' <remarks></remarks>
    Public Const KanjoShiki As String = "0"
    ''' <summary>
    ''' 1:勘定式(全科目)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const KanjoShikiZenkamoku As String = "1"
    ''' <summary>
    ''' 2:報告式
    ''' </summary>
    ''' <remarks></remarks>
    Public Const HoukokuShiki As String = "2"
    ''' <summary>
    ''' 3:報告式(全科目)
    ''' </summary>
    ''' <remarks></remarks>
    Public Const HoukokuShikiZenkamoku As String = "3"
    ''' <summary>
    ''' 0:当期と前期
    ''' </summary>
    ''' <remarks></remarks>
    Public Const TounenToZennen As String = "0"
    ''' <summary>
    ''' 1:前期と前々期
    ''' </summary>
    ''' <remarks></remarks>
    Public Const ZennenToZenzennen As String = "1"
    ''' <summary>
    ''' False:作成しない
    ''' </summary>
    ''' <remarks></remarks>
    Public Const ChukiBesshiKbnSakuseiShinai As Boolean = False
    ''' <summary>
    ''' True:作成する
    ''' </summary>
    ''' <remarks></remarks>
    Public Const ChukiBesshiKbnSakusei As Boolean = True
    ''' <summary>
    ''' 0:合算する
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GassanSuru As String = "0"
    ''' <summary>
    ''' 1:合算しない
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GassanShinai As String = "1"
    ''' <summary>
    ''' 2:科目別
    ''' </summary>
    ''' <remarks></remarks>
    Public Const KamokuBetsu As String = "2"
    ''' <summary>
    ''' 0:左詰め
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Hidari As String = "0"
    ''' <summary>
    ''' 1:右詰め
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Migi As String = "1"
    ''' <summary>
    ''' 0:横型
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Yokogata As String = "0"
    ''' <summary>
    ''' 1:縦型の表
    ''' </summary>
    ''' <remarks></remarks>
    Public Const TateOriginalHyo As String = "1"
    ''' <summary>
    ''' 2:縦型の報告書
    ''' </summary>
    ''' <remarks></remarks>
    Public Const TateOriginalHoukoku As String = "2"
    ''' <summary>
    ''' 0:細線・科目間線無し
    ''' </summary>
    ''' <remarks></remarks>
    Public Const HosoSenKasenNashi As String = "0"
    ''' <summary>
    ''' 1:実線
    ''' </summary>
    ''' <remarks></remarks>
    Public Const JitsuSen As String = "1"
    ''' <summary>
    ''' 2:太線
    ''' </summary>
    ''' <remarks></remarks>
    Public Const FutoSen As String = "2"

    ''' <summary>
    ''' This code is a single letter rather than a digit, so it cannot collide with the "0" to "2"
    ''' codes of the surrounding groups.
    ''' </summary>
    Public Const SonekiKeisanShoKamoku As String = "P"
    ''' <summary>
    ''' 科目行
    ''' </summary>
    ''' <remarks></remarks>
    Public Const KamokuGyo As String = "0"
    ''' <summary>
    ''' 合計行
    ''' </summary>
    ''' <remarks></remarks>
    Public Const GokeiGyo As String = "2"
    ''' <summary>
    ''' 0:科目別
    ''' </summary>
    ''' <remarks></remarks>
    Public Const KamokuBetsuKansetsuKoujo As String = "0"
    ''' <summary>
    ''' 1:一括
    ''' </summary>
    ''' <remarks></remarks>
    Public Const IkkatsuKansetsuKoujo As String = "1"
    ''' <summary>
    ''' 2:直接控除
    ''' </summary>
    ''' <remarks></remarks>
    Public Const ChokusetsuKoujoChuki As String = "2"

    ''' <summary>
    ''' Members without an explicit value count up from toki, so zenki is 2, zenzenki 3, sankimae 4
    ''' and yonkimae 5. honki shares the value 1 with toki, so Enum.ToString on 1 may return either
    ''' name. Sanninme is set to 6 so that it clashes with none of them.
    ''' </summary>
    Public Enum kikbn
        toki = 1     '当期
        zenki        '前期
        zenzenki     '前々期
        sankimae     '三期前
        yonkimae     '四期前
        honki = toki '本期（当期の別名）
        Sanninme = 6 '決算年（３年目）：呼び出し側から値が決まらないため次の空き番号
    End Enum

    ''' <summary>
    ''' These typed constants let callers use kikbn values as Const without naming the enum; they
    ''' hold 1, 2 and 3.
    ''' </summary>
    Public Const KIKBN_TOKI As kikbn = kikbn.toki
    Public Const KIKBN_ZENKI As kikbn = kikbn.zenki
    Public Const KIKBN_ZENZENKI As kikbn = kikbn.zenzenki

    ''' <summary>
    ''' 0:自動
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Jidou As String = "0"
    ''' <summary>
    ''' 1:指定
    ''' </summary>
    ''' <remarks></remarks>
    Public Const Shitei As String = "1"
    ''' <summary>
    ''' 2_1:取立不能見込額
    ''' </summary>
    ''' <remarks></remarks>
    Public Const ToritateHunoMikomiGaku As String = "2_1"

    ''' <summary>
    ''' 2_3:有形固定資産の減価償却累計額
    ''' </summary>
    ''' <remarks></remarks>
    Public Const YukeiKoteiShisanGenkaShokyakuRuikeigaku As String = "2_3"

    ''' <summary>
    ''' Window captions. The comparison caption differs from the single-period one only by its
    ''' leading 比較.
    ''' </summary>
    Public Const FormTextNameHikaku As String = "比較決算書作成・出力"
    Public Const FormTextNameKessan As String = "決算書作成・出力"

    ''' <summary>
    ''' Titles and row captions come in pairs: each Plus constant has a Minus counterpart that fills
    ''' the same position in the statement, one for profit and one for loss.
    ''' </summary>
    Public Const RiekiPlusTitle As String = "利益金処分計算書"
    Public Const RiekiMinusTitle As String = "損失金処理計算書"
    Public Const RiekiPlusMishobunRieki As String = "当期未処分利益"
    Public Const RiekiMinusMishobunRieki As String = "当期未処理損失"
    Public Const RiekiPlusJikiKurikoshi As String = "次期繰越利益"
    Public Const RiekiMinusJikiKurikoshi As String = "次期繰越損失"

    ''' <summary>
    ''' The comparison captions add the 比較 prefix to the titles and drop the 当期 and 次期 prefixes from
    ''' the row captions, so one label fits every period column.
    ''' </summary>
    Public Const RiekiHikakuPlusTitle As String = "比較利益金処分計算書"
    Public Const RiekiHikakuMinusTitle As String = "比較損失金処理計算書"
    Public Const RiekiHikakuPlusMishobunRieki As String = "未処分利益"
    Public Const RiekiHikakuMinusMishobunRieki As String = "未処理損失"
    Public Const RiekiHikakuPlusJikiKurikoshi As String = "繰越利益"
    Public Const RiekiHikakuMinusJikiKurikoshi As String = "繰越損失"

    ''' <summary>
    ''' Comparison scope codes, "0" and "1".
    ''' </summary>
    Public Const HikakuKessan As String = "0"
    Public Const HikakuKessanAll As String = "1"

    ''' <summary>
    ''' 決算書の表、行はCSVファイルからデータを取得する
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum CSVKessanshoDataType
        ''' <summary>
        ''' None is -1, which lies outside the 0 to 2 range of the real row kinds. The three alias
        ''' names below share values with Title, Detail and Total, so for example TitleIndent and
        ''' Detail both equal 1 and cannot be told apart once stored.
        ''' </summary>
        None = -1
        Title = 0
        Detail = 1
        Total = 2
        TitleCategory = Title
        TitleIndent = Detail
        TotalIndent = Total
    End Enum
    ''' <summary>
    ''' L, C and R take 0 to 2, and All is 3, one past the single alignments.
    ''' </summary>
    Public Enum HaichiKbn
        L = 0
        C = 1
        R = 2
        All = 3
    End Enum
    Public Enum OutputShurui
        A4 = 0
        A3 = 1
    End Enum
    Public Enum KingakuTanni
        Yen = 0
        SenYen = 1
    End Enum
    ''' <summary>
    ''' ZennenDougetsu gets the value 1 by counting on from Zenkimatsu.
    ''' </summary>
    Public Enum ZenkioutputKbn
        ''' <summary>
        ''' 前期末
        ''' </summary>
        ''' <remarks></remarks>
        Zenkimatsu = 0
        ''' <summary>
        ''' 前年同月
        ''' </summary>
        ''' <remarks></remarks>
        ZennenDougetsu
    End Enum
    ''' <summary>
    ''' 項目の序号の数字の出し方
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum NumberringKbn
        ''' <summary>
        ''' 漢数字 [一、二、三、四]
        ''' </summary>
        ''' <remarks></remarks>
        Tsujo
        ''' <summary>
        ''' ロマ数字 [Ⅰ、Ⅱ、Ⅲ、Ⅳ]
        ''' </summary>
        ''' <remarks></remarks>
        Roma
        ''' <summary>
        ''' 数字 [1、2、3、4]
        ''' </summary>
        ''' <remarks></remarks>
        Suji
    End Enum

    ''' <summary>
    ''' 帳票番号
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum ChohyouNo
        ''' <summary>
        ''' Numbering starts at 7 rather than 0 or 1, so these values are fixed report numbers, not
        ''' positions in a list.
        ''' </summary>
        KanjoushikiKessansho = 7
        HoukokushikiKessansho = 8
        HikakuKessansho = 9
    End Enum

    ''' <summary>
    ''' 特殊行区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum TokushuLineKbn
        ''' <summary>
        ''' The values jump from 3 to 9, leaving 4 to 8 unused; UserMaintenanceFuka stands apart at
        ''' 9.
        ''' </summary>
        TsujoGyo = 0
        ''' <summary>
        ''' 直前行
        ''' </summary>
        ChokuzenGyo = 1
        ''' <summary>
        ''' タイトル行
        ''' </summary>
        TitleGyo = 2
        KuhakuGyo = 3
        UserMaintenanceFuka = 9
    End Enum
    ''' <summary>
    ''' 正負区分
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum SeiFuKbn
        ''' <summary>
        ''' With no explicit values, M is 0 and P is 1, so an Integer left at its default of 0 reads
        ''' as M.
        ''' </summary>
        M
        P
    End Enum
    ''' <summary>
    ''' Values 1 to 4 match HokokuShikiHyokbn, but they diverge after that. Here 5 is
    ''' HankanhiNoUchiwake, while in HokokuShikiHyokbn 5 is SeizouGenkaHoukokusho, which is 6 here.
    ''' A number taken from one of these enums must therefore not be cast to the other.
    ''' </summary>
    Public Enum KanjoOrHikakukuHyokbn
        ShisanNoBu = 1
        FusaiNoBu = 2
        JunShisanNoBu = 3
        SonekiKeisansho = 4
        HankanhiNoUchiwake = 5
        SeizouGenkaHoukokusho = 6
    End Enum
    ''' <summary>
    ''' This enum has no HankanhiNoUchiwake entry, so SeizouGenkaHoukokusho moves up to 5.
    ''' </summary>
    Public Enum HokokuShikiHyokbn
        ShisanNoBu = 1
        FusaiNoBu = 2
        JunShisanNoBu = 3
        SonekiKeisansho = 4
        SeizouGenkaHoukokusho = 5
    End Enum
    Public Enum RiekiKomokuName
        ''' <summary>
        ''' Base values are grouped by thousands: 1000s for the current unappropriated profit, 2000s
        ''' for reversals, 3000 for the total, 4000s for the appropriation content and 5000 for the
        ''' carry-forward. 6000 to 8000 repeat this pattern for the other capital surplus section.
        ''' Within a group the last digits count up by one, so RiekiHaitoJunbi 4009 and
        ''' SonotaHaitoJunbi 7009 hold the same slot in their two sections.
        ''' </summary>
        RiekiTokiMishobunRiekiShobun = 1000
        RiekiTokiMishobunRieki = 1001
        RiekiNiniTsumitateTorikuzushi = 2000
        RiekiKaigaiToshiTorikuzushi = 2001
        RiekiTokuShokyakuTorikuzushi = 2002
        RiekiKoteiShisanTorikuzushi = 2003
        RiekiKaikaeShisanTorikuzushi = 2004
        RiekiAsshukuKanjoTorikuzushi = 2005
        RiekiHaitoJunbiTorikuzushi = 2006
        RiekiTaishokuKyufuTorikuzushi = 2007
        RiekiBettoTsumitateTorikuzushi = 2008
        RiekiTotal = 3000
        RiekiBunshoNaiyo = 4000
        RiekiRiekiJunbi = 4001
        RiekiYakuinShoyo = 4002
        RiekiNiniTsumitate = 4003
        RiekiKaigaiToshi = 4004
        RiekiTokuShokyaku = 4005
        RiekiKoteiShisan = 4006
        RiekiKaikaeShisan = 4007
        RiekiAsshukuKanjo = 4008
        RiekiHaitoJunbi = 4009
        RiekiTaishokuKyufu = 4010
        RiekiBettoTsumitate = 4011
        RiekiSonotaNiniTsumitate = 4012
        RiekiJikiKurikoshi = 5000
        SonotaShihonJoyokinShobun = 6000
        SonotaShihonJoyokin = 6001
        SonotaBunshoNaiyo = 7000
        SonotaRiekiJunbi = 7001
        SonotaYakuinShoyo = 7002
        SonotaNiniTsumitate = 7003
        SonotaKaigaiToshi = 7004
        SonotaTokuShokyaku = 7005
        SonotaKoteiShisan = 7006
        SonotaKaikaeShisan = 7007
        SonotaAsshukuKanjo = 7008
        SonotaHaitoJunbi = 7009
        SonotaTaishokuKyufu = 7010
        SonotaBettoTsumitate = 7011
        SonotaSonotaNiniTsumitate = 7012
        SonotaJikiKurikoshi = 8000
        ' Names the 006 pages use for the same items (each names the text box its line fills).
        一_零 = RiekiTokiMishobunRieki
        当期未処分利益の区分名 = RiekiTokiMishobunRieki
        ''' <summary>
        ''' The alias names add no new values, since each one equals a base member. Enum.Parse on
        ''' any alias returns the base value, while Enum.ToString on a value may return any of its
        ''' names.
        ''' </summary>
        RiekiKomoku_TokiMishobunRieki = RiekiTokiMishobunRieki
        六_三 = RiekiNiniTsumitateTorikuzushi
        若里の前期繰越利益金 = RiekiNiniTsumitateTorikuzushi
        riekiNiniTsumitateTorikuzushiName = RiekiNiniTsumitateTorikuzushi
        RiekiKomoku_NiniTsumitateTorikuzushi = RiekiNiniTsumitateTorikuzushi
        六_四 = RiekiKaigaiToshiTorikuzushi
        若里の海外投資等取崩額 = RiekiKaigaiToshiTorikuzushi
        riekiKaigaiToshiTorikuzushiName = RiekiKaigaiToshiTorikuzushi
        RiekiKomoku_KaigaiToshiTorikuzushi = RiekiKaigaiToshiTorikuzushi
        六_五 = RiekiTokuShokyakuTorikuzushi
        若里の特別償却準備金取崩額 = RiekiTokuShokyakuTorikuzushi
        riekiTokuShokyakuTorikuzushiName = RiekiTokuShokyakuTorikuzushi
        RiekiKomoku_TokuShokyakuTorikuzushi = RiekiTokuShokyakuTorikuzushi
        六_六 = RiekiKoteiShisanTorikuzushi
        若里の固定資産圧縮積立金取崩額 = RiekiKoteiShisanTorikuzushi
        riekiKoteiShisanTorikuzushiName = RiekiKoteiShisanTorikuzushi
        RiekiKomoku_KoteiShisanTorikuzushi = RiekiKoteiShisanTorikuzushi
        六_七 = RiekiKaikaeShisanTorikuzushi
        若里の国庫補助金等特別積立金取崩額 = RiekiKaikaeShisanTorikuzushi
        riekiKaikaeShisanTorikuzushiName = RiekiKaikaeShisanTorikuzushi
        RiekiKomoku_KaikaeShisanTorikuzushi = RiekiKaikaeShisanTorikuzushi
        六_八 = RiekiAsshukuKanjoTorikuzushi
        若里の圧縮特別勘定取崩額 = RiekiAsshukuKanjoTorikuzushi
        riekiAsshukuKanjoTorikuzushiName = RiekiAsshukuKanjoTorikuzushi
        RiekiKomoku_AsshukuKanjoTorikuzushi = RiekiAsshukuKanjoTorikuzushi
        六_九 = RiekiHaitoJunbiTorikuzushi
        若里の配当準備積立金取崩額 = RiekiHaitoJunbiTorikuzushi
        riekiHaitoJunbiTorikuzushiName = RiekiHaitoJunbiTorikuzushi
        RiekiKomoku_HaitoJunbiTorikuzushi = RiekiHaitoJunbiTorikuzushi
        六_十 = RiekiTaishokuKyufuTorikuzushi
        若里の退職給与積立金取崩額 = RiekiTaishokuKyufuTorikuzushi
        riekiTaishokuKyufuTorikuzushiName = RiekiTaishokuKyufuTorikuzushi
        RiekiKomoku_TaishokuKyufuTorikuzushi = RiekiTaishokuKyufuTorikuzushi
        六_十一 = RiekiBettoTsumitateTorikuzushi
        若里の別途積立金取崩額 = RiekiBettoTsumitateTorikuzushi
        riekiBettoTsumitateTorikuzushiName = RiekiBettoTsumitateTorikuzushi
        RiekiKomoku_BettoTsumitateTorikuzushi = RiekiBettoTsumitateTorikuzushi
        七 = RiekiTotal
        若里用合計 = RiekiTotal
        riekiTotalName = RiekiTotal
        RiekiKomoku_TotalName = RiekiTotal
        備考 = RiekiBunshoNaiyo
        文章の内容 = RiekiBunshoNaiyo
        RiekiKomoku_RiekikinShobunNaiyo = RiekiBunshoNaiyo
        一_一 = RiekiRiekiJunbi
        利益準備金の積立額 = RiekiRiekiJunbi
        riekiRiekiJunbiName = RiekiRiekiJunbi
        RiekiKomoku_RiekiJunbi = RiekiRiekiJunbi
        一_二 = RiekiYakuinShoyo
        役員賞与の額 = RiekiYakuinShoyo
        riekiYakuinShoyoName = RiekiYakuinShoyo
        RiekiKomoku_YakuinSyoyo = RiekiYakuinShoyo
        二_一 = RiekiNiniTsumitate
        前期繰越利益金 = RiekiNiniTsumitate
        riekiNiniTsumitateName = RiekiNiniTsumitate
        RiekiKomoku_NiniTsumitate = RiekiNiniTsumitate
        二_二 = RiekiKaigaiToshi
        海外投資等積立額 = RiekiKaigaiToshi
        riekiKaigaiToshiName = RiekiKaigaiToshi
        RiekiKomoku_KaigaiToshi = RiekiKaigaiToshi
        二_三 = RiekiTokuShokyaku
        特別償却準備金の積立額 = RiekiTokuShokyaku
        riekiTokuShokyakuName = RiekiTokuShokyaku
        RiekiKomoku_TokuShokyaku = RiekiTokuShokyaku
        二_四 = RiekiKoteiShisan
        固定資産圧縮積立金の積立額 = RiekiKoteiShisan
        riekiKoteiShisanName = RiekiKoteiShisan
        RiekiKomoku_KoteiShisan = RiekiKoteiShisan
        二_五 = RiekiKaikaeShisan
        国庫補助金等特別積立金の積立額 = RiekiKaikaeShisan
        riekiKaikaeShisanName = RiekiKaikaeShisan
        RiekiKomoku_KaikaeShisan = RiekiKaikaeShisan
        二_六 = RiekiAsshukuKanjo
        圧縮特別勘定積立額 = RiekiAsshukuKanjo
        riekiAsshukuKanjoName = RiekiAsshukuKanjo
        RiekiKomoku_AsshukuKanjo = RiekiAsshukuKanjo
        二_七 = RiekiHaitoJunbi
        配当準備積立金の積立額 = RiekiHaitoJunbi
        riekiHaitoJunbiName = RiekiHaitoJunbi
        RiekiKomoku_HaitoJunbi = RiekiHaitoJunbi
        二_八 = RiekiTaishokuKyufu
        退職給与積立金の積立額 = RiekiTaishokuKyufu
        riekiTaishokuKyufuName = RiekiTaishokuKyufu
        RiekiKomoku_TaishokuKyufu = RiekiTaishokuKyufu
        二_九 = RiekiBettoTsumitate
        別途積立金の積立額 = RiekiBettoTsumitate
        riekiBettoTsumitateName = RiekiBettoTsumitate
        RiekiKomoku_BettoTsumitate = RiekiBettoTsumitate
        二_零 = RiekiSonotaNiniTsumitate
        その他二ニ積立金額 = RiekiSonotaNiniTsumitate
        riekiSonotaNiniTsumitateName = RiekiSonotaNiniTsumitate
        RiekiKomoku_SonotaNiniTsumitate = RiekiSonotaNiniTsumitate
        四_零 = RiekiJikiKurikoshi
        次期繰越利益金 = RiekiJikiKurikoshi
        RiekiKomoku_JikiKurikoshi = RiekiJikiKurikoshi
        ''' <summary>
        ''' SihonJoyokinName, SonotaShihonJoyokinName and the Japanese name between them all resolve
        ''' to 6001.
        ''' </summary>
        SihonJoyokinName = SonotaShihonJoyokin
        其他資本剰余金_名称_第6欄の名称_ = SonotaShihonJoyokin
        SonotaShihonJoyokinName = SonotaShihonJoyokin
        其他_文書内容_その他_ = SonotaBunshoNaiyo
        其他剰余金_名称_第7欄の名称_ = SonotaRiekiJunbi
        SonotaRiekiJunbiName = SonotaRiekiJunbi
        役員賞与金_名称_第7欄の名称_ = SonotaYakuinShoyo
        SonotaYakuinShoyoName = SonotaYakuinShoyo
        積立金_二_名称_第7欄の名称_ = SonotaNiniTsumitate
        SonotaNiniTsumitateName = SonotaNiniTsumitate
        海外投資等損失準備金_名称_第7欄の名称_ = SonotaKaigaiToshi
        SonotaKaigaiToshiName = SonotaKaigaiToshi
        特定災害防止準備金_名称_第7欄の名称_ = SonotaTokuShokyaku
        SonotaTokuShokyakuName = SonotaTokuShokyaku
        減価償却資産の取得価額に充てた圧縮額_名称_第7欄の名称_ = SonotaKoteiShisan
        SonotaKoteiShisanName = SonotaKoteiShisan
        改正税法による特別償却準備金_名称_第7欄の名称_ = SonotaKaikaeShisan
        SonotaKaikaeShisanName = SonotaKaikaeShisan
        圧縮記帳積立金_名称_第7欄の名称_ = SonotaAsshukuKanjo
        SonotaAsshukuKanjoName = SonotaAsshukuKanjo
        配当準備金_名称_第7欄の名称_ = SonotaHaitoJunbi
        SonotaHaitoJunbiName = SonotaHaitoJunbi
        退職給付信託設定に伴う税額_名称_第7欄の名称_ = SonotaTaishokuKyufu
        SonotaTaishokuKyufuName = SonotaTaishokuKyufu
        別途積立金_名称_第7欄の名称_ = SonotaBettoTsumitate
        SonotaBettoTsumitateName = SonotaBettoTsumitate
        その他の積立金_名称_第7欄の名称_ = SonotaSonotaNiniTsumitate
        SonotaSonotaNiniTsumitateName = SonotaSonotaNiniTsumitate
        翌期繰越_積立金_名称_第8欄の名称_ = SonotaJikiKurikoshi
        ''' <summary>
        ''' 8000 is the largest value in this enum, and every name in it resolves to one of the base
        ''' values declared above.
        ''' </summary>
        SonotaJikiKurikoshiName = SonotaJikiKurikoshi
    End Enum
End Class
