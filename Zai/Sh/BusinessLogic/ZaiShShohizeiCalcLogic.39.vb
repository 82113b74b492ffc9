' Builds the consumption-tax breakdown for one judgement row. SetShohizeiUchiwake sorts the
' summary rows into numbered breakdown lines by KazeiKbn, and a separate year-lump dataset is
' built the same way from nenIkkatsuDs. The catch-all ID 999 rows are then spread onto other lines
' and removed, row totals and household-use tax are computed, and per-rate subtotal rows with
' GyoKbn 1 are added. Base and tax per line follow ShohizeiShoriHoho, DirectDebitKbn and DateTo,
' then per-rate purchase rows are written into outputData and SetFooter appends footers from the
' subtotals. Every step works on the one dataset ShohizeiUchiwakeInfoDs, so the rate list must
' exist before the subtotals, and the subtotals before the footers.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "消費税振分計算 - 消費税内訳データ振分処理"

    ''' <summary>消費税内訳データの振分計算を行う</summary>
    Public Function CreateShohizeiUchiwakeDivide(ByVal userContext As UserContextData, _
                                                 ByVal cmmKomonsakiInfoData As CmmKomonsakiInfoData, _
                                                 ByVal zaiBasicInfoData As ZaiBasicInfoData, _
                                                 ByVal shohizeiUchiwakeShukeiInfoDs As CZaiShohizeiUchiwakeShukeiInfoData, _
                                                 ByVal zaiDivideJudgementDataRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow, _
                                                 ByVal DivideKbn As Boolean, _
                                                 ByVal zeigaiPLKamokuOutputKbn As Boolean, _
                                                 ByVal kazeiWariai As Decimal, _
                                                 ByVal nenIkkatsuDs As CZaiShohizeiUchiwakeShukeiInfoData) As ZaiShShohizeiUchiwakeShukeiData

        ' Two parts of this result are filled here: its kamotsu dataset, which the purchase
        ' section writes into row by row, and its breakdown dataset, which receives the finished
        ' working dataset just before the return.
        Dim outputData As New ZaiShShohizeiUchiwakeShukeiData
        ' Added to the household-use IDs so they sit 1000 above the matching ordinary lines in the
        ' year-lump dataset: 8 + Offset = 1008 and 109 + Offset = 1109. Ordinary IDs in that
        ' dataset must stay below Offset or the two ranges overlap.
        Dim Offset As Integer = 1000

        ' Every SetShohizeiUchiwake call below appends into this one dataset, and later code finds
        ' the rows by a ShohizeiUchiwakeID equal to the call's first argument. Filters are
        ' DataColumn expressions, where AND binds tighter than OR, so the 999 filter reads as the
        ' ranges 30 to 36 and 80 to 82 plus the single codes 0, 72 and 99. One KazeiKbn can match
        ' several filters: 40 matches IDs 2 and 50, and 140 matches IDs 8 and 86. So one detail
        ' row can feed several lines, and adding lines together counts it more than once.
        Dim ShohizeiUchiwakeInfoDs As New CZaiShohizeiUchiwakeInfoData

        '1行目(消費税)  課税売上
        SetShohizeiUchiwake(0, "10 <= KazeiKbn AND KazeiKbn <= 16", "1", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '2行目(消費税)  課税売上-家事消費
        SetShohizeiUchiwake(1, "KazeiKbn = 37", "1", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '3行目(消費税)  非課税売上-店頭販売
        SetShohizeiUchiwake(2, "KazeiKbn in(40, 42, 44, 50, 52, 54, 60, 62, 64)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '4行目(消費税)  非課税売上-仲介その他
        SetShohizeiUchiwake(3, "KazeiKbn = 45 OR KazeiKbn = 55 OR KazeiKbn =  65", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '5行目(消費税)  課税仕入
        SetShohizeiUchiwake(4, "20 <= KazeiKbn AND KazeiKbn <= 26", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '6行目(消費税)  課税仕入-事業の用途区分無
        SetShohizeiUchiwake(5, "KazeiKbn = 70", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '7行目(消費税)  課税売上-仲介
        SetShohizeiUchiwake(6, "KazeiKbn in(41, 43, 51, 53, 61, 63)", "1", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '8行目(消費税)  仮受消費税等(百分比)
        SetShohizeiUchiwake(7, "KazeiKbn in(74 , 75 , 76)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '9行目(消費税)  控除過大調整税額-課税売上
        SetShohizeiUchiwake(8, "KazeiKbn in(140, 144, 150, 154, 160, 164)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '10行目(消費税) 控除過大調整税額-課税売上仲介
        SetShohizeiUchiwake(9, "KazeiKbn in(141, 151, 161)", "1", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '11行目(消費税) 控除過小調整税額-課税売上
        SetShohizeiUchiwake(10, "KazeiKbn in(240, 244, 250, 254, 260, 264)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '12行目(消費税) 控除過小調整税額-課税売上仲介
        SetShohizeiUchiwake(11, "KazeiKbn in(241, 251, 261)", "1", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '13行目(消費税) 仮払消費税等(百分比)-課税売上
        SetShohizeiUchiwake(12, "KazeiKbn in(540, 544, 550, 554, 560, 564)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '14行目(消費税) 仮払消費税等(百分比)-課税売上仲介
        SetShohizeiUchiwake(KessanTsuki, "KazeiKbn in(541, 551, 561)", "1", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '15行目(消費税) 仮払消費税等(特定税額計算)(百分比)-課税売上
        SetShohizeiUchiwake(14, "KazeiKbn in(640, 644, 650, 654, 660, 664)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '16行目(消費税) 仮払消費税等(特定税額計算)(百分比)-課税売上仲介
        SetShohizeiUchiwake(15, "KazeiKbn in(641, 651, 661)", "1", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)

        '51行目(消費税)  課税売上-店頭販売(百分比)
        SetShohizeiUchiwake(50, "KazeiKbn in(40, 44)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '52行目(消費税)  課税売上-店頭販売(百分比)
        SetShohizeiUchiwake(51, "KazeiKbn in(50, 54)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '53行目(消費税)  課税売上-店頭販売(百分比)
        SetShohizeiUchiwake(52, "KazeiKbn in(60, 64)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)

#Region "    給番資料一覧表表示版での項目追加"

        ' IDs 53 to 67 each take a single KazeiKbn. The same codes also sit inside the grouped
        ' filters of IDs 2, 3, 6 and 7, so their amounts appear in both places.
        SetShohizeiUchiwake(53, "KazeiKbn = 45", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 54 pairs with ID 81 later: the purchase section adds ID 81's recorded tax onto this
        ' line's result for the same rate. Its KazeiKbn 55 also sits in the ID 3 filter, under the
        ' same kariKashiKbn '0'.
        SetShohizeiUchiwake(54, "KazeiKbn = 55", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 55 pairs with ID 82 in the same way. Its KazeiKbn 65 is also part of the ID 3 filter.
        SetShohizeiUchiwake(55, "KazeiKbn = 65", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 56 takes KazeiKbn 41 with kariKashiKbn '0', while ID 6 takes the same code with '1',
        ' so one summary row of code 41 carries opposite signs on the two lines.
        SetShohizeiUchiwake(56, "KazeiKbn = 41", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 56, 57 and 58 feed ShiireKamotsuKbn 2 through ShohizeiUchiwakeID2Sanshutsu, in the
        ' Kazei, HiKazei and plain columns respectively.
        SetShohizeiUchiwake(57, "KazeiKbn = 51", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' KazeiKbn 61 is also in the ID 6 filter, where it is signed under kariKashiKbn '1'
        ' instead of '0'.
        SetShohizeiUchiwake(58, "KazeiKbn = 61", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 59, 60 and 61 split the three codes that ID 7 groups together, with the same
        ' kariKashiKbn '0', so their signs agree with ID 7. They feed ShiireKamotsuKbn 3.
        SetShohizeiUchiwake(59, "KazeiKbn = 74", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 60 is read for the HiKazei columns of ShiireKamotsuKbn 3.
        SetShohizeiUchiwake(60, "KazeiKbn = 75", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 61 is read for the plain ZeikomiTorihikiKingaku and Shohizeigakuto columns of
        ' ShiireKamotsuKbn 3.
        SetShohizeiUchiwake(61, "KazeiKbn = 76", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 62, 63 and 64 are read by SetShiharaitaikaAndShohizei for the ShiharaiTaikaTento
        ' kind, one ID per column pair. Their codes 42, 52 and 62 also sit in the ID 2 filter
        ' under the same kariKashiKbn.
        SetShohizeiUchiwake(62, "KazeiKbn = 42", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 63 fills the HiKazei column pair of the ShiharaiTaikaTento rows.
        SetShohizeiUchiwake(63, "KazeiKbn = 52", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 64 fills the plain ShiharaiTaikagaku and Shohizeigakuto pair of the
        ' ShiharaiTaikaTento rows.
        SetShohizeiUchiwake(64, "KazeiKbn = 62", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 65, 66 and 67 mirror 62 to 64 for ShiharaiTaikaChukai. Their codes 43, 53 and 63
        ' also sit in the ID 6 filter, which uses kariKashiKbn '1' where these calls use '0'.
        SetShohizeiUchiwake(65, "KazeiKbn = 43", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 66 fills the HiKazei pair of the ShiharaiTaikaChukai rows.
        SetShohizeiUchiwake(66, "KazeiKbn = 53", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 67 fills the plain pair of the ShiharaiTaikaChukai rows.
        SetShohizeiUchiwake(67, "KazeiKbn = 63", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)

        ' IDs 80 to 85 take KazeiKbn 46, 56, 66, 47, 57 and 67, codes that no other filter here
        ' matches. The tax of IDs 80, 81 and 82 is later added to the ID 53, 54 and 55 purchase
        ' results.
        SetShohizeiUchiwake(80, "KazeiKbn = 46", "0", shohizeiUchiwakeShukeiInfoDs,
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 81's ZeinukiTorihikiShohizei is added to the ID 54 result for each rate in the
        ' purchase section. Its other amounts stay on this line only.
        SetShohizeiUchiwake(81, "KazeiKbn = 56", "0", shohizeiUchiwakeShukeiInfoDs,
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 82's ZeinukiTorihikiShohizei is added to the ID 55 result in the same way.
        SetShohizeiUchiwake(82, "KazeiKbn = 66", "0", shohizeiUchiwakeShukeiInfoDs,
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        SetShohizeiUchiwake(83, "KazeiKbn = 47", "0", shohizeiUchiwakeShukeiInfoDs,
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        SetShohizeiUchiwake(84, "KazeiKbn = 57", "0", shohizeiUchiwakeShukeiInfoDs,
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        SetShohizeiUchiwake(85, "KazeiKbn = 67", "0", shohizeiUchiwakeShukeiInfoDs,
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)

#End Region

        '控除過大調整税額-非課税売上
        SetShohizeiUchiwake(86, "KazeiKbn in(140, 144)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 87 takes the 150s pair. ShohizeiKeikasochiSanshutsu reads it later for the HiKazei
        ' columns of ShiireKamotsuKbn 11, while ID 86 fills the Kazei columns.
        SetShohizeiUchiwake(87, "KazeiKbn in(150, 154)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 88 takes the 160s pair and fills the plain columns of ShiireKamotsuKbn 11.
        SetShohizeiUchiwake(88, "KazeiKbn in(160, 164)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '控除過大調整税額-非課税売上仲介
        SetShohizeiUchiwake(89, "KazeiKbn = 141", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 89, 90 and 91 feed ShiireKamotsuKbn 12. They take the 141, 151 and 161 codes with
        ' kariKashiKbn '0', while ID 9 takes the same codes with '1', so those amounts carry
        ' opposite signs on the two lines.
        SetShohizeiUchiwake(90, "KazeiKbn = 151", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 91 supplies the plain columns of ShiireKamotsuKbn 12.
        SetShohizeiUchiwake(91, "KazeiKbn = 161", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '控除過小調整税額-非課税売上
        SetShohizeiUchiwake(92, "KazeiKbn in(240, 244)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 92, 93 and 94 feed the kamotsu rows whose ShiireKamotsuKbn is set from KessanTsuki
        ' in the purchase section.
        SetShohizeiUchiwake(93, "KazeiKbn in(250, 254)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 94 takes the 260s pair with kariKashiKbn '0', the same as ID 10, so signs agree
        ' between the grouped and split lines here.
        SetShohizeiUchiwake(94, "KazeiKbn in(260, 264)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '控除過小調整税額-非課税売上仲介
        SetShohizeiUchiwake(95, "KazeiKbn = 241", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 95, 96 and 97 feed ShiireKamotsuKbn 14. They take the 241, 251 and 261 codes with
        ' '0', where ID 11 uses '1' for the same codes.
        SetShohizeiUchiwake(96, "KazeiKbn = 251", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 97 supplies the plain columns of ShiireKamotsuKbn 14.
        SetShohizeiUchiwake(97, "KazeiKbn = 261", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '仮払消費税等(百分比)-非課税売上
        SetShohizeiUchiwake(98, "KazeiKbn in(540, 544)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 98, 99 and 100 feed ShiireKamotsuKbn 15 in the Kazei, HiKazei and plain columns.
        SetShohizeiUchiwake(99, "KazeiKbn in(550, 554)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 100 takes the 560s pair, matching part of ID 12's filter under the same sign.
        SetShohizeiUchiwake(100, "KazeiKbn in(560, 564)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '仮払消費税等(百分比)-非課税売上仲介
        SetShohizeiUchiwake(101, "KazeiKbn = 541", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 101 to 103 feed ShiireKamotsuKbn 16 and take the 541, 551 and 561 codes under '0'.
        ' The call that uses KessanTsuki as its ID takes the same codes under '1'.
        SetShohizeiUchiwake(102, "KazeiKbn = 551", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 103 supplies the plain columns of ShiireKamotsuKbn 16.
        SetShohizeiUchiwake(103, "KazeiKbn = 561", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '仮払消費税等(特定税額計算)(百分比)-非課税売上
        SetShohizeiUchiwake(104, "KazeiKbn in(640, 644)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 104, 105 and 106 feed ShiireKamotsuKbn 17, split from the 600-series codes that ID
        ' 14 groups.
        SetShohizeiUchiwake(105, "KazeiKbn in(650, 654)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 106 supplies the plain columns of ShiireKamotsuKbn 17.
        SetShohizeiUchiwake(106, "KazeiKbn in(660, 664)", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        '仮払消費税等(特定税額計算)(百分比)-非課税売上仲介
        SetShohizeiUchiwake(107, "KazeiKbn = 641", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' IDs 107 to 109 feed ShiireKamotsuKbn 18. They use '0' where ID 15 uses '1' for the same
        ' codes.
        SetShohizeiUchiwake(108, "KazeiKbn = 651", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)
        ' ID 109 is also the highest ordinary ID in the year-lump block below, well under Offset,
        ' so the shifted household IDs cannot collide with it.
        SetShohizeiUchiwake(109, "KazeiKbn = 661", "0", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)

        '非課税売上専用の行
        SetShohizeiUchiwake(999, "KazeiKbn = 0 OR 30 <= KazeiKbn AND KazeiKbn <= 36 OR KazeiKbn = 72 OR 80 <= KazeiKbn AND KazeiKbn <= 82 OR KazeiKbn = 99", "1", shohizeiUchiwakeShukeiInfoDs, _
                                   ShohizeiUchiwakeInfoDs, zaiDivideJudgementDataRow, zaiBasicInfoData)


        ' Year-lump rows go into their own dataset so they never mix with the main lines. The
        ' per-row loop reads them only through FirstOrDefault, so this dataset must be built
        ' before that loop.
        Dim nenIkkatsuShohizeiUchiwakeInfoDs As New CZaiShohizeiUchiwakeInfoData

        ' Skipped when nenIkkatsuDs is Nothing or has no rows. The dataset then stays empty, and
        ' the household-use tax taken from it is 0.
        If nenIkkatsuDs IsNot Nothing AndAlso 0 <> nenIkkatsuDs.C_ZaiShohizeiUchiwakeShukeiInfo.Rows.Count Then
            ' Same IDs and filters as the main calls for 8 to 15 and 86 to 109, run over
            ' nenIkkatsuDs.
            SetShohizeiUchiwake(8, "KazeiKbn in(140, 144, 150, 154, 160, 164)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' Each year-lump call uses the same kariKashiKbn as its twin in the main block, so a
            ' code is signed the same way in both datasets.
            SetShohizeiUchiwake(9, "KazeiKbn in(141, 151, 161)", "1", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' No subtotal, footer or tax step runs on nenIkkatsuShohizeiUchiwakeInfoDs. Its rows
            ' keep only the signed amounts that SetShohizeiUchiwake writes and serve as lookup
            ' rows for the household step.
            SetShohizeiUchiwake(10, "KazeiKbn in(240, 244, 250, 254, 260, 264)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' The household factor groups in the row-total loop are chosen by the main row's ID,
            ' not by the ID a year-lump row sits under, so these IDs only keep the year-lump rows
            ' apart from one another.
            SetShohizeiUchiwake(11, "KazeiKbn in(241, 251, 261)", "1", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' ID 12 and the KessanTsuki call split the 500 series: codes ending in 0 or 4 go to ID
            ' 12, and the codes ending in 1 go to the KessanTsuki call.
            SetShohizeiUchiwake(12, "KazeiKbn in(540, 544, 550, 554, 560, 564)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(KessanTsuki, "KazeiKbn in(541, 551, 561)", "1", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(14, "KazeiKbn in(640, 644, 650, 654, 660, 664)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' This is the last grouped ordinary ID in the year-lump block. The split IDs 86 to 109
            ' follow with the same filters as the main block.
            SetShohizeiUchiwake(15, "KazeiKbn in(641, 651, 661)", "1", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            '控除過大調整税額-非課税売上
            SetShohizeiUchiwake(86, "KazeiKbn in(140, 144)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(87, "KazeiKbn in(150, 154)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(88, "KazeiKbn in(160, 164)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            '控除過大調整税額-非課税売上仲介
            SetShohizeiUchiwake(89, "KazeiKbn = 141", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(90, "KazeiKbn = 151", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(91, "KazeiKbn = 161", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            '控除過小調整税額-非課税売上
            SetShohizeiUchiwake(92, "KazeiKbn in(240, 244)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(93, "KazeiKbn in(250, 254)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(94, "KazeiKbn in(260, 264)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            '控除過小調整税額-非課税売上仲介
            SetShohizeiUchiwake(95, "KazeiKbn = 241", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(96, "KazeiKbn = 251", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(97, "KazeiKbn = 261", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            '仮払消費税等(百分比)-非課税売上
            SetShohizeiUchiwake(98, "KazeiKbn in(540, 544)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(99, "KazeiKbn in(550, 554)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(100, "KazeiKbn in(560, 564)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            '仮払消費税等(百分比)-非課税売上仲介
            SetShohizeiUchiwake(101, "KazeiKbn = 541", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(102, "KazeiKbn = 551", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(103, "KazeiKbn = 561", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            '仮払消費税等(特定税額計算)(百分比)-非課税売上
            SetShohizeiUchiwake(104, "KazeiKbn in(640, 644)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(105, "KazeiKbn in(650, 654)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(106, "KazeiKbn in(660, 664)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            '仮払消費税等(特定税額計算)(百分比)-非課税売上仲介
            SetShohizeiUchiwake(107, "KazeiKbn = 641", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(108, "KazeiKbn = 651", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(109, "KazeiKbn = 661", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)

            '家事消費分
            SetShohizeiUchiwake(8 + Offset, "KazeiKbn in(340, 344, 350, 354, 360, 364)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' Household-use codes in the 300, 400, 700 and 800 series sit under the same IDs
            ' shifted by Offset; for example, 341 goes to 1009.
            SetShohizeiUchiwake(9 + Offset, "KazeiKbn in(341, 351, 361)", "1", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                      zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' IDs 1010 and 1011 take the 400-series household codes, mirroring IDs 10 and 11 for
            ' the 200 series.
            SetShohizeiUchiwake(10 + Offset, "KazeiKbn in(440, 444, 450, 454, 460, 464)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(11 + Offset, "KazeiKbn in(441, 451, 461)", "1", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                      zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' ID 1012 takes the 700-series codes, mirroring ID 12's 500 series.
            SetShohizeiUchiwake(12 + Offset, "KazeiKbn in(740, 744, 750, 754, 760, 764)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' KessanTsuki + Offset mirrors the KessanTsuki call for the 741, 751 and 761 codes.
            SetShohizeiUchiwake(KessanTsuki + Offset, "KazeiKbn in(741, 751, 761)", "1", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                      zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' ID 1014 takes the 800 series, mirroring ID 14's 600 series. ID 1015 below does the
            ' same for the codes ending in 1.
            SetShohizeiUchiwake(14 + Offset, "KazeiKbn in(840, 844, 850, 854, 860, 864)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(15 + Offset, "KazeiKbn in(841, 851, 861)", "1", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                      zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' From 86 + Offset on, the split pairs mirror IDs 86 to 109 with household codes that
            ' sit exactly 200 above their ordinary counterparts: 340 and 344 here against 140 and
            ' 144 under ID 86.
            SetShohizeiUchiwake(86 + Offset, "KazeiKbn in(340, 344)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(87 + Offset, "KazeiKbn in(350, 354)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(88 + Offset, "KazeiKbn in(360, 364)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(89 + Offset, "KazeiKbn = 341", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(90 + Offset, "KazeiKbn = 351", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(91 + Offset, "KazeiKbn = 361", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(92 + Offset, "KazeiKbn in(440, 444)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(93 + Offset, "KazeiKbn in(450, 454)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(94 + Offset, "KazeiKbn in(460, 464)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(95 + Offset, "KazeiKbn = 441", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(96 + Offset, "KazeiKbn = 451", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(97 + Offset, "KazeiKbn = 461", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(98 + Offset, "KazeiKbn in(740, 744)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(99 + Offset, "KazeiKbn in(750, 754)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(100 + Offset, "KazeiKbn in(760, 764)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(101 + Offset, "KazeiKbn = 741", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(102 + Offset, "KazeiKbn = 751", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(103 + Offset, "KazeiKbn = 761", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(104 + Offset, "KazeiKbn in(840, 844)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(105 + Offset, "KazeiKbn in(850, 854)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(106 + Offset, "KazeiKbn in(860, 864)", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(107 + Offset, "KazeiKbn = 841", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            SetShohizeiUchiwake(108 + Offset, "KazeiKbn = 851", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
            ' This is the last year-lump call. With Offset 1000, the shifted IDs run from 1008 to
            ' 1109.
            SetShohizeiUchiwake(109 + Offset, "KazeiKbn = 861", "0", nenIkkatsuDs, nenIkkatsuShohizeiUchiwakeInfoDs, _
                                       zaiDivideJudgementDataRow, zaiBasicInfoData)
        End If

        '非課税売上専用の行を各消費税内訳行へ振り分ける
        Dim shohizeiUchiwakeDs2 As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0}", 999), "KamokuKbn Asc, Zeiritsu DESC, ZeiritsuKbn Desc"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
        ' kingakuFugo is the sign applied when ZeigaiTorihiki moves onto a line; each branch below
        ' sets it before use, so no value carries from one row to the next. The 999 rows selected
        ' above are a snapshot array sorted by KamokuKbn, then Zeiritsu and ZeiritsuKbn
        ' descending, so rows added to the table inside this loop are not visited.
        Dim kingakuFugo As Decimal = 1
        ' Each 999 row can trigger up to three separate moves in one pass: the four sales-side
        ' amounts to ID 0, HiKazeiShiire to ID 2, and ZeigaiTorihiki along SyukeiIDorder. The
        ' checks are independent Ifs, not an ElseIf chain, so a row with several non-zero amounts
        ' feeds several lines.
        For i As Int32 = 0 To shohizeiUchiwakeDs2.Length - 1
            ' Yushutsu, HiKazeiYushutsu, HiKazeiUriage and YukashokenJyoto move to the ID 0 row
            ' with the same KamokuNaibuID, HojoNaibuID, KamokuKbn and ZeiritsuKbn. Only the first
            ' match receives them; when nothing matches, AddShohizeiUchiwakeRow builds the row
            ' under ID 0.
            If 0 <> shohizeiUchiwakeDs2(i).Yushutsu OrElse 0 <> shohizeiUchiwakeDs2(i).HiKazeiYushutsu OrElse 0 <> shohizeiUchiwakeDs2(i).HiKazeiUriage OrElse 0 <> shohizeiUchiwakeDs2(i).YukashokenJyoto Then
                ' The key includes HojoNaibuID, unlike the ZeigaiTorihiki search below for
                ' KamokuKbn '0'. This Select reads the live table, so a row that
                ' AddShohizeiUchiwakeRow added for an earlier 999 row is found here and merged
                ' into on later iterations.
                Dim selectedrows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND KamokuNaibuID = {1} AND HojoNaibuID = {2} AND KamokuKbn = '{3}' AND ZeiritsuKbn = '{4}'", 0, shohizeiUchiwakeDs2(i).KamokuNaibuID, shohizeiUchiwakeDs2(i).HojoNaibuID, shohizeiUchiwakeDs2(i).KamokuKbn, shohizeiUchiwakeDs2(i).ZeiritsuKbn)), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
                If 0 = selectedrows.Length Then
                    ' The new row is built from the 999 row at index i of the snapshot array, with
                    ' 0 as the target ID.
                    Call AddShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, shohizeiUchiwakeDs2, i, 0)
                Else
                    ' Only these four columns move in this branch. The 999 row's other amounts,
                    ' such as ZeinukiTorihikiKingaku, do not reach the ID 0 row here. Example: an
                    ' ID 0 row with Yushutsu 2,000 and a 999 row with 500 ends at 2,500.
                    selectedrows(0).Yushutsu += shohizeiUchiwakeDs2(i).Yushutsu
                    selectedrows(0).HiKazeiYushutsu += shohizeiUchiwakeDs2(i).HiKazeiYushutsu
                    selectedrows(0).HiKazeiUriage += shohizeiUchiwakeDs2(i).HiKazeiUriage
                    selectedrows(0).YukashokenJyoto += shohizeiUchiwakeDs2(i).YukashokenJyoto
                End If
            End If

            ' HiKazeiShiire goes to ID 2 under the same key. When merged into an existing row it
            ' is added negated, so 5,000 lowers that row's HiKazeiShiire by 5,000.
            If 0 <> shohizeiUchiwakeDs2(i).HiKazeiShiire Then
                ' Same five-part key as the ID 0 search, with ID 2 as the target line.
                Dim selectedrows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND KamokuNaibuID = {1} AND HojoNaibuID = {2} AND KamokuKbn = '{3}' AND ZeiritsuKbn = '{4}'", 2, shohizeiUchiwakeDs2(i).KamokuNaibuID, shohizeiUchiwakeDs2(i).HojoNaibuID, shohizeiUchiwakeDs2(i).KamokuKbn, shohizeiUchiwakeDs2(i).ZeiritsuKbn)), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
                If 0 = selectedrows.Length Then
                    ' The * -1 below applies only to the merge path. This branch hands the 999 row
                    ' and target ID 2 to AddShohizeiUchiwakeRow instead.
                    Call AddShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, shohizeiUchiwakeDs2, i, 2)
                Else
                    selectedrows(0).HiKazeiShiire += shohizeiUchiwakeDs2(i).HiKazeiShiire * -1
                End If
            End If
            ' ZeigaiTorihiki is routed by SyukeiIDorder. The 999 row is removed afterwards, so
            ' only the addition or copy made here survives.
            If 0 <> shohizeiUchiwakeDs2(i).ZeigaiTorihiki Then
                ' Declared inside the If, so it starts False for every 999 row with a non-zero
                ' ZeigaiTorihiki and never carries over from the previous row.
                Dim ZeigaiPLKamokuNeedFlag As Boolean = False
                ' The chosen array is only iterated, never changed here. Its element order is the
                ' priority order of the candidate lines.
                Dim SyukeiIDorder As Int32()
                ' YosoShurui 1 selects ZeigaiOrderShueki and any other value selects
                ' ZeigaiOrderShuekiIgai. The order decides which line wins when the account has
                ' rows under several IDs.
                If 1 = shohizeiUchiwakeDs2(i).YosoShurui Then
                    SyukeiIDorder = ZeigaiOrderShueki
                Else
                    SyukeiIDorder = ZeigaiOrderShuekiIgai
                End If
                ' A KamokuKbn other than '0' or '1' leaves ZeigaiTorihiki unrouted, and it
                ' disappears with the 999 row.
                If shohizeiUchiwakeDs2(i).KamokuKbn.Equals("0") Then
                    ' kingakuFugo is recomputed for each candidate ID before it is known whether
                    ' that ID has a row, so after a fruitless loop it holds the sign of the last
                    ' ID tried.
                    For Each SyukeiID As Int32 In SyukeiIDorder
                        ' AndAlso binds tighter than OrElse, so this reads as the range 2 to 5 or
                        ' one of 7, 8, 10, 12, 14. Those IDs receive the amount negated and every
                        ' other ID receives it as is: 1,000 sent to ID 4 is added as -1,000. The
                        ' same test is repeated in both KamokuKbn '1' passes below, and all three
                        ' must stay in step.
                        If 2 <= SyukeiID AndAlso 5 >= SyukeiID OrElse (7 = SyukeiID OrElse 8 = SyukeiID OrElse 12 = SyukeiID OrElse 10 = SyukeiID OrElse 14 = SyukeiID) Then
                            kingakuFugo = -1
                        Else
                            kingakuFugo = 1
                        End If
                        ' For KamokuKbn '0', the match ignores HojoNaibuID. Rows are sorted by
                        ' Zeiritsu and then ZeiritsuKbn descending, so the amount goes to the
                        ' highest-rate row of the first ID in the order that has this account.
                        ' Exit For keeps it from being added twice.
                        Dim selectedrows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND KamokuNaibuID = {1} AND KamokuKbn = '{2}'", SyukeiID, shohizeiUchiwakeDs2(i).KamokuNaibuID, "0"), "Zeiritsu DESC, ZeiritsuKbn DESC"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
                        ' Not 0 >= Length is the same as Length > 0: the branch runs when at least
                        ' one row of this ID has the account.
                        If Not 0 >= selectedrows.Length Then
                            ' Example: a 999 row with ZeigaiTorihiki 3,000 whose first matching ID
                            ' is 0 adds 3,000 there. If the first match is ID 4 instead, that line
                            ' drops by 3,000.
                            selectedrows(0).ZeigaiTorihiki += shohizeiUchiwakeDs2(i).ZeigaiTorihiki * kingakuFugo
                            ' True means the amount found a line; despite the flag's name, True
                            ' means no PL fallback row is needed.
                            ZeigaiPLKamokuNeedFlag = True
                            ' Exit For leaves only the SyukeiIDorder loop. Processing continues
                            ' with the fallback check and then moves to the next 999 row.
                            Exit For
                        End If
                    Next
                    '該当する消費税計算行になかった時、PL科目直入行での消費税集計をする
                    If ZeigaiPLKamokuNeedFlag = False Then
                        ' A fallback row is added only when zeigaiPLKamokuOutputKbn is set,
                        ' BSPLKbn is 'P' and YosoShurui is 1 or 2. In every other case the
                        ' ZeigaiTorihiki amount reaches no line, because the 999 rows are removed
                        ' after this loop.
                        If zeigaiPLKamokuOutputKbn AndAlso shohizeiUchiwakeDs2(i).BSPLKbn.Equals("P") AndAlso (shohizeiUchiwakeDs2(i).YosoShurui = 1 OrElse shohizeiUchiwakeDs2(i).YosoShurui = 2) Then
                            '新たに追加する行を作成
                            Dim addnewrow As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.NewC_ZaiShohizeiUchiwakeInfoRow()
                            ' ItemArray copies every column of the 999 row, including
                            ' ShohizeiUchiwakeID 999 and all amounts, so the ID, the rate fields
                            ' and the amounts are overwritten next. YosoShurui 1 goes to ID 0 as
                            ' is; YosoShurui 2 goes to ID 2 negated.
                            addnewrow.ItemArray = shohizeiUchiwakeDs2(i).ItemArray
                            ' Only YosoShurui 1 or 2 pass the condition above, so this If splits
                            ' exactly those two cases.
                            If shohizeiUchiwakeDs2(i).YosoShurui = 1 Then
                                addnewrow.ShohizeiUchiwakeID = 0
                                ' Setting kingakuFugo here overrides whatever the last
                                ' SyukeiIDorder iteration left in it.
                                kingakuFugo = 1
                            Else
                                addnewrow.ShohizeiUchiwakeID = 2
                                ' ID 2 receives the amount negated, matching the sign that the
                                ' SyukeiIDorder test gives ID 2.
                                kingakuFugo = -1
                            End If
                            ' ZeiritsuKbn '0' keeps this row out of the rate list built later, so
                            ' it gets no subtotal row and no tax. Its ZeigaiTorihiki still counts
                            ' in TotalKingaku.
                            addnewrow.ZeiritsuKbn = "0"
                            addnewrow.NationalTexRate = 0
                            ' The rate fields are reset together with ZeiritsuKbn. Zeiritsu itself
                            ' is not reset and keeps the value copied from the 999 row.
                            addnewrow.IsReducedTax = False
                            addnewrow.ZeigaiTorihiki = shohizeiUchiwakeDs2(i).ZeigaiTorihiki * kingakuFugo

                            ' The N-prefixed columns copied from the 999 row are cleared so they
                            ' do not carry into the new row.
                            addnewrow.NZeinukiTorihikiKingaku = 0D
                            addnewrow.NZeinukiTorihikiShohizei = 0D
                            addnewrow.NZeikomiTorihikiKingaku = 0D
                            addnewrow.NZeikomiTorihikiKingakuKari = 0D
                            addnewrow.NZeikomiTorihikiKingakuKashi = 0D
                            addnewrow.NZeikomiTorihikiFurikaeShohizei = 0D
                            addnewrow.NKazeiUriagedaka = 0D
                            addnewrow.NYushutsu = 0D
                            addnewrow.NHiKazeiYushutsu = 0D
                            addnewrow.NHiKazeiUriage = 0D
                            addnewrow.NTokuteiKazeiShiire = 0D
                            addnewrow.NHiKazeiShiire = 0D
                            addnewrow.NYukashokenJyoto = 0D
                            addnewrow.NTotalKingaku = 0D
                            addnewrow.NZeinukiKingaku = 0D
                            addnewrow.NZeinukiZeikomiKingaku = 0D
                            addnewrow.NKazeiHyojungaku = 0D
                            addnewrow.NShohizeigaku = 0D
                            ' The row is appended to the live table after the snapshot was taken,
                            ' so this loop never visits it. Later Select calls for other 999 rows
                            ' can still find it under ID 0 or 2, because its KamokuKbn stays '0'
                            ' as copied.
                            ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.AddC_ZaiShohizeiUchiwakeInfoRow(addnewrow)
                        End If
                    End If
                ElseIf shohizeiUchiwakeDs2(i).KamokuKbn.Equals("1") Then
                    ' This first pass looks only at the account's KamokuKbn '1' rows, using the
                    ' same ID order and the same sign test as the KamokuKbn '0' branch.
                    For Each SyukeiID As Int32 In SyukeiIDorder
                        If 2 <= SyukeiID AndAlso 5 >= SyukeiID OrElse (7 = SyukeiID OrElse 8 = SyukeiID OrElse 12 = SyukeiID OrElse 10 = SyukeiID OrElse 14 = SyukeiID) Then
                            kingakuFugo = -1
                        Else
                            kingakuFugo = 1
                        End If
                        ' For KamokuKbn '1', the first pass also matches HojoNaibuID, so the
                        ' amount lands on the row of the same sub-account.
                        Dim selectedrows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND KamokuNaibuID = {1} AND HojoNaibuID = {2} AND KamokuKbn = '{3}'", SyukeiID, shohizeiUchiwakeDs2(i).KamokuNaibuID, shohizeiUchiwakeDs2(i).HojoNaibuID, "1"), "Zeiritsu DESC, ZeiritsuKbn DESC"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
                        If Not 0 >= selectedrows.Length Then
                            ' Example: ZeigaiTorihiki 800 that lands on ID 12 is added as -800. If
                            ' it lands on ID 0, it is added as 800.
                            selectedrows(0).ZeigaiTorihiki += shohizeiUchiwakeDs2(i).ZeigaiTorihiki * kingakuFugo
                            ZeigaiPLKamokuNeedFlag = True
                            Exit For
                        End If
                    Next
                    ' Second pass, reached when no KamokuKbn '1' row matched: the same ID order is
                    ' tried against the account's KamokuKbn '0' rows. A hit does not receive the
                    ' amount. Instead, a new row is added under that ID, copied from the 999 row,
                    ' with ZeiritsuKbn '0' and the signed amount. Its KamokuKbn stays '1' as
                    ' copied. If neither pass finds a row, the amount reaches no line.
                    If ZeigaiPLKamokuNeedFlag = False Then
                        ' The second pass restarts the order from the first ID, so the earliest ID
                        ' holding a KamokuKbn '0' row for the account wins.
                        For Each SyukeiID As Int32 In SyukeiIDorder
                            If 2 <= SyukeiID AndAlso 5 >= SyukeiID OrElse (7 = SyukeiID OrElse 8 = SyukeiID OrElse 12 = SyukeiID OrElse 10 = SyukeiID OrElse 14 = SyukeiID) Then
                                kingakuFugo = -1
                            Else
                                kingakuFugo = 1
                            End If
                            ' Matched without HojoNaibuID, as in the KamokuKbn '0' branch. Only
                            ' the existence of a row matters here, because nothing is written to
                            ' the row that is found.
                            Dim selectedrows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND KamokuNaibuID = {1} AND KamokuKbn = '{2}'", SyukeiID, shohizeiUchiwakeDs2(i).KamokuNaibuID, "0"), "Zeiritsu DESC, ZeiritsuKbn DESC"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
                            If Not 0 >= selectedrows.Length Then
                                ' This path runs without the zeigaiPLKamokuOutputKbn, BSPLKbn and
                                ' YosoShurui checks of the KamokuKbn '0' fallback, and it leaves
                                ' the N-prefixed columns as copied.
                                Dim addnewrow As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.NewC_ZaiShohizeiUchiwakeInfoRow()
                                addnewrow.ItemArray = shohizeiUchiwakeDs2(i).ItemArray
                                ' The new row takes the ID whose KamokuKbn '0' row was found, so
                                ' it sits on the same line as the account's main row.
                                addnewrow.ShohizeiUchiwakeID = SyukeiID
                                addnewrow.ZeiritsuKbn = "0"
                                addnewrow.NationalTexRate = 0
                                addnewrow.IsReducedTax = False
                                ' kingakuFugo was set for this SyukeiID at the top of the
                                ' iteration, so the sign always matches the target line.
                                addnewrow.ZeigaiTorihiki = shohizeiUchiwakeDs2(i).ZeigaiTorihiki * kingakuFugo
                                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.AddC_ZaiShohizeiUchiwakeInfoRow(addnewrow)
                                Exit For
                            End If
                        Next
                    End If
                End If
            End If
        Next

        ' Removal runs only after the loop, because the loop still reads these rows. From here on
        ' no ID 999 rows remain, and the subtotal loop below skips 999 as well.
        For i As Int32 = 0 To shohizeiUchiwakeDs2.Length - 1
            ' The rows removed come from the snapshot, so only the original 999 rows go. Rows
            ' added during the loop under ID 0, 2 or a SyukeiID remain.
            ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.RemoveC_ZaiShohizeiUchiwakeInfoRow(shohizeiUchiwakeDs2(i))
        Next

        '消費税内訳データの行計の計算
        Dim hiKazeiUriageGokei As Decimal = 0
        ' This total and hiKazeiUriageGokei feed only the footer figure hiKazeiUriageTotal, built
        ' after the purchase section.
        Dim yukashokenJyotoGokei As Decimal = 0
        Dim index As Integer

        ' Goes by index over the live table. No rows are added or removed inside this loop, so the
        ' count stays fixed.
        For index = 0 To ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Count - 1
            '家事消費計算
            If "2".Equals(zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn) Then
                ' The KessanKbn test is the reverse of the one in SetShohizeiUchiwake that folds
                ' transfer tax away. So under DirectDebitKbn '2', that rule folds a row there or
                ' recomputes it here, never both. With NenIkkatsuKeisanType True, rows keep what
                ' SetShohizeiUchiwake left.
                If False.Equals(zaiBasicInfoData.M_ZaiBasicInfo(0).NenIkkatsuKeisanType) AndAlso Not "0".Equals(zaiDivideJudgementDataRow.KessanKbn) Then
                    ' Both totals restart at 0 for each row, so nothing carries from one row's
                    ' household tax to the next.
                    Dim KariZeigakuTotal As Decimal = 0
                    Dim KasiZeigakuTotal As Decimal = 0
                    ' Zeiritsu + 100 is the divisor used below, and the block is skipped only when
                    ' Zeiritsu is -100, which would make it zero. When the block is skipped, both
                    ' totals stay 0 and ZeikomiTorihikiFurikaeShohizei is set to 0.
                    If 0 <> ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).Zeiritsu + 100 Then
                        ' Holds a scale factor for the year-lump tax. 1 means the row's ID is in
                        ' none of the four groups below.
                        Dim Kazeikbn As Decimal = 1
                        ' The four groups line up with the factor regions further down: 0.8 with
                        ' IDs 8 and 9, 0.7 with 12 and 13, 0.5 with 10 and 11, and 0.3 with 14 and
                        ' 15, each joined by its split IDs.
                        Select Case ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ShohizeiUchiwakeID
                            Case 8, 9, 86, 87, 88, 89, 90, 91
                                Kazeikbn = 0.8D
                            Case 12, 13, 98, 99, 100, 101, 102, 103
                                Kazeikbn = 0.7D
                            Case 10, 11, 92, 93, 94, 95, 96, 97
                                Kazeikbn = 0.5D
                            Case 14, 15, 104, 105, 106, 107, 108, 109
                                Kazeikbn = 0.3D
                        End Select
                        ' Only rows under the grouped IDs take their tax from the year-lump
                        ' dataset. Every other row uses the Else branch and its own amounts.
                        If Kazeikbn <> 1 Then
                            ' KariRow and KashiRow come from the year-lump dataset and are matched
                            ' only by KamokuKbn, ZeiritsuKbn and KamokuNaibuID. ShohizeiUchiwakeID
                            ' and HojoNaibuID are not part of the match, so FirstOrDefault takes
                            ' the first such row in table order, whichever line it was sorted
                            ' into, Offset lines included. When nenIkkatsuDs was empty, both are
                            ' Nothing and both tax totals stay 0.
                            Dim KariRow As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = nenIkkatsuShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.FirstOrDefault(Function(x) x.KamokuKbn = "0" _
                                                                                                                                 AndAlso x.ZeiritsuKbn = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeiritsuKbn _
                                                                                                                                 AndAlso x.KamokuNaibuID = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).KamokuNaibuID)
                            Dim KashiRow As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = nenIkkatsuShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.FirstOrDefault(Function(x) x.KamokuKbn = "1" _
                                                                                                                        AndAlso x.ZeiritsuKbn = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeiritsuKbn _
                                                                                                                        AndAlso x.KamokuNaibuID = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).KamokuNaibuID)
                            If KariRow IsNot Nothing Then
                                ' The KamokuKbn '0' side is scaled by the line factor; the
                                ' KamokuKbn '1' side just below is not. Example at Zeiritsu 10 and
                                ' factor 0.8: Kari 11,000 gives 11,000 / 110 × 10 = 1,000, then ×
                                ' 0.8 = 800.
                                KariZeigakuTotal += ((KariRow.ZeikomiTorihikiKingakuKari / (KariRow.Zeiritsu + 100)) * KariRow.Zeiritsu) * Kazeikbn
                                ' The Kashi side of KariRow is scaled the same way. Kashi 5,500 at
                                ' Zeiritsu 10 and factor 0.5 gives 5,500 / 110 × 10 × 0.5 = 250.
                                KasiZeigakuTotal += ((KariRow.ZeikomiTorihikiKingakuKashi / (KariRow.Zeiritsu + 100)) * KariRow.Zeiritsu) * Kazeikbn
                            End If
                            If KashiRow IsNot Nothing Then
                                ' Unscaled: Kari 3,300 at Zeiritsu 10 gives 3,300 / 110 × 10 =
                                ' 300, whatever the line factor is.
                                KariZeigakuTotal += ((KashiRow.ZeikomiTorihikiKingakuKari / (KashiRow.Zeiritsu + 100)) * KashiRow.Zeiritsu)
                                KasiZeigakuTotal += ((KashiRow.ZeikomiTorihikiKingakuKashi / (KashiRow.Zeiritsu + 100)) * KashiRow.Zeiritsu)
                            End If
                        Else
                            ' Assigned rather than added, because for ordinary IDs the row's own
                            ' Kari and Kashi amounts define the tax. Example at Zeiritsu 10: Kari
                            ' 22,000 gives 22,000 / 110 × 10 = 2,000.
                            KariZeigakuTotal = (ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeikomiTorihikiKingakuKari / (ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).Zeiritsu + 100)) * ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).Zeiritsu
                            ' With Kashi 0 the Kashi tax is 0, so a row with Kari only ends with
                            ' the Kari tax as its FurikaeShohizei.
                            KasiZeigakuTotal = (ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeikomiTorihikiKingakuKashi / (ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).Zeiritsu + 100)) * ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).Zeiritsu
                        End If
                    End If
                    ' Kari and Kashi are rounded separately before being added, so each side keeps
                    ' its own fraction handling. With '1', 0.6 and 0.6 become 0 + 0 = 0, where
                    ' rounding the sum would give 1. A ShohizeigakuHasuShori other than '0', '1'
                    ' or '2' leaves both totals unrounded.
                    If "0".Equals(cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeigakuHasuShori) Then
                        KariZeigakuTotal = ToHalfAjust(KariZeigakuTotal, 0)
                        KasiZeigakuTotal = ToHalfAjust(KasiZeigakuTotal, 0)
                    ElseIf "1".Equals(cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeigakuHasuShori) Then
                        ' Example with '1': 1,234.9 becomes 1,234.
                        KariZeigakuTotal = RoundDown(KariZeigakuTotal, 0)
                        KasiZeigakuTotal = RoundDown(KasiZeigakuTotal, 0)
                    ElseIf "2".Equals(cmmKomonsakiInfoData.M_CmmKomonsakiInfo(0).ShohizeigakuHasuShori) Then
                        ' Example with '2': 1,234.1 becomes 1,235.
                        KariZeigakuTotal = RoundUp(KariZeigakuTotal, 0)
                        KasiZeigakuTotal = RoundUp(KasiZeigakuTotal, 0)
                    End If
                    ' The value is replaced outright, not added to, so whatever
                    ' SetShohizeiUchiwake accumulated in this column is discarded for these rows.
                    ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeikomiTorihikiFurikaeShohizei = KariZeigakuTotal + KasiZeigakuTotal

                    ' The inclusive gross of both sides minus the recalculated tax. Example: Kari
                    ' 11,000, Kashi 0 and tax 1,000 give 10,000.
                    ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeikomiTorihikiKingaku = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeikomiTorihikiKingakuKari + ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeikomiTorihikiKingakuKashi - ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeikomiTorihikiFurikaeShohizei
                End If
            End If

            ' Computed for every row after the household-use step. TotalKingaku takes
            ' HiKazeiShiire with whatever sign it is stored in. It does not contain the 5%
            ' securities share, which is added at the end of this loop body.
            ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).KazeiUriagedaka = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeinukiTorihikiKingaku + ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeikomiTorihikiKingaku
            ' KazeiUriagedaka is set on the line above and read here, so those two assignments
            ' must stay in this order. Example: KazeiUriagedaka 10,000, HiKazeiUriage 2,000 and
            ' ZeigaiTorihiki 500 give 12,500 when the other terms are 0.
            ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).TotalKingaku = _
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).KazeiUriagedaka + _
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).Yushutsu + _
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).HiKazeiYushutsu + _
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).HiKazeiUriage + _
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).HiKazeiShiire + _
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).YukashokenJyoto + _
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).ZeigaiTorihiki + _
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).TokuteiKazeiShiire
            '
            '非課税売上は中計行を作成しないのでここで計算
            '
            If ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).KamokuKbn = "0" Then
                ' hiKazeiUriageGokei and yukashokenJyotoGokei take the KamokuKbn '0' amounts before the
                ' 5% securities share is added to HiKazeiUriage at the end of this loop body. The
                ' footer total then takes 5% once, on the summed securities amount. Rounding once
                ' on the sum can differ from adding per-row results: two rows of 30 give 1 + 1 = 2
                ' when rounded per row, but 60 × 0.05 = 3 on the total.
                hiKazeiUriageGokei += ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).HiKazeiUriage
                yukashokenJyotoGokei += ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).YukashokenJyoto
            End If

            '有価証券譲渡の5%を非課税売上に加算
            ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).HiKazeiUriage += RoundDown(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo(index).YukashokenJyoto * 0.05D, 0)
        Next

        '科目ごとの合計金額
        Dim TotalGoukeiDataRows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow()
        ' The running sum for one account group inside one ID. It is reset after each write.
        Dim kamokuTotalKingaku As Decimal = 0

        ' Only IDs 0 to 15 are collapsed this way; rows of ID 50 and up keep their own
        ' TotalKingaku. This runs before the subtotal rows are added, so those rows never join a
        ' group.
        For UchiID As Integer = 0 To 15
            ' The sort makes the rows of one KamokuNaibuID, KamokuKbn and HojoNaibuID adjacent.
            ' ZeiritsuKbn orders rows only inside a group, so the row with the highest ZeiritsuKbn
            ' in text order is the last one and receives the sum.
            TotalGoukeiDataRows = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0}", UchiID), "KamokuNaibuID, KamokuKbn, HojoNaibuID, ZeiritsuKbn"), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
            ' Reset per ID, so a group never spans two IDs even when the same account appears
            ' under both.
            kamokuTotalKingaku = 0
            For i As Int32 = 0 To TotalGoukeiDataRows.Length - 1
                kamokuTotalKingaku += TotalGoukeiDataRows(i).TotalKingaku
                ' Rows come sorted by KamokuNaibuID, KamokuKbn, HojoNaibuID and ZeiritsuKbn, so
                ' rows sharing the first three sit next to each other. While the next row belongs
                ' to the same group, the running sum carries on and nothing is written. At the
                ' last row of a group the sum is written onto that row and reset. Earlier rows of
                ' the group keep their own TotalKingaku. Example: rate rows of 100 and 200 for one
                ' account stay at 100 and become 300. Changing the sort keys in the Select above
                ' breaks this grouping.
                If i + 1 <> TotalGoukeiDataRows.Length AndAlso TotalGoukeiDataRows(i).KamokuNaibuID = TotalGoukeiDataRows(i + 1).KamokuNaibuID Then
                    ' Reached only when the next row has the same KamokuNaibuID. A different
                    ' KamokuKbn or HojoNaibuID still ends the group through the empty Then branch,
                    ' which falls through to the write.
                    If TotalGoukeiDataRows(i).KamokuKbn <> TotalGoukeiDataRows(i + 1).KamokuKbn OrElse TotalGoukeiDataRows(i).HojoNaibuID <> TotalGoukeiDataRows(i + 1).HojoNaibuID Then
                    Else
                        Continue For
                    End If
                End If
                ' In a single-row group, the sum equals the row's own TotalKingaku, so the write
                ' leaves the value unchanged.
                TotalGoukeiDataRows(i).TotalKingaku = kamokuTotalKingaku
                kamokuTotalKingaku = 0
            Next
        Next

        '
        '税率区分の一覧を作成する
        '
        Dim shohizeiJyushinggouSansyutsu As New List(Of String)
        ' Keyed by ZeiritsuKbn and filled once from the distinct rate sets. Every later per-rate
        ' step reads it, including the kamotsu rows and SetShiharaitaikaAndShohizei.
        Dim listZeiritsu As New Dictionary(Of String, Decimal)
        ' Holds NationalTexRate per rate code, the rate the tax formulas below apply, while
        ' Zeiritsu is used to divide tax out of inclusive amounts.
        Dim listNationalTexRate As New Dictionary(Of String, Decimal)
        Dim listIsReducedTax As New Dictionary(Of String, Boolean)

        Dim shohizeiJyushinggouDt As DataView = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.DefaultView
        ' Setting RowFilter and Sort on DefaultView changes the table's shared default view from
        ' here on, so anything that later reads DefaultView sees only rows where ZeiritsuKbn is
        ' not '0'. DataTable.Select calls are not affected. Rows with ZeiritsuKbn '0', such as the
        ' ZeigaiTorihiki rows added in the 999 loop, never enter the rate list, so they get no
        ' subtotal row and no tax calculation.
        shohizeiJyushinggouDt.RowFilter = "ZeiritsuKbn<>'0'"
        shohizeiJyushinggouDt.Sort = "ZeiritsuKbn"
        Dim columnNames As String() = {"ZeiritsuKbn", "Zeiritsu", "NationalTexRate", "IsReducedTax"}
        For Each dr As DataRow In shohizeiJyushinggouDt.ToTable(True, columnNames).Rows
            ' The list and the three dictionaries are filled in step, so each code in the list has
            ' a key in all three.
            shohizeiJyushinggouSansyutsu.Add(dr("ZeiritsuKbn").ToString())
            ' ToTable(True, ...) keeps distinct combinations of all four columns, not distinct
            ' ZeiritsuKbn values. If one ZeiritsuKbn appears with two different Zeiritsu,
            ' NationalTexRate or IsReducedTax values, it yields two rows and the second
            ' Dictionary.Add throws ArgumentException. So every rate code must carry exactly one
            ' rate set across all rows. The list order follows the Sort on ZeiritsuKbn, which is
            ' also a text sort.
            listZeiritsu.Add(dr("ZeiritsuKbn").ToString(), CDec(dr("Zeiritsu")))
            listNationalTexRate.Add(dr("ZeiritsuKbn").ToString(), CDec(dr("NationalTexRate")))
            ' NBool is used only for IsReducedTax. The two rate columns go through CDec, which
            ' throws InvalidCastException on DBNull.
            listIsReducedTax.Add(dr("ZeiritsuKbn").ToString(), NBool(dr("IsReducedTax")))
        Next

        '
        '消費税内訳IDごと・税率区分ごとに中計行を作成する
        '
        For Each uchiwakeID As Integer In [Enum].GetValues(GetType(ZaiShConst.ShohizeiUchiwakeID))
            ' Only IDs 16 and 999 get no subtotal rows; every other member of
            ' ZaiShConst.ShohizeiUchiwakeID does, so a new enum member gets subtotals
            ' automatically.
            Select Case uchiwakeID
                Case 16
                ' No 999 rows remain at this point, so this case leaves the table unchanged either
                ' way.
                Case 999
                Case Else
                    ' IDs 3, 53 to 55 and 80 to 85 are limited by date. All other IDs get a
                    ' subtotal for every rate code that has KamokuKbn '0' rows.
                    Dim limitedByDate As Boolean = (uchiwakeID = 3 OrElse (53 <= uchiwakeID AndAlso uchiwakeID <= 55) OrElse (80 <= uchiwakeID AndAlso uchiwakeID <= 85))
                    ' Rates are walked in the list's text order, so the subtotal rows for one ID
                    ' are appended in that order.
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        ' ZeiritsuKbn is a String, so this is a character-by-character text
                        ' comparison, not a numeric one. "1" and "2" pass, but so would "10" or
                        ' "25", because they sort before "3". For IDs 3, 53 to 55 and 80 to 85,
                        ' those rate codes get no subtotal row once DateTo is on or after the date
                        ' literal. Pick any new rate code with this text ordering in mind.
                        If limitedByDate AndAlso zeiritsuKbn < "3" AndAlso zaiDivideJudgementDataRow.DateTo >= #10/1/2019# Then
                            Continue For
                        End If
                        ' Only KamokuKbn '0' rows feed the subtotal. When there are none for this
                        ' ID and rate, no subtotal row is added.
                        Dim uchiwakeRows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("ShohizeiUchiwakeID = {0} AND ZeiritsuKbn = '{1}' AND KamokuKbn = '0'", uchiwakeID, zeiritsuKbn)), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
                        If 0 < uchiwakeRows.Length Then
                            ' The sums start from 0 for every ID and rate pair.
                            Dim sumZeinukiTorihikiKingaku As Decimal = 0
                            Dim sumZeinukiTorihikiShohizei As Decimal = 0
                            Dim sumZeikomiTorihikiKingaku As Decimal = 0
                            Dim sumZeikomiTorihikiFurikaeShohizei As Decimal = 0
                            Dim sumKazeiUriagedaka As Decimal = 0
                            Dim sumYushutsu As Decimal = 0
                            Dim sumHiKazeiYushutsu As Decimal = 0
                            Dim sumHiKazeiUriage As Decimal = 0
                            Dim sumTokuteiKazeiShiire As Decimal = 0
                            Dim sumHiKazeiShiire As Decimal = 0
                            For i As Int32 = 0 To uchiwakeRows.Length - 1
                                sumZeinukiTorihikiKingaku += uchiwakeRows(i).ZeinukiTorihikiKingaku
                                sumZeinukiTorihikiShohizei += uchiwakeRows(i).ZeinukiTorihikiShohizei
                                sumZeikomiTorihikiKingaku += uchiwakeRows(i).ZeikomiTorihikiKingaku
                                sumZeikomiTorihikiFurikaeShohizei += uchiwakeRows(i).ZeikomiTorihikiFurikaeShohizei
                                sumKazeiUriagedaka += uchiwakeRows(i).KazeiUriagedaka
                                sumYushutsu += uchiwakeRows(i).Yushutsu
                                sumHiKazeiYushutsu += uchiwakeRows(i).HiKazeiYushutsu
                                sumHiKazeiUriage += uchiwakeRows(i).HiKazeiUriage
                                sumTokuteiKazeiShiire += uchiwakeRows(i).TokuteiKazeiShiire
                                sumHiKazeiShiire += uchiwakeRows(i).HiKazeiShiire
                            Next
                            ' The subtotal row has GyoKbn 1 and copies Zeiritsu, NationalTexRate
                            ' and IsReducedTax from the first detail row. This relies on every row
                            ' of one ZeiritsuKbn having the same rate set. TotalKingaku,
                            ' YukashokenJyoto and ZeigaiTorihiki are not summed into it.
                            Dim chukeiRow As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.NewC_ZaiShohizeiUchiwakeInfoRow()
                            ' Account fields such as KamokuNaibuID, KamokuKbn and HojoNaibuID are
                            ' not set on subtotal rows. Only the ID, GyoKbn, rate fields and ten
                            ' sums are written.
                            chukeiRow.ShohizeiUchiwakeID = uchiwakeID
                            ' GyoKbn 1 is what SetFooter selects, so these rows become the only
                            ' input of the footers appended at the end.
                            chukeiRow.GyoKbn = 1
                            chukeiRow.ZeiritsuKbn = zeiritsuKbn
                            chukeiRow.Zeiritsu = uchiwakeRows(0).Zeiritsu
                            chukeiRow.NationalTexRate = uchiwakeRows(0).NationalTexRate
                            chukeiRow.IsReducedTax = uchiwakeRows(0).IsReducedTax
                            chukeiRow.ZeinukiTorihikiKingaku = sumZeinukiTorihikiKingaku
                            chukeiRow.ZeinukiTorihikiShohizei = sumZeinukiTorihikiShohizei
                            chukeiRow.ZeikomiTorihikiKingaku = sumZeikomiTorihikiKingaku
                            chukeiRow.ZeikomiTorihikiFurikaeShohizei = sumZeikomiTorihikiFurikaeShohizei
                            chukeiRow.KazeiUriagedaka = sumKazeiUriagedaka
                            chukeiRow.Yushutsu = sumYushutsu
                            chukeiRow.HiKazeiYushutsu = sumHiKazeiYushutsu
                            chukeiRow.HiKazeiUriage = sumHiKazeiUriage
                            chukeiRow.TokuteiKazeiShiire = sumTokuteiKazeiShiire
                            chukeiRow.HiKazeiShiire = sumHiKazeiShiire
                            ' Added to the live table. The later per-line base and tax regions and
                            ' SetFooter work on this same table.
                            ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.AddC_ZaiShohizeiUchiwakeInfoRow(chukeiRow)
                        End If
                    Next
            End Select
        Next

        '仮受消費税・仮払消費税の科目は除外する
        Dim kanjoKamokuLogic As ZaiFwKanjoKamokuLogic
        kanjoKamokuLogic = New ZaiFwKanjoKamokuLogic
        Dim kariukeKamokuData As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KariukeShohizei")
        If kariukeKamokuData IsNot Nothing Then
            ' This removal comes after the subtotal rows were built, so amounts on the
            ' KariukeShohizei account are already inside those subtotals and only the detail rows
            ' disappear. Moving it before the subtotal loop would change the sums. A Nothing
            ' result skips the removal; a non-null result whose M_ZaiKanjoKamoku table is empty
            ' would throw on index 0.
            Dim kariukeRows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("KamokuNaibuID = {0}", kariukeKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID)), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
            ' The filter names only KamokuNaibuID, so the account's rows are removed under every
            ' ID, including 50 and up and the rows added in the 999 loop.
            For i As Int32 = 0 To kariukeRows.Length - 1
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.RemoveC_ZaiShohizeiUchiwakeInfoRow(kariukeRows(i))
            Next
        End If
        ' The same rule and the same ordering apply to the KaribaraiShohizei account.
        Dim karibaraiKamokuData As ZaiKanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KaribaraiShohizei")
        If karibaraiKamokuData IsNot Nothing Then
            Dim karibaraiRows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = CType(ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.Select(String.Format("KamokuNaibuID = {0}", karibaraiKamokuData.M_ZaiKanjoKamoku(0).KamokuNaibuID)), CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow())
            For i As Int32 = 0 To karibaraiRows.Length - 1
                ShohizeiUchiwakeInfoDs.C_ZaiShohizeiUchiwakeInfo.RemoveC_ZaiShohizeiUchiwakeInfoRow(karibaraiRows(i))
            Next
        End If
        ' Released after both lookups. It is not used again in this method.
        kanjoKamokuLogic = Nothing

#Region "課税売上(消費税内訳ID=0)の課税標準額・消費税額"
        ' ShohizeiShoriHoho '2' or '3' takes the whole taxable amount back to net from an
        ' inclusive total; '0' or '1' treats net and inclusive amounts separately. DirectDebitKbn
        ' '0' leaves ZeikomiTorihikiFurikaeShohizei out, while '1' and '2' add it in. Any other
        ' value of either field leaves ID 0 without a base or a tax.
        If zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("2") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("3") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                ' Each rate is handled independently. GetTokuteiKazeiShiireGaku is called even for
                ' a rate that has no ID 0 row, before the row check.
                For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                    ' Computed per rate before the ID 0 row is read, and stored in
                    ' TokuteiKazeiShiire afterwards, replacing whatever that row held from the
                    ' subtotal sum. It is added to the base before the base is rounded down.
                    Dim tokuteiKazeiShiireGaku As Decimal = GetTokuteiKazeiShiireGaku(False, zeiritsuKbn, ShohizeiUchiwakeInfoDs, kazeiWariai, cmmKomonsakiInfoData, listIsReducedTax)
                    ' Only rows(0) receives the base and the tax. Any further rows returned for ID
                    ' 0 and this rate keep their values.
                    Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(0), zeiritsuKbn)
                    If rows.Length <> 0 Then
                        ' Net, tax and inclusive amounts are all divided out together as if
                        ' inclusive. Example at Zeiritsu 10: 1,000,000 + 100,000 + 1,100,000 =
                        ' 2,200,000, and × 100 / 110 = 2,000,000. With tokutei 0 and
                        ' NationalTexRate 7.8, the tax is 2,000,000 × 7.8 / 100 = 156,000.
                        rows(0).ZeinukiKingaku = RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku) * 100 / (rows(0).Zeiritsu + 100), 0)
                        ' Rounding to -3 drops everything below thousands: 2,000,450 becomes
                        ' 2,000,000.
                        rows(0).KazeiHyojungaku = RoundDown(rows(0).ZeinukiKingaku + tokuteiKazeiShiireGaku, -3)
                        rows(0).Shohizeigaku = RoundDown(rows(0).KazeiHyojungaku * (rows(0).NationalTexRate / 100), 0)
                        ' The row's summed TokuteiKazeiShiire is replaced here. TotalKingaku,
                        ' computed earlier in the row loop, still includes the old value.
                        rows(0).TokuteiKazeiShiire = tokuteiKazeiShiireGaku
                    End If
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                    Dim tokuteiKazeiShiireGaku As Decimal = GetTokuteiKazeiShiireGaku(False, zeiritsuKbn, ShohizeiUchiwakeInfoDs, kazeiWariai, cmmKomonsakiInfoData, listIsReducedTax)
                    Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(0), zeiritsuKbn)
                    If rows.Length <> 0 Then
                        ' FurikaeShohizei joins the divided-out sum. At Zeiritsu 10, 2,200,000
                        ' plus 110,000 gives 2,310,000 × 100 / 110 = 2,100,000.
                        rows(0).ZeinukiKingaku = RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei) * 100 / (rows(0).Zeiritsu + 100), 0)
                        rows(0).KazeiHyojungaku = RoundDown(rows(0).ZeinukiKingaku + tokuteiKazeiShiireGaku, -3)
                        rows(0).Shohizeigaku = RoundDown(rows(0).KazeiHyojungaku * (rows(0).NationalTexRate / 100), 0)
                        rows(0).TokuteiKazeiShiire = tokuteiKazeiShiireGaku
                    End If
                Next
            End If
        ElseIf zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("1") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                    Dim tokuteiKazeiShiireGaku As Decimal = GetTokuteiKazeiShiireGaku(False, zeiritsuKbn, ShohizeiUchiwakeInfoDs, kazeiWariai, cmmKomonsakiInfoData, listIsReducedTax)
                    Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(0), zeiritsuKbn)
                    If rows.Length <> 0 Then
                        ' When DateTo is on or before the date literal, ZeikomiTorihikiKingaku is
                        ' divided out at Zeiritsu + 100. For a later DateTo, it is added to the
                        ' base as it stands, and the tax is built from the recorded tax amounts
                        ' scaled by NationalTexRate / Zeiritsu. The base and the tax test the same
                        ' literal and must change together.
                        If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                            ' Example at Zeiritsu 10: net 500,000 and inclusive 550,000 give
                            ' 500,000 + 500,000 = 1,000,000.
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + RoundDown(rows(0).ZeikomiTorihikiKingaku * 100 / (rows(0).Zeiritsu + 100), 0)
                        Else
                            ' After the date literal, the inclusive amount is added as if it were
                            ' already net: 500,000 + 550,000 = 1,050,000.
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeikomiTorihikiKingaku
                        End If
                        ' The base is rounded down to thousands after tokutei is added: 1,000,450
                        ' becomes 1,000,000.
                        rows(0).KazeiHyojungaku = RoundDown(rows(0).ZeinukiKingaku + tokuteiKazeiShiireGaku, -3)
                        If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                            ' Tax on the net side is scaled from the recorded tax. The inclusive
                            ' side is recomputed from its net amount plus tokutei, rounded down,
                            ' then taxed. Example at Zeiritsu 10 and NationalTexRate 7.8:
                            ' ZeinukiTorihikiShohizei 100,000 gives 100,000 × 7.8 / 10 = 78,000.
                            rows(0).Shohizeigaku = RoundDown(rows(0).ZeinukiTorihikiShohizei * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0) + RoundDown(RoundDown(rows(0).ZeikomiTorihikiKingaku * 100 / (rows(0).Zeiritsu + 100) + tokuteiKazeiShiireGaku, -3) * (rows(0).NationalTexRate / 100), 0)
                        Else
                            ' Zeiritsu is a divisor here and in every NationalTexRate / Zeiritsu
                            ' term below. Decimal division by zero throws DivideByZeroException,
                            ' so every rate code in the list needs a non-zero Zeiritsu. Tokutei is
                            ' rounded down and taxed on its own.
                            rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0) + RoundDown(RoundDown(tokuteiKazeiShiireGaku, -3) * (rows(0).NationalTexRate / 100), 0)
                        End If
                        rows(0).TokuteiKazeiShiire = tokuteiKazeiShiireGaku
                    End If
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                    Dim tokuteiKazeiShiireGaku As Decimal = GetTokuteiKazeiShiireGaku(False, zeiritsuKbn, ShohizeiUchiwakeInfoDs, kazeiWariai, cmmKomonsakiInfoData, listIsReducedTax)
                    Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(0), zeiritsuKbn)
                    If rows.Length <> 0 Then
                        If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                            ' The same as the DirectDebitKbn '0' branch, except that
                            ' ZeikomiTorihikiFurikaeShohizei joins the inclusive amount before it
                            ' is divided out.
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + RoundDown((rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei) * 100 / (rows(0).Zeiritsu + 100), 0)
                        Else
                            ' The same as the DirectDebitKbn '0' case after the date literal. Here
                            ' FurikaeShohizei enters through the tax rather than the base.
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeikomiTorihikiKingaku
                        End If
                        rows(0).KazeiHyojungaku = RoundDown(rows(0).ZeinukiKingaku + tokuteiKazeiShiireGaku, -3)
                        If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                            ' Example at Zeiritsu 10 and NationalTexRate 7.8 with tokutei 0:
                            ' recorded tax 50,000 gives 39,000. Inclusive 440,000 plus Furikae
                            ' 110,000 gives 500,000, and × 7.8 / 100 = 39,000. That is 78,000 in
                            ' all.
                            rows(0).Shohizeigaku = RoundDown(rows(0).ZeinukiTorihikiShohizei * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0) + RoundDown(RoundDown((rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei) * 100 / (rows(0).Zeiritsu + 100) + tokuteiKazeiShiireGaku, -3) * (rows(0).NationalTexRate / 100), 0)
                        Else
                            ' Example at Zeiritsu 10 and 7.8: tax 50,000 plus Furikae 30,000 gives
                            ' 80,000 × 0.78 = 62,400, and the separately rounded tokutei part is
                            ' added on top.
                            rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0) + RoundDown(RoundDown(tokuteiKazeiShiireGaku, -3) * (rows(0).NationalTexRate / 100), 0)
                        End If
                        rows(0).TokuteiKazeiShiire = tokuteiKazeiShiireGaku
                    End If
                Next
            End If
        End If
#End Region

#Region "消費税内訳ID=2,6,7の消費税額"
        ' The method grouping differs from the ID 0 region: here '1' and '2' divide the whole
        ' amount out, and '0' and '3' split by date. IDs 2, 6 and 7 get only ZeinukiKingaku and
        ' Shohizeigaku; KazeiHyojungaku is not set.
        If zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("2") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                ' ID 2 is the line that received negated ZeigaiTorihiki and HiKazeiShiire from the
                ' 999 rows, but neither column enters these sums.
                For Each uchiwakeID As Integer In {2, 6, 7}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku
                            ' Example at Zeiritsu 10 and NationalTexRate 7.8: 1,100,000 × 7.8 /
                            ' 110 = 78,000. ZeinukiKingaku here is the plain sum and is not
                            ' divided out.
                            rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0)
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                For Each uchiwakeID As Integer In {2, 6, 7}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            ' FurikaeShohizei is included both in ZeinukiKingaku and in the amount
                            ' the tax is taken from.
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                            ' Example: 1,000,000 + 100,000 plus Furikae 100,000 at Zeiritsu 10 and
                            ' 7.8 gives 1,200,000 × 7.8 / 110 = 85,090.9, rounded down to 85,090.
                            rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0)
                        End If
                    Next
                Next
            End If
        ElseIf zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("3") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                For Each uchiwakeID As Integer In {2, 6, 7}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            ' Up to the date literal, net-side tax is scaled by NationalTexRate /
                            ' Zeiritsu and the inclusive amount is divided out. After it, tax
                            ' comes only from the recorded tax amounts, so ZeinukiTorihikiKingaku
                            ' and ZeikomiTorihikiKingaku no longer affect Shohizeigaku.
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                ' In this branch FurikaeShohizei is left out of both
                                ' ZeinukiKingaku and the tax.
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku
                                ' Example at Zeiritsu 10 and 7.8: recorded tax 10,000 gives 7,800,
                                ' and inclusive 110,000 gives 110,000 × 7.8 / 110 = 7,800, so
                                ' 15,600 in all.
                                rows(0).Shohizeigaku = RoundDown(rows(0).ZeinukiTorihikiShohizei * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0) + RoundDown(rows(0).ZeikomiTorihikiKingaku * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0)
                            Else
                                ' After the date literal, ZeinukiKingaku includes FurikaeShohizei
                                ' even under DirectDebitKbn '0'.
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                ' Example: tax 10,000 plus Furikae 5,000 at 10 and 7.8 gives
                                ' 15,000 × 0.78 = 11,700.
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                For Each uchiwakeID As Integer In {2, 6, 7}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                ' The same as the DirectDebitKbn '0' branch, except that
                                ' FurikaeShohizei joins the inclusive amount before it is divided
                                ' out.
                                rows(0).Shohizeigaku = RoundDown(rows(0).ZeinukiTorihikiShohizei * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0) + RoundDown((rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0)
                            Else
                                ' After the date literal, DirectDebitKbn '0' and '1' or '2'
                                ' produce identical figures for these IDs.
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            End If
        End If
#End Region

#Region "消費税内訳ID=8,9の消費税額(80%)"
        ' For the 80% lines, the full tax is rounded down first, then multiplied by 0.8 and
        ' rounded down again. Example: 1,100,000 × 7.8 / 110 = 78,000, and × 0.8 = 62,400. In the
        ' '0' and '3' branches below no factor is applied, and the tax comes from recorded tax
        ' amounts.
        If zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("2") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                For Each uchiwakeID As Integer In {8, 9}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku
                            ' The second rounding matters off round numbers: 1,099,999 × 7.8 / 110
                            ' = 77,999.9, which is rounded to 77,999, and × 0.8 = 62,399.2 becomes
                            ' 62,399.
                            rows(0).Shohizeigaku = RoundDown(RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0) * 0.8D, 0)
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                ' With DirectDebitKbn '2', the household step may already have replaced
                ' FurikaeShohizei and ZeikomiTorihikiKingaku on these rows. Those recomputed
                ' values are the ones used here.
                For Each uchiwakeID As Integer In {8, 9}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                            ' The '1' and '2' version adds FurikaeShohizei before the first
                            ' rounding.
                            rows(0).Shohizeigaku = RoundDown(RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0) * 0.8D, 0)
                        End If
                    Next
                Next
            End If
        ElseIf zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("3") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                For Each uchiwakeID As Integer In {8, 9}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            ' In the '0' and '3' branches, both sides of this date test compute
                            ' the same figures, so DateTo does not change the result for IDs 8 and
                            ' 9.
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                ' Example: recorded tax 20,000 plus Furikae 0 at Zeiritsu 10 and
                                ' 7.8 gives 15,600, with no 0.8 factor.
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            Else
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                ' This branch repeats the DirectDebitKbn '0' formulas exactly.
                For Each uchiwakeID As Integer In {8, 9}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            Else
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            End If
        End If
#End Region

#Region "消費税内訳ID=12,13の消費税額(70%)"
        ' 70%: 78,000 × 0.7 = 54,600. The second member of the pair is KessanTsuki, the same value
        ' used in the sorting calls at the top.
        If zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("2") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                For Each uchiwakeID As Integer In {12, KessanTsuki}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku
                            ' Example: 1,100,000 × 7.8 / 110 = 78,000, then × 0.7 = 54,600. From
                            ' 77,999, × 0.7 = 54,599.3 becomes 54,599.
                            rows(0).Shohizeigaku = RoundDown(RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0) * 0.7D, 0)
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                For Each uchiwakeID As Integer In {12, KessanTsuki}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                            rows(0).Shohizeigaku = RoundDown(RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0) * 0.7D, 0)
                        End If
                    Next
                Next
            End If
        ElseIf zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("3") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                For Each uchiwakeID As Integer In {12, KessanTsuki}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            ' As for IDs 8 and 9, both sides of the date test compute the same
                            ' figures here.
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            Else
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                ' Same formulas as the DirectDebitKbn '0' branch of this region.
                For Each uchiwakeID As Integer In {12, KessanTsuki}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            Else
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            End If
        End If
#End Region

#Region "消費税内訳ID=10,11の消費税額(50%)"
        ' 50%: 78,000 × 0.5 = 39,000. The second rounding matters on odd amounts: 77,999 × 0.5 =
        ' 38,999.5 becomes 38,999.
        If zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("2") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                ' The 50% factor and its second rounding apply only to ShohizeiShoriHoho '1' and
                ' '2'.
                For Each uchiwakeID As Integer In {10, 11}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku
                            rows(0).Shohizeigaku = RoundDown(RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0) * 0.5D, 0)
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                For Each uchiwakeID As Integer In {10, 11}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                            rows(0).Shohizeigaku = RoundDown(RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0) * 0.5D, 0)
                        End If
                    Next
                Next
            End If
        ElseIf zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("3") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                For Each uchiwakeID As Integer In {10, 11}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                ' Example: recorded tax 10,000 at Zeiritsu 10 and 7.8 gives 7,800,
                                ' with no 0.5 factor.
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            Else
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                For Each uchiwakeID As Integer In {10, 11}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            Else
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            End If
        End If
#End Region

#Region "消費税内訳ID=14,15の消費税額(30%)"
        ' 30%: 78,000 × 0.3 = 23,400.
        If zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("2") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                For Each uchiwakeID As Integer In {14, 15}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku
                            ' Example: 77,999 × 0.3 = 23,399.7 becomes 23,399 after the second
                            ' rounding.
                            rows(0).Shohizeigaku = RoundDown(RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0) * 0.3D, 0)
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                For Each uchiwakeID As Integer In {14, 15}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                            rows(0).Shohizeigaku = RoundDown(RoundDown((rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei) * rows(0).NationalTexRate / (100 + rows(0).Zeiritsu), 0) * 0.3D, 0)
                        End If
                    Next
                Next
            End If
        ElseIf zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("0") OrElse zaiDivideJudgementDataRow.ShohizeiShoriHoho.Equals("3") Then
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("0") Then
                For Each uchiwakeID As Integer In {14, 15}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            ' Both date branches match, as in the other factor regions.
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            Else
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            ElseIf zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("1") OrElse zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn.Equals("2") Then
                ' Same formulas as the DirectDebitKbn '0' branch of this region.
                For Each uchiwakeID As Integer In {14, 15}
                    For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
                        Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(uchiwakeID), zeiritsuKbn)
                        If rows.Length <> 0 Then
                            If #9/30/2023# >= zaiDivideJudgementDataRow.DateTo Then
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            Else
                                rows(0).ZeinukiKingaku = rows(0).ZeinukiTorihikiKingaku + rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiKingaku + rows(0).ZeikomiTorihikiFurikaeShohizei
                                rows(0).Shohizeigaku = RoundDown((rows(0).ZeinukiTorihikiShohizei + rows(0).ZeikomiTorihikiFurikaeShohizei) * (rows(0).NationalTexRate / rows(0).Zeiritsu), 0)
                            End If
                        End If
                    Next
                Next
            End If
        End If
#End Region

#Region "課税仕入等の消費税額"
        ' kazeiShiireInfo is the dataset inside outputData, so every row added below goes straight
        ' into the result.
        Dim kazeiShiireInfo As CZaiKazeiShiireKamotsuInfoData = outputData.CZaiKazeiShiireKamotsuInfoData
        ' Per-rate running totals of deductible tax for the Kazei, HiKazei and plain columns,
        ' feeding the ShiireKamotsuKbn 9 rows. Each is seeded with 0 for every rate code so the +=
        ' below never meets a missing key; only keys from the rate list are used.
        Dim SumShohizeiPercentKazei As New Dictionary(Of String, Decimal)
        Dim SumShohizeiPercentHiKazei As New Dictionary(Of String, Decimal)
        Dim SumShohizeiKani As New Dictionary(Of String, Decimal)

        ' The keys come from the same list that every purchase loop walks, so the += lookups by
        ' zeiritsuKbn below never miss.
        For Each ZeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            SumShohizeiPercentKazei.Add(ZeiritsuKbn, 0)
            SumShohizeiPercentHiKazei.Add(ZeiritsuKbn, 0)
            SumShohizeiKani.Add(ZeiritsuKbn, 0)
        Next

        '仕入貨物区分=0
        Dim result50 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID2Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(50), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' IDs 50, 51 and 52 feed ShiireKamotsuKbn 0 in the Kazei, HiKazei and plain columns. The
        ' results are keyed by rate code, and the ContainsKey checks below handle any rate a
        ' result leaves out.
        Dim result51 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID2Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(51), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result52 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID2Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(52), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            ' One row per rate code is added even when no result exists for it, leaving that row's
            ' amount columns at their defaults.
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 0
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            ' The three rate dictionaries hold every code in the list, so these lookups never
            ' miss.
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result50.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result50(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result50(zeiritsuKbn).Zeigaku
                ' Every Zeigaku added to SumShohizeiPercentKazei reaches the ShiireKamotsuKbn 9
                ' row as KojoShohizeigakuKazei.
                SumShohizeiPercentKazei(zeiritsuKbn) += result50(zeiritsuKbn).Zeigaku
            End If
            If result51.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result51(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result51(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result51(zeiritsuKbn).Zeigaku
            End If
            If result52.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result52(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result52(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result52(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=1
        Dim result53 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID3Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(53), shohizeiJyushinggouSansyutsu)
        ' Tax from IDs 80, 81 and 82 is added on top of the ID 53, 54 and 55 results for the same
        ' rate. Where ID 53 gave no result, a new entry with Zeinuki 0 holds the ID 80 tax alone.
        ' Only rows(0) is read.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            ' Only ID 80's ZeinukiTorihikiShohizei is added, and its ZeinukiTorihikiKingaku does
            ' not enter Zeinuki. Example: an ID 53 Zeigaku of 3,000 and an ID 80 tax of 500 give
            ' 3,500.
            Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(80), zeiritsuKbn)
            If rows.Length <> 0 Then
                If result53.ContainsKey(zeiritsuKbn) Then
                    Dim result As ZeinukiResult = result53(zeiritsuKbn)
                    result.Zeigaku += rows(0).ZeinukiTorihikiShohizei
                    ' The value is written back to the dictionary so the change holds even if
                    ' ZeinukiResult is a value type, because the local variable would then be a
                    ' copy.
                    result53(zeiritsuKbn) = result
                Else
                    ' A new entry adds the rate to result53, so the kamotsu row below fills its
                    ' Kazei columns with Zeinuki 0 and the ID 80 tax.
                    result53.Add(zeiritsuKbn, New ZeinukiResult() With {.Zeinuki = 0, .Zeigaku = rows(0).ZeinukiTorihikiShohizei})
                End If
            End If
        Next
        ' ShohizeiUchiwakeID3Sanshutsu is called without zaiDivideJudgementDataRow, unlike the ID2
        ' helper used for kinds 0, 2 and 3.
        Dim result54 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID3Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(54), shohizeiJyushinggouSansyutsu)
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            ' Second pairing: the ID 81 tax is added onto the ID 54 result for the same rate.
            Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(81), zeiritsuKbn)
            If rows.Length <> 0 Then
                If result54.ContainsKey(zeiritsuKbn) Then
                    Dim result As ZeinukiResult = result54(zeiritsuKbn)
                    result.Zeigaku += rows(0).ZeinukiTorihikiShohizei
                    result54(zeiritsuKbn) = result
                Else
                    result54.Add(zeiritsuKbn, New ZeinukiResult() With {.Zeinuki = 0, .Zeigaku = rows(0).ZeinukiTorihikiShohizei})
                End If
            End If
        Next
        ' Third pairing: the ID 82 tax is added onto the ID 55 result.
        Dim result55 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID3Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(55), shohizeiJyushinggouSansyutsu)
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim rows As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow() = SelectShohizeiUchiwakeRow(ShohizeiUchiwakeInfoDs, CStr(82), zeiritsuKbn)
            If rows.Length <> 0 Then
                If result55.ContainsKey(zeiritsuKbn) Then
                    Dim result As ZeinukiResult = result55(zeiritsuKbn)
                    result.Zeigaku += rows(0).ZeinukiTorihikiShohizei
                    result55(zeiritsuKbn) = result
                Else
                    result55.Add(zeiritsuKbn, New ZeinukiResult() With {.Zeinuki = 0, .Zeigaku = rows(0).ZeinukiTorihikiShohizei})
                End If
            End If
        Next
        ' The ShiireKamotsuKbn 1 rows are built only after all three result maps are complete, so
        ' the ID 80 to 82 tax is already inside them.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 1
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result53.ContainsKey(zeiritsuKbn) Then
                ' For ShiireKamotsuKbn 1, Zeinuki goes into the ZeinukiTorihikiKingaku columns,
                ' not the Zeikomi columns used for kinds 0, 2 and 3.
                kamotsuRow.ZeinukiTorihikiKingakuKazei = result53(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result53(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result53(zeiritsuKbn).Zeigaku
            End If
            If result54.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeinukiTorihikiKingakuHiKazei = result54(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result54(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result54(zeiritsuKbn).Zeigaku
            End If
            If result55.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeinukiTorihikiKingaku = result55(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result55(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result55(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=2
        Dim result56 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID2Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(56), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result57 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID2Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(57), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result58 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID2Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(58), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' Same layout as ShiireKamotsuKbn 0, with IDs 56, 57 and 58.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 2
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result56.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result56(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result56(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result56(zeiritsuKbn).Zeigaku
            End If
            If result57.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result57(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result57(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result57(zeiritsuKbn).Zeigaku
            End If
            If result58.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result58(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result58(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result58(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=3
        Dim result59 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID2Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(59), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result60 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID2Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(60), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result61 As Dictionary(Of String, ZeinukiResult) = ShohizeiUchiwakeID2Sanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(61), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' Same layout again, with IDs 59, 60 and 61 for ShiireKamotsuKbn 3.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 3
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result59.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result59(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result59(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result59(zeiritsuKbn).Zeigaku
            End If
            If result60.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result60(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result60(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result60(zeiritsuKbn).Zeigaku
            End If
            If result61.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result61(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result61(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result61(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=4,5 支払対価の額と消費税額
        For Each shiireKbn As Integer In New ZaiShConst.ShiireKamotsuKbn() {ZaiShConst.ShiireKamotsuKbn.ShiharaiTaikaTento, ZaiShConst.ShiireKamotsuKbn.ShiharaiTaikaChukai}
            ' ShiireKamotsuKbn 4 and 5 go through SetShiharaitaikaAndShohizei, with column names
            ' passed as strings that must match the kamotsu table's columns exactly. The Sum
            ' dictionaries are locals that are not passed in, so these rows add nothing to the
            ' ShiireKamotsuKbn 9 totals. ShiharaiTaikaTento pairs with IDs 62, 63 and 64, and
            ' ShiharaiTaikaChukai with 65, 66 and 67.
            Dim uchiwakeID As Integer = If(shiireKbn = ZaiShConst.ShiireKamotsuKbn.ShiharaiTaikaTento, 62, 65)
            ' Each call walks every rate code, and this first loop creates the ShiireKamotsuKbn 4
            ' and 5 rows. The two loops below find those rows and fill other columns.
            SetShiharaitaikaAndShohizei(shiireKbn, uchiwakeID, "ShiharaiTaikagakuKazei", "ShohizeigakutoKazei", shohizeiJyushinggouSansyutsu, listZeiritsu, listNationalTexRate, listIsReducedTax, kazeiShiireInfo, ShohizeiUchiwakeInfoDs)
        Next
        For Each shiireKbn As Integer In New ZaiShConst.ShiireKamotsuKbn() {ZaiShConst.ShiireKamotsuKbn.ShiharaiTaikaTento, ZaiShConst.ShiireKamotsuKbn.ShiharaiTaikaChukai}
            ' Second column pair, HiKazei, from IDs 63 and 66 onto the rows made by the first
            ' loop.
            Dim uchiwakeID As Integer = If(shiireKbn = ZaiShConst.ShiireKamotsuKbn.ShiharaiTaikaTento, 63, 66)
            SetShiharaitaikaAndShohizei(shiireKbn, uchiwakeID, "ShiharaiTaikagakuHiKazei", "ShohizeigakutoHiKazei", shohizeiJyushinggouSansyutsu, listZeiritsu, listNationalTexRate, listIsReducedTax, kazeiShiireInfo, ShohizeiUchiwakeInfoDs)
        Next
        For Each shiireKbn As Integer In New ZaiShConst.ShiireKamotsuKbn() {ZaiShConst.ShiireKamotsuKbn.ShiharaiTaikaTento, ZaiShConst.ShiireKamotsuKbn.ShiharaiTaikaChukai}
            ' Third column pair, the plain columns, from IDs 64 and 67.
            Dim uchiwakeID As Integer = If(shiireKbn = ZaiShConst.ShiireKamotsuKbn.ShiharaiTaikaTento, 64, 67)
            SetShiharaitaikaAndShohizei(shiireKbn, uchiwakeID, "ShiharaiTaikagaku", "Shohizeigakuto", shohizeiJyushinggouSansyutsu, listZeiritsu, listNationalTexRate, listIsReducedTax, kazeiShiireInfo, ShohizeiUchiwakeInfoDs)
        Next

        '仕入貨物区分=11 経過措置
        Dim result86 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(86), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result87 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(87), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result88 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(88), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' Built the same way as the earlier kinds, with IDs 86, 87 and 88 in the Kazei, HiKazei
        ' and plain columns.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 11
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result86.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result86(zeiritsuKbn).Zeinuki
                ' These amounts also feed the ShiireKamotsuKbn 9 sums, like those of kinds 0 to 3.
                kamotsuRow.ShohizeigakutoKazei = result86(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result86(zeiritsuKbn).Zeigaku
            End If
            If result87.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result87(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result87(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result87(zeiritsuKbn).Zeigaku
            End If
            If result88.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result88(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result88(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result88(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=12 経過措置
        Dim result89 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(89), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result90 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(90), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result91 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(91), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' IDs 89, 90 and 91 fill the three column pairs for ShiireKamotsuKbn 12.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 12
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result89.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result89(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result89(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result89(zeiritsuKbn).Zeigaku
            End If
            If result90.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result90(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result90(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result90(zeiritsuKbn).Zeigaku
            End If
            If result91.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result91(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result91(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result91(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=15 経過措置
        Dim result98 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(98), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result99 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(99), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result100 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(100), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' The kinds are appended in the order 11, 12, 15, 16, the KessanTsuki kind, 14, 17 and 18,
        ' so table order does not follow the kind number.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 15
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result98.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result98(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result98(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result98(zeiritsuKbn).Zeigaku
            End If
            If result99.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result99(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result99(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result99(zeiritsuKbn).Zeigaku
            End If
            If result100.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result100(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result100(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result100(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=16 経過措置
        Dim result101 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(101), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result102 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(102), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result103 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(103), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' IDs 101, 102 and 103 fill the three column pairs for ShiireKamotsuKbn 16.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 16
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result101.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result101(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result101(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result101(zeiritsuKbn).Zeigaku
            End If
            If result102.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result102(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result102(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result102(zeiritsuKbn).Zeigaku
            End If
            If result103.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result103(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result103(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result103(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=13 経過措置
        Dim result92 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(92), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result93 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(93), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result94 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(94), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' IDs 92, 93 and 94 supply this kind.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            ' ShiireKamotsuKbn is set from KessanTsuki here, the same name used as a breakdown ID
            ' elsewhere in this method. The other kinds are set from literals.
            kamotsuRow.ShiireKamotsuKbn = KessanTsuki
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result92.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result92(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result92(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result92(zeiritsuKbn).Zeigaku
            End If
            If result93.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result93(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result93(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result93(zeiritsuKbn).Zeigaku
            End If
            If result94.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result94(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result94(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result94(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=14 経過措置
        Dim result95 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(95), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result96 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(96), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result97 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(97), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' IDs 95, 96 and 97 fill ShiireKamotsuKbn 14.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 14
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result95.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result95(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result95(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result95(zeiritsuKbn).Zeigaku
            End If
            If result96.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result96(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result96(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result96(zeiritsuKbn).Zeigaku
            End If
            If result97.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result97(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result97(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result97(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=17 経過措置
        Dim result104 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(104), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result105 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(105), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result106 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(106), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' IDs 104, 105 and 106 fill ShiireKamotsuKbn 17.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 17
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result104.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result104(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result104(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result104(zeiritsuKbn).Zeigaku
            End If
            If result105.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result105(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result105(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result105(zeiritsuKbn).Zeigaku
            End If
            If result106.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result106(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result106(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result106(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=18 経過措置
        Dim result107 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(107), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result108 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(108), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        Dim result109 As Dictionary(Of String, ZeinukiResult) = ShohizeiKeikasochiSanshutsu(zaiBasicInfoData, ShohizeiUchiwakeInfoDs, CStr(109), shohizeiJyushinggouSansyutsu, zaiDivideJudgementDataRow)
        ' IDs 107, 108 and 109 fill ShiireKamotsuKbn 18.
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 18
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            If result107.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuKazei = result107(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoKazei = result107(zeiritsuKbn).Zeigaku
                SumShohizeiPercentKazei(zeiritsuKbn) += result107(zeiritsuKbn).Zeigaku
            End If
            If result108.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingakuHiKazei = result108(zeiritsuKbn).Zeinuki
                kamotsuRow.ShohizeigakutoHiKazei = result108(zeiritsuKbn).Zeigaku
                SumShohizeiPercentHiKazei(zeiritsuKbn) += result108(zeiritsuKbn).Zeigaku
            End If
            If result109.ContainsKey(zeiritsuKbn) Then
                kamotsuRow.ZeikomiTorihikiKingaku = result109(zeiritsuKbn).Zeinuki
                kamotsuRow.Shohizeigakuto = result109(zeiritsuKbn).Zeigaku
                SumShohizeiKani(zeiritsuKbn) += result109(zeiritsuKbn).Zeigaku
            End If
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next

        '仕入貨物区分=9 控除対象消費税額の合計
        For Each zeiritsuKbn As String In shohizeiJyushinggouSansyutsu
            ' Added after every kind above, so each Sum holds its final value, with one row per
            ' rate code. RecalcKojoShohizeigaku reads these rows by GyoKbn 0, ShiireKamotsuKbn 9
            ' and rate, and indexes its result with (0).
            Dim kamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow = kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow()
            kamotsuRow.GyoKbn = 0
            kamotsuRow.ShiireKamotsuKbn = 9
            kamotsuRow.ZeiritsuKbn = zeiritsuKbn
            kamotsuRow.Zeiritsu = listZeiritsu(zeiritsuKbn)
            kamotsuRow.NationalTexRate = listNationalTexRate(zeiritsuKbn)
            kamotsuRow.IsReducedTax = listIsReducedTax(zeiritsuKbn)
            ' Example: Zeigaku 3,000 from kind 0 and 500 from kind 11 for one rate give
            ' KojoShohizeigakuKazei 3,500.
            kamotsuRow.KojoShohizeigakuKazei = SumShohizeiPercentKazei(zeiritsuKbn)
            kamotsuRow.KojoShohizeigakuHiKazei = SumShohizeiPercentHiKazei(zeiritsuKbn)
            kamotsuRow.KojoShohizeigaku = SumShohizeiKani(zeiritsuKbn)
            kazeiShiireInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(kamotsuRow)
        Next
#End Region

        'フッター行の設定
        Dim hiKazeiUriageTotal As Decimal = hiKazeiUriageGokei + RoundDown(yukashokenJyotoGokei * 0.05D, 0)
        ' Footers are set for IDs 0, 2 and 6 to 15; IDs 1, 3, 4 and 5 get none.
        For footerID As Integer = 0 To 15
            ' footerID 1 and 3 fall into empty Case branches, and 4 and 5 are filtered out by the
            ' If inside Case Else.
            Select Case footerID
                Case 1
                Case 3
                Case Else
                    If footerID <> 4 AndAlso footerID <> 5 Then
                        ' SetFooter reads only the GyoKbn 1 rows built above. Example:
                        ' hiKazeiUriageGokei 100,000 and yukashokenJyotoGokei 1,000,000 give
                        ' hiKazeiUriageTotal 150,000. That figure becomes a footer's HiKazeiUriage
                        ' whenever that ID's subtotal sum is non-zero.
                        SetFooter(footerID, ShohizeiUchiwakeInfoDs, hiKazeiUriageTotal)
                    End If
            End Select
        Next

        ' The working dataset, now with the 999 rows gone and the subtotals added, becomes part of
        ' the result.
        outputData.CZaiShohizeiUchiwakeInfoData.Add(ShohizeiUchiwakeInfoDs)
        ' The kamotsu rows were written into outputData directly, so at the return both result
        ' parts are in place.
        Return outputData
    End Function

#End Region

End Class
