' Computes one row of consumption-tax figures for the VR051 report from voucher totals that are
' already aggregated by aggregation column, tax-category code and rate category. The sales method
' ("1" to "3") and the purchase method ("4" to "6") are chosen first from ShohizeiShoriHoho and
' DateTo, and every later block branches on one of them. The early blocks read totals into arrays
' through TotalShohizeiDenpyoCalc, while the later blocks pass comma lists of codes to
' DenpyoCalcMap. Each block uses a divisor, a percent and a multiplier taken from the VR051 arrays
' by category index. Some Fhyo1 tax fields read base fields set earlier on the same row, so block
' order matters.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "分割判定計算用データを作成する"
    ''' <summary>
    ''' VR051計算処理データを取得する
    ''' </summary>
    ''' <param name="userContext">COM一般クラス（ユーザーコンテキスト）</param>
    ''' <param name="totalShohizeiDenpyoKeKKaInfoData">App.全消費税伝票の決算計算結果情報</param>
    ''' <param name="zaiDivideJudgementData">C_ZaiDivideJudgement RowData</param>
    ''' <returns>V051計算処理データ</returns>
    ''' <remarks></remarks>
    Public Function DivideVR051Calc(ByVal userContext As UserContextData, _
                                    ByVal totalShohizeiDenpyoKeKKaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                    ByVal zaiDivideJudgementData As CZaiDivideJudgementData.C_ZaiDivideJudgementRow) _
                                    As CZaiDivideVR051CalcData

        ' Builds one VR051 result row from aggregated voucher totals. The sales side is split
        ' into methods "1" to "3" and the purchase side into "4" to "6". ZeirigakuKeisanBunbo
        ' is reloaded per category before use. Decimal division by zero throws
        ' DivideByZeroException, so every category's divisor must be non-zero. Returns are
        ' divided under all three sales methods, so none of them avoids the division.
        Dim ZeirigakuKeisanBunbo As Decimal = 0                 '税額計算を行うための分母
        ' Each call creates its own dataset, so no row from an earlier call can appear in this
        ' result. The row built below is attached to it only after every field has been set.
        Dim vr051CalcData As CZaiDivideVR051CalcData = New CZaiDivideVR051CalcData() 'VR051計算データ
        ' Starts empty, but the If chain below overwrites it before any block compares it. The
        ' empty value therefore never reaches a formula.
        Dim ZeiHoho As String = String.Empty                    '売上側の計算区分（1、2、3）
        ' As with ZeiHoho, the empty starting value is replaced before the first purchase block
        ' compares it with "4", "5" or "6".
        Dim ShiireZeiHoho As String = String.Empty              '仕入側の計算区分（4、5、6）
        ' Receives the row from NewC_ZaiDivideVR051CalcRow. Until AddC_ZaiDivideVR051CalcRow runs,
        ' the row belongs to no table, so values written through the With block do not show in
        ' vr051CalcData yet.
        Dim vr051CalcRowData As CZaiDivideVR051CalcData.C_ZaiDivideVR051CalcRow 'VR051計算データ1行分
        ' Purchase-side amounts are multiplied by this before dividing by
        ' ZeirigakuKeisanBunbo, whereas sales-side amounts are multiplied by 100. In the Fhyo1
        ' tax lines it becomes a rate through × 0.01, so 10 would give 0.1.
        Dim ZeiritsuPercent As Decimal = 0                      '税率のパーセント値
        ' A multiplier applied directly to column C and E amounts. On the purchase side it is
        ' used for categories 2, 3 and 4; category 0 adds those amounts unscaled and category
        ' 1 uses 0.8 instead. In the sales _Add lines it is used for categories 1 to 4.
        Dim ZeirigakuKeisanBunshi As Decimal = 0                '税額計算を行うための分子
        ' Set explicitly before every block. The lookups that follow read it, so it has to be
        ' assigned first.
        Dim fi As Integer = 0                                   '税率区分のインデックス
        ' The rate-category key passed to DenpyoCalcMap, reloaded together with fi in each
        ' block.
        Dim zeiritsuKubun As String = String.Empty              '税率区分

        ' The first index is the position in ZeiritsuKubunListVR051. The second is the
        ' aggregation column: 0 = "A", 1 = "B", 2 = "C", 3 = "D" (the purchase arrays use 4 =
        ' "E"). A bound of 5 gives six slots in each dimension.
        Dim vr051_KazeiUriage(5, 5) As Decimal                  '課税売上
        ' Filled for columns A to D like the sales totals. Every formula below takes returns
        ' as RoundDown((A + B + C) × 100 / divisor) under all three sales methods, including
        ' "3", where sales themselves are not divided.
        Dim vr051_UriageTaikaHenkan(5, 5) As Decimal            '売上対価の返還等

        ' The sales-side method is fixed here, and every sales block below branches only on
        ' "1", "2" or "3". ShohizeiShoriHoho "2" or "3" always selects "2". Any other value,
        ' including "1", falls through to the test on DateTo.
        If zaiDivideJudgementData.ShohizeiShoriHoho.Equals("2") OrElse zaiDivideJudgementData.ShohizeiShoriHoho.Equals("3") Then
            ' Under "2", every sales formula sums columns A, B and C before scaling by 100 /
            ' divisor. The Fhyo1 tax lines then reuse the stored base fields instead of
            ' recomputing them from codes.
            ZeiHoho = "2"
        ElseIf zaiDivideJudgementData.DateTo < #10/1/2023# Then
            ' A DateTo before the cutoff date literal selects "1"; a DateTo on or after it
            ' selects "3". Every path assigns one of the three codes, so each If chain below
            ' always sets its field even though none has an Else.
            ZeiHoho = "1"
        Else
            ' Under "3", sales columns B and D are taken as they stand. The plain Fhyo1 tax fields
            ' are set to 0, and the tax is carried by the matching _Add fields.
            ZeiHoho = "3"
        End If

        ' The purchase side is decided separately from the sales side. ShohizeiShoriHoho "1"
        ' or "2" selects "5". So "2" pairs sales method "2" with purchase method "5", while
        ' "3" pairs sales method "2" with a date-based purchase method.
        If zaiDivideJudgementData.ShohizeiShoriHoho.Equals("1") OrElse zaiDivideJudgementData.ShohizeiShoriHoho.Equals("2") Then
            ' Under "5", purchases and returns each sum columns A, B and C before the rate is
            ' applied. The Kingaku12 lines are computed from the 80 and 50 groups instead of being
            ' forced to 0.
            ShiireZeiHoho = "5"
        ElseIf zaiDivideJudgementData.DateTo < #10/1/2023# Then
            ' Uses the same cutoff as the sales side: before it gives "4", on or after it
            ' gives "6". ShiireZeiHoho therefore always holds "4", "5" or "6", which the
            ' purchase blocks rely on since none of them has an Else.
            ShiireZeiHoho = "4"
        Else
            ' Under "6", purchase formulas read columns C and E only. With the sales test above,
            ' ShohizeiShoriHoho "1" gives sales "1" or "3" with purchase "5", and any code other
            ' than "1", "2" or "3" gives "1" with "4", or "3" with "6", depending on DateTo.
            ShiireZeiHoho = "6"
        End If

        ' Fills only as many rows as the list has entries; further rows stay 0. The blocks
        ' below index categories 0 to 4 directly, including ZeiritsuKubunListVR051(fi), so the
        ' list must hold at least five categories. The array bounds allow no more than six.
        For i = 0 To ZeiritsuKubunListVR051.Count - 1
            ' Each call returns one total for one aggregation column, one tax-category group
            ' and one rate category. The four columns are kept apart so each sales method can
            ' combine them in its own way.
            vr051_KazeiUriage(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunListVR051(i))
            ' Column B of the taxable-sales group is read by all three sales methods. Method "1"
            ' adds it unscaled after column A is scaled, "2" puts it into the A+B+C sum, and "3"
            ' adds it to D.
            vr051_KazeiUriage(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunListVR051(i))
            ' Column C is read only by method "2", where it joins A and B in one sum before the
            ' 100 / divisor scaling.
            vr051_KazeiUriage(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunListVR051(i))
            ' Column D is read only by method "3", which adds it to column B without any scaling.
            vr051_KazeiUriage(i, 3) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("D"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunListVR051(i))
            ' Sales returns use their own tax-category group, which is separate from the
            ' purchase returns group read at 393.
            vr051_UriageTaikaHenkan(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunListVR051(i))
            ' Returns columns A, B and C are summed together under every sales method, so a
            ' category's returns always go through a single RoundDown.
            vr051_UriageTaikaHenkan(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunListVR051(i))
            ' Column B of returns enters the same three-column sum, so a change here moves the
            ' returns deduction under methods "1", "2" and "3" alike.
            vr051_UriageTaikaHenkan(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunListVR051(i))
            vr051_UriageTaikaHenkan(i, 3) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("D"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunListVR051(i))
        Next

        ' One row is built here and added only at the end. The dataset is new, so it returns
        ' exactly one row per call.
        vr051CalcRowData = vr051CalcData.C_ZaiDivideVR051Calc.NewC_ZaiDivideVR051CalcRow 'VR051計算データ1行分

        ' Every field is set inside this With block. Before each block, ZeirigakuKeisanBunbo,
        ' ZeiritsuPercent, ZeirigakuKeisanBunshi and zeiritsuKubun are reloaded for that
        ' block's category. A block moved or copied without its reload lines silently uses the
        ' previous block's category.
        With vr051CalcRowData

            '------------------------------------------------------
            ' 壱の計算
            '------------------------------------------------------
            ' Ａ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(0)
            ' Sales method "1" scales column A by 100 / divisor and truncates, then adds
            ' column B unchanged; C and D do not contribute. With a divisor of 110: A = 11,050
            ' gives 10,045 (10,045.45), and with B = 2,000 the result is 12,045.
            If ZeiHoho.Equals("1") Then
                ' For category 0, the method "1" value is built the same way in Fhyo4_2Kingaku1_1A
                ' and in the sales part of Kazeiuriagewariai_Kazeiuriagedaka_Kbn1. Those fields
                ' agree before returns are taken off.
                .Fhyo4_2Kingaku1A = Math.RoundDown(vr051_KazeiUriage(0, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                  + vr051_KazeiUriage(0, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' Method "2" sums A, B and C, then assigns the quotient without RoundDown, so
                ' this field can carry a fraction. Fhyo4_2Kingaku1_1A below truncates the same
                ' quotient. With a divisor of 110, a sum of 1,000 gives 909.0909… here and 909
                ' there.
                .Fhyo4_2Kingaku1A = (vr051_KazeiUriage(0, 0) _
                                   + vr051_KazeiUriage(0, 1) _
                                   + vr051_KazeiUriage(0, 2)) * 100 / ZeirigakuKeisanBunbo
            ElseIf ZeiHoho.Equals("3") Then
                ' Method "3" adds B and D as they stand, with no division, so the divisor
                ' loaded above has no effect in this branch.
                .Fhyo4_2Kingaku1A = vr051_KazeiUriage(0, 1) _
                                  + vr051_KazeiUriage(0, 3)
            End If

            ' Ｂ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(1)
            ' Category 1 follows the same three rules as the A column.
            If ZeiHoho.Equals("1") Then
                ' With a divisor of 108, column A of 5,400 scales to exactly 5,000, so RoundDown
                ' changes nothing. Adding column B of 250 gives 5,250.
                .Fhyo4_2Kingaku1B = Math.RoundDown(vr051_KazeiUriage(1, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                  + vr051_KazeiUriage(1, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' With a divisor of 108, a sum of 1,000 gives 925.9259…, which is stored as is.
                ' Fhyo4_2Kingaku1_1B stores 925 for the same data.
                .Fhyo4_2Kingaku1B = (vr051_KazeiUriage(1, 0) _
                                   + vr051_KazeiUriage(1, 1) _
                                   + vr051_KazeiUriage(1, 2)) * 100 / ZeirigakuKeisanBunbo
            ElseIf ZeiHoho.Equals("3") Then
                ' Only category 1's B and D totals matter here. With B = 300 and D = 700 the field
                ' is 1,000 whatever divisor was loaded.
                .Fhyo4_2Kingaku1B = vr051_KazeiUriage(1, 1) _
                                  + vr051_KazeiUriage(1, 3)
            End If

            ' Ｃ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(2)
            ' Category 2 follows the same three rules. Under method "2" the quotient is again
            ' left untruncated.
            If ZeiHoho.Equals("1") Then
                ' Category 2's divisor is loaded just above. Left at category 1's value, column A
                ' of category 2 would be scaled at the wrong rate, and no error would be raised.
                .Fhyo4_2Kingaku1C = Math.RoundDown(vr051_KazeiUriage(2, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                  + vr051_KazeiUriage(2, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' This is the same untruncated quotient as in the A and B columns, so under method
                ' "2" this field can hold a fraction.
                .Fhyo4_2Kingaku1C = (vr051_KazeiUriage(2, 0) _
                                   + vr051_KazeiUriage(2, 1) _
                                   + vr051_KazeiUriage(2, 2)) * 100 / ZeirigakuKeisanBunbo
            ElseIf ZeiHoho.Equals("3") Then
                ' Method "3" for category 2 is B plus D unscaled, the same sum that
                ' Kazeiuriagewariai_Kazeiuriagedaka_Kbn3 starts from before returns are taken off.
                .Fhyo4_2Kingaku1C = vr051_KazeiUriage(2, 1) _
                                  + vr051_KazeiUriage(2, 3)
            End If

            ' Ａ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(0)
            ' The "_1" fields repeat the plain fields above except under method "2", where the
            ' quotient passes through RoundDown. Under methods "1" and "3", a plain field and
            ' its "_1" field always receive equal values.
            If ZeiHoho.Equals("1") Then
                ' This is the same expression as Fhyo4_2Kingaku1A under method "1". With A =
                ' 11,050, B = 2,000 and a divisor of 110, both fields hold 12,045.
                .Fhyo4_2Kingaku1_1A = Math.RoundDown(vr051_KazeiUriage(0, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                    + vr051_KazeiUriage(0, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' RoundDown is the only difference from Fhyo4_2Kingaku1A. With a sum of 2,000 and
                ' a divisor of 110 this gives 1,818, while the plain field keeps 1,818.1818….
                .Fhyo4_2Kingaku1_1A = Math.RoundDown((vr051_KazeiUriage(0, 0) _
                                                    + vr051_KazeiUriage(0, 1) _
                                                    + vr051_KazeiUriage(0, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Repeats the method "3" sum of B and D, so under "3" this field equals
                ' Fhyo4_2Kingaku1A.
                .Fhyo4_2Kingaku1_1A = vr051_KazeiUriage(0, 1) _
                                    + vr051_KazeiUriage(0, 3)
            End If

            ' Ｂ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(1)
            ' The reload just above is needed because the _1A block left the divisor at category
            ' 0's value.
            If ZeiHoho.Equals("1") Then
                ' With a divisor of 108, column A of 10,850 gives 10,046 (10,046.29…) before
                ' column B is added.
                .Fhyo4_2Kingaku1_1B = Math.RoundDown(vr051_KazeiUriage(1, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                    + vr051_KazeiUriage(1, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' RoundDown of category 1's A+B+C quotient. Fhyo4_2Kingaku1B holds the same
                ' quotient with its fraction.
                .Fhyo4_2Kingaku1_1B = Math.RoundDown((vr051_KazeiUriage(1, 0) _
                                                    + vr051_KazeiUriage(1, 1) _
                                                    + vr051_KazeiUriage(1, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' The same B plus D sum as Fhyo4_2Kingaku1B under method "3".
                .Fhyo4_2Kingaku1_1B = vr051_KazeiUriage(1, 1) _
                                    + vr051_KazeiUriage(1, 3)
            End If

            ' Ｃ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(2)
            ' Each _1 field must use the same category as its plain counterpart. If the divisor
            ' were left at category 1 here, the pair would stop matching under method "1".
            If ZeiHoho.Equals("1") Then
                ' Same value as Fhyo4_2Kingaku1C under method "1".
                .Fhyo4_2Kingaku1_1C = Math.RoundDown(vr051_KazeiUriage(2, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                    + vr051_KazeiUriage(2, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' Truncated counterpart of Fhyo4_2Kingaku1C under method "2". For a positive sum
                ' the two fields differ by less than 1.
                .Fhyo4_2Kingaku1_1C = Math.RoundDown((vr051_KazeiUriage(2, 0) _
                                                    + vr051_KazeiUriage(2, 1) _
                                                    + vr051_KazeiUriage(2, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Matches Fhyo4_2Kingaku1C under method "3".
                .Fhyo4_2Kingaku1_1C = vr051_KazeiUriage(2, 1) _
                                    + vr051_KazeiUriage(2, 3)
            End If

            ' Ｄ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(3)
            ' The D and E fields belong to Fhyo4_1 and use categories 3 and 4. Method "2"
            ' still leaves the quotient untruncated here, unlike Fhyo4_1Kingaku1_1D.
            If ZeiHoho.Equals("1") Then
                ' The divisor is read from index 3, so ZeirigakuKeisanBunboKokuzeiVR051 needs at
                ' least four entries here and five before the E column.
                .Fhyo4_1Kingaku1D = Math.RoundDown(vr051_KazeiUriage(3, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                  + vr051_KazeiUriage(3, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' This is the untruncated method "2" quotient for category 3. With a divisor of
                ' 108, a sum of 1,080 gives exactly 1,000 and 1,081 gives 1,000.9259….
                .Fhyo4_1Kingaku1D = (vr051_KazeiUriage(3, 0) _
                                   + vr051_KazeiUriage(3, 1) _
                                   + vr051_KazeiUriage(3, 2)) * 100 / ZeirigakuKeisanBunbo
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 3's B plus D, unscaled; the divisor loaded above plays no part.
                .Fhyo4_1Kingaku1D = vr051_KazeiUriage(3, 1) _
                                  + vr051_KazeiUriage(3, 3)
            End If

            ' Ｅ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(4)
            ' Category 4 follows the same pattern as column D.
            If ZeiHoho.Equals("1") Then
                ' Category 4 under method "1": RoundDown of scaled column A, plus column B. With a
                ' divisor of 110, A = 2,200 gives 2,000.
                .Fhyo4_1Kingaku1E = Math.RoundDown(vr051_KazeiUriage(4, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                  + vr051_KazeiUriage(4, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' Untruncated for category 4 as well, so Fhyo4_1Kingaku1E can carry a fraction
                ' under method "2".
                .Fhyo4_1Kingaku1E = (vr051_KazeiUriage(4, 0) _
                                   + vr051_KazeiUriage(4, 1) _
                                   + vr051_KazeiUriage(4, 2)) * 100 / ZeirigakuKeisanBunbo
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 4's B plus D, taken as it stands.
                .Fhyo4_1Kingaku1E = vr051_KazeiUriage(4, 1) _
                                  + vr051_KazeiUriage(4, 3)
            End If

            ' Ｄ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(3)
            ' Same as Fhyo4_1Kingaku1D, except that method "2" truncates the quotient.
            If ZeiHoho.Equals("1") Then
                ' Under method "1" this equals Fhyo4_1Kingaku1D.
                .Fhyo4_1Kingaku1_1D = Math.RoundDown(vr051_KazeiUriage(3, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                    + vr051_KazeiUriage(3, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' With a sum of 1,081 and a divisor of 108 this gives 1,000, while
                ' Fhyo4_1Kingaku1D keeps 1,000.9259….
                .Fhyo4_1Kingaku1_1D = Math.RoundDown((vr051_KazeiUriage(3, 0) _
                                                    + vr051_KazeiUriage(3, 1) _
                                                    + vr051_KazeiUriage(3, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Equals Fhyo4_1Kingaku1D under method "3".
                .Fhyo4_1Kingaku1_1D = vr051_KazeiUriage(3, 1) _
                                    + vr051_KazeiUriage(3, 3)
            End If

            ' Ｅ欄計算
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(4)
            If ZeiHoho.Equals("1") Then
                ' Same value as Fhyo4_1Kingaku1E under method "1".
                .Fhyo4_1Kingaku1_1E = Math.RoundDown(vr051_KazeiUriage(4, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                    + vr051_KazeiUriage(4, 1)
            ElseIf ZeiHoho.Equals("2") Then
                ' Truncated counterpart of Fhyo4_1Kingaku1E. The divisor is category 4's, reloaded
                ' just above.
                .Fhyo4_1Kingaku1_1E = Math.RoundDown((vr051_KazeiUriage(4, 0) _
                                                    + vr051_KazeiUriage(4, 1) _
                                                    + vr051_KazeiUriage(4, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Equals Fhyo4_1Kingaku1E under method "3".
                .Fhyo4_1Kingaku1_1E = vr051_KazeiUriage(4, 1) _
                                    + vr051_KazeiUriage(4, 3)
            End If

            ' Both export totals start at 0 on every call and are summed across all
            ' categories. Only their difference is added, once, after the loop. They are
            ' declared outside the branches so all three methods use the same pair.
            Dim yushutsUri30A As Decimal = 0     '輸出売上高(30A)
            ' Suppose two categories report 500 and 300 in the first export group and 100 and 0 in
            ' the second. The adjustment added after the loop is then 800 − 100 = 700.
            Dim yushutsUri31A As Decimal = 0     '輸出売上高(31A)

            ' 壱計算の1⑤計算
            If ZeiHoho.Equals("1") Then
                ' Each pass adds category i's sales less its returns, computed exactly as the
                ' matching Kazeiuriagewariai_Kazeiuriagedaka_Kbn field below. With five
                ' categories, the loop total before exports equals Kbn1 to Kbn5 combined. A
                ' change to either formula must be made in both places.
                For i = 0 To ZeiritsuKubunListVR051.Count - 1
                    ' Each category's sales and returns are truncated separately before they
                    ' are subtracted, so the total can differ by one per category from
                    ' truncating the net. With a divisor of 110: sales of 1,001 give 910
                    ' (910.09) and returns of 109 give 99 (99.09), for 811. The net 892 would
                    ' give 810 (810.9).
                    .ShinkokushoKani_KaniKingaku15 = .ShinkokushoKani_KaniKingaku15 _
                                                    + ((Math.RoundDown(vr051_KazeiUriage(i, 0) * 100 / ZeirigakuKeisanBunboKokuzeiVR051(i), 0) _
                                                        + vr051_KazeiUriage(i, 1)) _
                                                     - Math.RoundDown((vr051_UriageTaikaHenkan(i, 0) _
                                                                     + vr051_UriageTaikaHenkan(i, 1) _
                                                                     + vr051_UriageTaikaHenkan(i, 2)) * 100 / ZeirigakuKeisanBunboKokuzeiVR051(i), 0))
                    ' Column F of two separate tax-category groups. The second total is
                    ' subtracted from the first after the loop, and neither passes through the
                    ' divisor.
                    yushutsUri30A = yushutsUri30A + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("F"), YushutsUri30KazeiKbn, ZeiritsuKubunListVR051(i))
                    ' Added here and subtracted after the loop. If the second group exceeds the
                    ' first overall, Kingaku15 falls by the excess.
                    yushutsUri31A = yushutsUri31A + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("F"), YushutsUri31KazeiKbn, ZeiritsuKubunListVR051(i))
                Next
                ' The net export amount is added once for all categories, not once per
                ' category.
                .ShinkokushoKani_KaniKingaku15 = .ShinkokushoKani_KaniKingaku15 + (yushutsUri30A - yushutsUri31A)
            ElseIf ZeiHoho.Equals("2") Then
                ' Method "2" sums A, B and C per category before scaling and then truncates,
                ' matching Fhyo4_2Kingaku1_1A.
                For i = 0 To ZeiritsuKubunListVR051.Count - 1
                    ' Each pass reads the field back and adds one category's term, so the total
                    ' starts from the value the new row holds for this column. With a divisor of
                    ' 110, sales A+B+C of 2,200 give 2,000 and returns of 220 give 200, so the
                    ' pass adds 1,800.
                    .ShinkokushoKani_KaniKingaku15 = .ShinkokushoKani_KaniKingaku15 _
                                                    + (Math.RoundDown((vr051_KazeiUriage(i, 0) _
                                                                     + vr051_KazeiUriage(i, 1) _
                                                                     + vr051_KazeiUriage(i, 2)) * 100 / ZeirigakuKeisanBunboKokuzeiVR051(i), 0) _
                                                     - Math.RoundDown((vr051_UriageTaikaHenkan(i, 0) _
                                                                     + vr051_UriageTaikaHenkan(i, 1) _
                                                                     + vr051_UriageTaikaHenkan(i, 2)) * 100 / ZeirigakuKeisanBunboKokuzeiVR051(i), 0))
                    ' The same first export group as in method "1". Export totals are added
                    ' unscaled whichever sales method applies.
                    yushutsUri30A = yushutsUri30A + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("F"), YushutsUri30KazeiKbn, ZeiritsuKubunListVR051(i))
                    ' The second export group is accumulated alongside the first, ready for the
                    ' single subtraction after the loop.
                    yushutsUri31A = yushutsUri31A + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("F"), YushutsUri31KazeiKbn, ZeiritsuKubunListVR051(i))
                Next
                ' Applied once after all categories. With export totals of 700 and 200, the field
                ' grows by 500 however many categories there are.
                .ShinkokushoKani_KaniKingaku15 = .ShinkokushoKani_KaniKingaku15 + (yushutsUri30A - yushutsUri31A)
            ElseIf ZeiHoho.Equals("3") Then
                ' Method "3" adds B and D unscaled, but returns are still divided and
                ' truncated, so this branch also needs non-zero divisors.
                For i = 0 To ZeiritsuKubunListVR051.Count - 1
                    ' With B = 400, D = 600 and returns of 110 at a divisor of 110, a category
                    ' adds 1,000 − 100 = 900.
                    .ShinkokushoKani_KaniKingaku15 = .ShinkokushoKani_KaniKingaku15 _
                                                    + ((vr051_KazeiUriage(i, 1) _
                                                        + vr051_KazeiUriage(i, 3)) _
                                                     - Math.RoundDown((vr051_UriageTaikaHenkan(i, 0) _
                                                                     + vr051_UriageTaikaHenkan(i, 1) _
                                                                     + vr051_UriageTaikaHenkan(i, 2)) * 100 / ZeirigakuKeisanBunboKokuzeiVR051(i), 0))
                    ' The export read is the same in all three branches; only the
                    ' sales-and-returns term depends on the method.
                    yushutsUri30A = yushutsUri30A + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("F"), YushutsUri30KazeiKbn, ZeiritsuKubunListVR051(i))
                    ' Keeps the second group in step with the first, so the difference taken after
                    ' the loop covers the same categories.
                    yushutsUri31A = yushutsUri31A + TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("F"), YushutsUri31KazeiKbn, ZeiritsuKubunListVR051(i))
                Next
                ' Same export adjustment as the other two methods, added after the loop.
                .ShinkokushoKani_KaniKingaku15 = .ShinkokushoKani_KaniKingaku15 + (yushutsUri30A - yushutsUri31A)
            End If

            ' 課税売上高（税率区分1）
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(0)
            ' Net sales for category 0. The sales part follows the Fhyo4_2Kingaku1_1A rules,
            ' and returns are truncated separately and subtracted. Keep this in step with the
            ' loop term in 1⑤.
            If ZeiHoho.Equals("1") Then
                ' Method "1" for category 0 with a divisor of 110: A = 11,000 gives 10,000, and
                ' adding B = 500 gives 10,500. Returns of 1,100 give 1,000, so Kbn1 is 9,500.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn1 = (Math.RoundDown(vr051_KazeiUriage(0, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                           + vr051_KazeiUriage(0, 1)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(0, 0) _
                                                                        + vr051_UriageTaikaHenkan(0, 1) _
                                                                        + vr051_UriageTaikaHenkan(0, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Method "2" truncates sales and returns separately, so the same one-off
                ' difference shown at 222 applies.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn1 = Math.RoundDown((vr051_KazeiUriage(0, 0) _
                                                                        + vr051_KazeiUriage(0, 1) _
                                                                        + vr051_KazeiUriage(0, 2)) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(0, 0) _
                                                                        + vr051_UriageTaikaHenkan(0, 1) _
                                                                        + vr051_UriageTaikaHenkan(0, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Method "3" leaves sales unscaled but still divides and truncates the
                ' returns.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn1 = (vr051_KazeiUriage(0, 1) _
                                                           + vr051_KazeiUriage(0, 3)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(0, 0) _
                                                                        + vr051_UriageTaikaHenkan(0, 1) _
                                                                        + vr051_UriageTaikaHenkan(0, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            End If

            ' 課税売上高（税率区分2）
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(1)
            ' Category 1 uses the same rules and must match the loop term in 1⑤.
            If ZeiHoho.Equals("1") Then
                ' The same method "1" formula, using category 1's divisor. With 108, A = 10,800
                ' gives 10,000, and returns of 108 give 100.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn2 = (Math.RoundDown(vr051_KazeiUriage(1, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                           + vr051_KazeiUriage(1, 1)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(1, 0) _
                                                                        + vr051_UriageTaikaHenkan(1, 1) _
                                                                        + vr051_UriageTaikaHenkan(1, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' For category 1 under "2", sales A+B+C and returns A+B+C are each scaled and
                ' truncated before the subtraction.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn2 = Math.RoundDown((vr051_KazeiUriage(1, 0) _
                                                                        + vr051_KazeiUriage(1, 1) _
                                                                        + vr051_KazeiUriage(1, 2)) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(1, 0) _
                                                                        + vr051_UriageTaikaHenkan(1, 1) _
                                                                        + vr051_UriageTaikaHenkan(1, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 1 under "3" is B plus D minus the truncated scaled returns. A divisor
                ' of 0 throws here even though the sales are not divided.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn2 = (vr051_KazeiUriage(1, 1) _
                                                           + vr051_KazeiUriage(1, 3)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(1, 0) _
                                                                        + vr051_UriageTaikaHenkan(1, 1) _
                                                                        + vr051_UriageTaikaHenkan(1, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            End If

            ' 課税売上高（税率区分3）
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(2)
            ' Category 2 uses the same rules and must match the loop term in 1⑤.
            If ZeiHoho.Equals("1") Then
                ' Category 2 under method "1"; the divisor reloaded above is used for both the
                ' sales and the returns.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn3 = (Math.RoundDown(vr051_KazeiUriage(2, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                           + vr051_KazeiUriage(2, 1)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(2, 0) _
                                                                        + vr051_UriageTaikaHenkan(2, 1) _
                                                                        + vr051_UriageTaikaHenkan(2, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Category 2 under "2". With a divisor of 110, sales of 1,001 give 910 and returns
                ' of 109 give 99, so the result is 811.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn3 = Math.RoundDown((vr051_KazeiUriage(2, 0) _
                                                                        + vr051_KazeiUriage(2, 1) _
                                                                        + vr051_KazeiUriage(2, 2)) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(2, 0) _
                                                                        + vr051_UriageTaikaHenkan(2, 1) _
                                                                        + vr051_UriageTaikaHenkan(2, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 2 under "3": B plus D, unscaled, less the scaled and truncated returns.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn3 = (vr051_KazeiUriage(2, 1) _
                                                           + vr051_KazeiUriage(2, 3)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(2, 0) _
                                                                        + vr051_UriageTaikaHenkan(2, 1) _
                                                                        + vr051_UriageTaikaHenkan(2, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            End If

            ' 課税売上高（税率区分4）
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(3)
            ' Category 3 uses the same rules and must match the loop term in 1⑤.
            If ZeiHoho.Equals("1") Then
                ' Category 3 under method "1". This is the fourth Kbn field, so
                ' ZeirigakuKeisanBunboKokuzeiVR051 must reach index 3.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn4 = (Math.RoundDown(vr051_KazeiUriage(3, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                           + vr051_KazeiUriage(3, 1)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(3, 0) _
                                                                        + vr051_UriageTaikaHenkan(3, 1) _
                                                                        + vr051_UriageTaikaHenkan(3, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Category 3 under "2": sales and returns each take one RoundDown of their own
                ' three-column sum.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn4 = Math.RoundDown((vr051_KazeiUriage(3, 0) _
                                                                        + vr051_KazeiUriage(3, 1) _
                                                                        + vr051_KazeiUriage(3, 2)) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(3, 0) _
                                                                        + vr051_UriageTaikaHenkan(3, 1) _
                                                                        + vr051_UriageTaikaHenkan(3, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 3 under "3". The returns still go through the divisor, so a zero
                ' divisor fails here as well.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn4 = (vr051_KazeiUriage(3, 1) _
                                                           + vr051_KazeiUriage(3, 3)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(3, 0) _
                                                                        + vr051_UriageTaikaHenkan(3, 1) _
                                                                        + vr051_UriageTaikaHenkan(3, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            End If

            ' 課税売上高（税率区分5）
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(4)
            ' Category 4 uses the same rules and must match the loop term in 1⑤.
            If ZeiHoho.Equals("1") Then
                ' Category 4 under method "1". This is the last Kbn field, using index 4 of the
                ' divisor array.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn5 = (Math.RoundDown(vr051_KazeiUriage(4, 0) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                           + vr051_KazeiUriage(4, 1)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(4, 0) _
                                                                        + vr051_UriageTaikaHenkan(4, 1) _
                                                                        + vr051_UriageTaikaHenkan(4, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Category 4 under "2", built on the same pattern as the other categories.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn5 = Math.RoundDown((vr051_KazeiUriage(4, 0) _
                                                                        + vr051_KazeiUriage(4, 1) _
                                                                        + vr051_KazeiUriage(4, 2)) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(4, 0) _
                                                                        + vr051_UriageTaikaHenkan(4, 1) _
                                                                        + vr051_UriageTaikaHenkan(4, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 4 under "3". With B = 200, D = 800 and returns of 0, the field is
                ' 1,000.
                .Kazeiuriagewariai_Kazeiuriagedaka_Kbn5 = (vr051_KazeiUriage(4, 1) _
                                                           + vr051_KazeiUriage(4, 3)) _
                                                        - Math.RoundDown((vr051_UriageTaikaHenkan(4, 0) _
                                                                        + vr051_UriageTaikaHenkan(4, 1) _
                                                                        + vr051_UriageTaikaHenkan(4, 2)) * 100 / ZeirigakuKeisanBunbo, 0)
            End If

            '------------------------------------------------------
            ' 貳の計算（仕入）
            '------------------------------------------------------
            Dim vr051_KazeiShiire(5, 5) As Decimal          '課税仕入れ
            ' Returns against purchases, filled for columns A, B, C and E like the purchase array
            ' and subtracted in every Kingaku10 formula.
            Dim vr051_TaikaHenkan(5, 5) As Decimal          '仕入対価の返還等
            ' Added to the purchases only in the category 2 Kingaku10 blocks. The returns side has
            ' no matching array.
            Dim vr051_DenkiTsushin(5, 5) As Decimal         '電気通信利用役務
            ' The 80 group is read only by the Kingaku12 lines, alongside its returns.
            Dim vr051_KazeiShiire80(5, 5) As Decimal        '課税仕入れ（80%）
            ' Returns for the 80 group, subtracted in Kingaku12 with the same factor that the 80
            ' purchases get in the same method and category.
            Dim vr051_TaikaHenkan80(5, 5) As Decimal        '仕入対価の返還等（80%）
            ' Joins the 80 group only for category 2, under methods "5" and "6".
            Dim vr051_DenkiTsushin80(5, 5) As Decimal       '電気通信利用役務（80%）
            ' The 50 group; under "5" its taxed sum is multiplied by 0.5 after the first
            ' RoundDown.
            Dim vr051_KazeiShiire50(5, 5) As Decimal        '課税仕入れ（50%）
            ' Returns for the 50 group, treated with the same factor as the 50 purchases under
            ' method "5".
            Dim vr051_TaikaHenkan50(5, 5) As Decimal        '仕入対価の返還等（50%）
            ' Joins the 50 group only in Kingaku12C.
            Dim vr051_DenkiTsushin50(5, 5) As Decimal       '電気通信利用役務（50%）
            ' Inventory adjustment has no returns counterpart. The Kingaku16 lines add it on
            ' its own.
            Dim vr051_TanaoroshiChosei(5, 5) As Decimal     '棚卸資産調整

            ' The purchase arrays are filled for columns A, B, C and E only. Slot 3 keeps its
            ' initial 0 and no formula below reads it.
            For i = 0 To ZeiritsuKubunListVR051.Count - 1
                ' Column A of taxable purchases. Under method "4" it is the only column taxed
                ' through ZeiritsuPercent / divisor.
                vr051_KazeiShiire(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), KazeiShiireKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Column B is read only by method "5", where it is summed with columns A and C.
                vr051_KazeiShiire(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), KazeiShiireKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Column C is read by every purchase method. Under "4" and "6" it is unscaled for
                ' category 0, multiplied by 0.8 for category 1 and by Bunshi for category 2; under
                ' "5" it is summed with A and B.
                vr051_KazeiShiire(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), KazeiShiireKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Column E goes into slot 4. Purchase method "6" combines it with column C.
                vr051_KazeiShiire(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), KazeiShiireKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Purchase returns use a different tax-category group from the sales returns
                ' read at 63.
                vr051_TaikaHenkan(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Returns column B is read only under method "5".
                vr051_TaikaHenkan(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Returns column C gets the same scaling as purchases column C in each method and
                ' category.
                vr051_TaikaHenkan(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Returns column E is read only under method "6".
                vr051_TaikaHenkan(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), TaikaHenkanKazeiHikazeiKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Read for every category, but only the category 2 blocks add these totals,
                ' and only to purchases, never to returns.
                vr051_DenkiTsushin(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), DenkiTsushinEkimuKazeiKbn, ZeiritsuKubunListVR051(i))
                ' DenkiTsushin column B joins the category 2 sum only under method "5".
                vr051_DenkiTsushin(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), DenkiTsushinEkimuKazeiKbn, ZeiritsuKubunListVR051(i))
                ' DenkiTsushin column C is added to purchases column C before scaling under "4"
                ' and "6" for category 2, and into the A+B+C sum under "5".
                vr051_DenkiTsushin(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), DenkiTsushinEkimuKazeiKbn, ZeiritsuKubunListVR051(i))
                ' DenkiTsushin column E is read only under "6", in the Kingaku10C C+E sum.
                vr051_DenkiTsushin(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), DenkiTsushinEkimuKazeiKbn, ZeiritsuKubunListVR051(i))
                ' The 80 and 50 arrays feed only the Kingaku12 lines, and those are forced to
                ' 0 under method "4".
                vr051_KazeiShiire80(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), KazeiShiire80KazeiKbn, ZeiritsuKubunListVR051(i))
                ' Column B of the 80 group is read only under method "5".
                vr051_KazeiShiire80(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), KazeiShiire80KazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_KazeiShiire80(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), KazeiShiire80KazeiKbn, ZeiritsuKubunListVR051(i))
                ' Column E of the 80 group is read only under method "6", summed with column C.
                vr051_KazeiShiire80(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), KazeiShiire80KazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_TaikaHenkan80(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), TaikaHenkan80kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_TaikaHenkan80(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), TaikaHenkan80kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_TaikaHenkan80(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), TaikaHenkan80kazeiKbn, ZeiritsuKubunListVR051(i))
                ' Column E of the 80 returns, used under "6" against the 80 purchases.
                vr051_TaikaHenkan80(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), TaikaHenkan80kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_DenkiTsushin80(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), DenkiTsushi80kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_DenkiTsushin80(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), DenkiTsushi80kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_DenkiTsushin80(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), DenkiTsushi80kazeiKbn, ZeiritsuKubunListVR051(i))
                ' DenkiTsushin 80 column E joins the category 2 sum only under "6".
                vr051_DenkiTsushin80(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), DenkiTsushi80kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_KazeiShiire50(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), KazeiShiire50KazeiKbn, ZeiritsuKubunListVR051(i))
                ' Column B of the 50 group is read only under method "5".
                vr051_KazeiShiire50(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), KazeiShiire50KazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_KazeiShiire50(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), KazeiShiire50KazeiKbn, ZeiritsuKubunListVR051(i))
                ' Column E of the 50 group is summed with column C under method "6".
                vr051_KazeiShiire50(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), KazeiShiire50KazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_TaikaHenkan50(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), TaikaHenkan50kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_TaikaHenkan50(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), TaikaHenkan50kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_TaikaHenkan50(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), TaikaHenkan50kazeiKbn, ZeiritsuKubunListVR051(i))
                ' Column E of the 50 returns, used under "6".
                vr051_TaikaHenkan50(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), TaikaHenkan50kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_DenkiTsushin50(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), DenkiTsushi50kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_DenkiTsushin50(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), DenkiTsushi50kazeiKbn, ZeiritsuKubunListVR051(i))
                vr051_DenkiTsushin50(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), DenkiTsushi50kazeiKbn, ZeiritsuKubunListVR051(i))
                ' DenkiTsushin 50 column E joins the Kingaku12C sum only under "6".
                vr051_DenkiTsushin50(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), DenkiTsushi50kazeiKbn, ZeiritsuKubunListVR051(i))
                ' Inventory-adjustment column A is taxed through ZeiritsuPercent / divisor under
                ' method "4".
                vr051_TanaoroshiChosei(i, 0) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("A"), TanaoroshiShisanChoseiKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Inventory-adjustment column B is read only under method "5".
                vr051_TanaoroshiChosei(i, 1) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("B"), TanaoroshiShisanChoseiKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Inventory-adjustment column C is unscaled for category 0, multiplied by 0.8 for
                ' category 1 and by Bunshi for category 2, under "4" and "6" alike.
                vr051_TanaoroshiChosei(i, 2) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("C"), TanaoroshiShisanChoseiKazeiKbn, ZeiritsuKubunListVR051(i))
                ' Inventory-adjustment column E is read only under method "6".
                vr051_TanaoroshiChosei(i, 4) = TotalShohizeiDenpyoCalc(totalShohizeiDenpyoKeKKaInfoData, shukeiColumnNames("E"), TanaoroshiShisanChoseiKazeiKbn, ZeiritsuKubunListVR051(i))
            Next

            ' Kingaku10A
            fi = 0
            ' Deductible purchase tax for category 0: purchases minus returns. Under method
            ' "4", column A is taxed through ZeiritsuPercent / divisor, column C is added
            ' unscaled, and column B is not read. With 10 and 110: A = 11,000 gives 1,000, and
            ' with C = 300 the purchase part is 1,300.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ' Category 0's percent multiplies column A before the division. With 10 and 110,
            ' amounts are in effect scaled by 1/11.
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ' Method "4" for category 0 with a percent of 10 and a divisor of 110: purchases A =
            ' 2,200 and C = 100, and returns A = 330 and C = 0, give (200 + 100) − 30 = 270.
            If ShiireZeiHoho.Equals("4") Then
                ' Purchases and returns are each truncated before the subtraction, so the
                ' result can be one higher than truncating the net amount. With a percent of
                ' 10 and a divisor of 110: purchases of 1,005 give 91 (91.36) and returns of
                ' 104 give 9 (9.45), so the result is 82. Truncating the net 901 would give 81
                ' (81.9).
                .Fhyo2_2Kingaku10A = (Math.RoundDown(vr051_KazeiShiire(fi, 0) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + vr051_KazeiShiire(fi, 2)) _
                                   - (Math.RoundDown(vr051_TaikaHenkan(fi, 0) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + vr051_TaikaHenkan(fi, 2))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Method "5" sums A, B and C before applying the rate, for purchases and
                ' returns alike, so each side is truncated once.
                .Fhyo2_2Kingaku10A = Math.RoundDown((vr051_KazeiShiire(fi, 0) + vr051_KazeiShiire(fi, 1) + vr051_KazeiShiire(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown((vr051_TaikaHenkan(fi, 0) + vr051_TaikaHenkan(fi, 1) + vr051_TaikaHenkan(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Method "6" takes C plus E as they stand for category 0, with no rate and no
                ' truncation.
                .Fhyo2_2Kingaku10A = (vr051_KazeiShiire(fi, 2) + vr051_KazeiShiire(fi, 4)) _
                                   - (vr051_TaikaHenkan(fi, 2) + vr051_TaikaHenkan(fi, 4))
            End If

            ' Kingaku10B
            fi = 1
            ' Category 1 follows the same pattern, but its C amounts are multiplied by 0.8 and
            ' truncated instead of being added as they stand.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ' Category 1's percent applies only to column A. Column C drops the rate and takes 0.8
            ' instead.
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ' With a percent of 8 and a divisor of 108, A = 10,800 gives 800 and C = 500 gives
            ' 400, so purchases come to 1,200 before returns.
            If ShiireZeiHoho.Equals("4") Then
                ' Each 0.8 product is truncated on its own. For example, C = 1,001 gives 800
                ' (800.8), not 801.
                .Fhyo2_2Kingaku10B = (Math.RoundDown(vr051_KazeiShiire(fi, 0) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(vr051_KazeiShiire(fi, 2) * 0.8D, 0)) _
                                   - (Math.RoundDown(vr051_TaikaHenkan(fi, 0) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(vr051_TaikaHenkan(fi, 2) * 0.8D, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Method "5" for category 1 is the same as for category 0, using category 1's
                ' percent and divisor.
                .Fhyo2_2Kingaku10B = Math.RoundDown((vr051_KazeiShiire(fi, 0) + vr051_KazeiShiire(fi, 1) + vr051_KazeiShiire(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown((vr051_TaikaHenkan(fi, 0) + vr051_TaikaHenkan(fi, 1) + vr051_TaikaHenkan(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Under method "6", C and E are summed before the 0.8 multiplication, so each
                ' side is truncated once.
                .Fhyo2_2Kingaku10B = Math.RoundDown((vr051_KazeiShiire(fi, 2) + vr051_KazeiShiire(fi, 4)) * 0.8D, 0) _
                                   - Math.RoundDown((vr051_TaikaHenkan(fi, 2) + vr051_TaikaHenkan(fi, 4)) * 0.8D, 0)
            End If

            ' Kingaku10C
            fi = 2
            ' Category 2 uses ZeirigakuKeisanBunshi in place of 0.8 and adds the DenkiTsushin
            ' totals on the purchase side only.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ' Category 2's percent applies to the A-column amounts, including the DenkiTsushin
            ' total added to them.
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ' Bunshi takes the place of the 0.8 that category 1 uses on column C.
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Under "4", DenkiTsushin A joins purchases A inside one RoundDown. With 10/110, 1,095
            ' + 1,095 gives 199, whereas 99 + 99 would give 198.
            If ShiireZeiHoho.Equals("4") Then
                .Fhyo2_2Kingaku10C = (Math.RoundDown((vr051_KazeiShiire(fi, 0) + vr051_DenkiTsushin(fi, 0)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown((vr051_KazeiShiire(fi, 2) + vr051_DenkiTsushin(fi, 2)) * ZeirigakuKeisanBunshi, 0)) _
                                   - (Math.RoundDown(vr051_TaikaHenkan(fi, 0) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(vr051_TaikaHenkan(fi, 2) * ZeirigakuKeisanBunshi, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' All six purchase totals are summed before the rate is applied, with one
                ' truncation per side.
                .Fhyo2_2Kingaku10C = Math.RoundDown((vr051_KazeiShiire(fi, 0) + vr051_KazeiShiire(fi, 1) + vr051_KazeiShiire(fi, 2) _
                                                     + vr051_DenkiTsushin(fi, 0) + vr051_DenkiTsushin(fi, 1) + vr051_DenkiTsushin(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown((vr051_TaikaHenkan(fi, 0) + vr051_TaikaHenkan(fi, 1) + vr051_TaikaHenkan(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' The C and E totals of both purchase arrays are summed, scaled by Bunshi and
                ' truncated once. Returns have no DenkiTsushin term.
                .Fhyo2_2Kingaku10C = Math.RoundDown((vr051_KazeiShiire(fi, 2) + vr051_KazeiShiire(fi, 4) + vr051_DenkiTsushin(fi, 2) + vr051_DenkiTsushin(fi, 4)) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown((vr051_TaikaHenkan(fi, 2) + vr051_TaikaHenkan(fi, 4)) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku12A
            fi = 0
            ' The Kingaku12 lines use only the 80 and 50 arrays.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ' The Kingaku12 method "5" formulas apply this percent before the 0.8 or 0.5 factor.
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Method "5" example: a 50-group sum of 2,200 at 10/110 gives 200, and half of that is
            ' 100, with no returns.
            If ShiireZeiHoho.Equals("4") Then
                ' Under method "4" this is 0 whatever the data.
                .Fhyo2_2Kingaku12A = 0
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Two truncations. The taxed sum is truncated first, then 0.8 or 0.5 of that
                ' whole number is truncated again. With a percent of 10 and a divisor of 110:
                ' a sum of 1,160 gives 105 (105.45), and 0.8 of 105 gives 84.
                .Fhyo2_2Kingaku12A = Math.RoundDown(Math.RoundDown((vr051_KazeiShiire80(fi, 0) + vr051_KazeiShiire80(fi, 1) + vr051_KazeiShiire80(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown((vr051_TaikaHenkan80(fi, 0) + vr051_TaikaHenkan80(fi, 1) + vr051_TaikaHenkan80(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown((vr051_KazeiShiire50(fi, 0) + vr051_KazeiShiire50(fi, 1) + vr051_KazeiShiire50(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown((vr051_TaikaHenkan50(fi, 0) + vr051_TaikaHenkan50(fi, 1) + vr051_TaikaHenkan50(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Method "6" for category 0 nets C and E of both groups against their returns,
                ' unscaled, with no 0.8 or 0.5 factor.
                .Fhyo2_2Kingaku12A = (vr051_KazeiShiire80(fi, 2) + vr051_KazeiShiire80(fi, 4)) _
                                   - (vr051_TaikaHenkan80(fi, 2) + vr051_TaikaHenkan80(fi, 4)) _
                                   + (vr051_KazeiShiire50(fi, 2) + vr051_KazeiShiire50(fi, 4)) _
                                   - (vr051_TaikaHenkan50(fi, 2) + vr051_TaikaHenkan50(fi, 4))
            End If

            ' Kingaku12B
            fi = 1
            ' Category 1's divisor and percent are used by Kingaku12B only under method "5".
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' As for Kingaku12A, method "4" leaves this field at 0.
            If ShiireZeiHoho.Equals("4") Then
                .Fhyo2_2Kingaku12B = 0
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' The same two-step pattern as Kingaku12A under "5", using category 1's percent
                ' and divisor.
                .Fhyo2_2Kingaku12B = Math.RoundDown(Math.RoundDown((vr051_KazeiShiire80(fi, 0) + vr051_KazeiShiire80(fi, 1) + vr051_KazeiShiire80(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown((vr051_TaikaHenkan80(fi, 0) + vr051_TaikaHenkan80(fi, 1) + vr051_TaikaHenkan80(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown((vr051_KazeiShiire50(fi, 0) + vr051_KazeiShiire50(fi, 1) + vr051_KazeiShiire50(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown((vr051_TaikaHenkan50(fi, 0) + vr051_TaikaHenkan50(fi, 1) + vr051_TaikaHenkan50(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                .Fhyo2_2Kingaku12B = Math.RoundDown((vr051_KazeiShiire80(fi, 2) + vr051_KazeiShiire80(fi, 4)) * 0.8D, 0) _
                                   - Math.RoundDown((vr051_TaikaHenkan80(fi, 2) + vr051_TaikaHenkan80(fi, 4)) * 0.8D, 0) _
                                   + Math.RoundDown((vr051_KazeiShiire50(fi, 2) + vr051_KazeiShiire50(fi, 4)) * 0.8D, 0) _
                                   - Math.RoundDown((vr051_TaikaHenkan50(fi, 2) + vr051_TaikaHenkan50(fi, 4)) * 0.8D, 0)
            End If

            ' Kingaku12C
            fi = 2
            ' Category 2's divisor and percent feed the method "5" branch, and Bunshi feeds the
            ' method "6" branch.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                .Fhyo2_2Kingaku12C = 0
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Category 2 adds the DenkiTsushin 80 and 50 totals to the purchases, not to
                ' the returns, and applies the same two-step truncation.
                .Fhyo2_2Kingaku12C = Math.RoundDown(Math.RoundDown((vr051_KazeiShiire80(fi, 0) + vr051_KazeiShiire80(fi, 1) + vr051_KazeiShiire80(fi, 2) _
                                                                    + vr051_DenkiTsushin80(fi, 0) + vr051_DenkiTsushin80(fi, 1) + vr051_DenkiTsushin80(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown((vr051_TaikaHenkan80(fi, 0) + vr051_TaikaHenkan80(fi, 1) + vr051_TaikaHenkan80(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown((vr051_KazeiShiire50(fi, 0) + vr051_KazeiShiire50(fi, 1) + vr051_KazeiShiire50(fi, 2) _
                                                                    + vr051_DenkiTsushin50(fi, 0) + vr051_DenkiTsushin50(fi, 1) + vr051_DenkiTsushin50(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown((vr051_TaikaHenkan50(fi, 0) + vr051_TaikaHenkan50(fi, 1) + vr051_TaikaHenkan50(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Bunshi is applied to each C+E group, and each group is truncated separately
                ' before the groups are combined.
                .Fhyo2_2Kingaku12C = Math.RoundDown((vr051_KazeiShiire80(fi, 2) + vr051_KazeiShiire80(fi, 4) + vr051_DenkiTsushin80(fi, 2) + vr051_DenkiTsushin80(fi, 4)) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown((vr051_TaikaHenkan80(fi, 2) + vr051_TaikaHenkan80(fi, 4)) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown((vr051_KazeiShiire50(fi, 2) + vr051_KazeiShiire50(fi, 4) + vr051_DenkiTsushin50(fi, 2) + vr051_DenkiTsushin50(fi, 4)) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown((vr051_TaikaHenkan50(fi, 2) + vr051_TaikaHenkan50(fi, 4)) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku16A
            fi = 0
            ' Kingaku16 is the inventory adjustment alone, with nothing subtracted. Its
            ' columns are combined by the same per-method rule as Kingaku10.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ' Percent for category 0's inventory adjustment, used only under methods "4" and "5".
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ' With 10/110, A = 1,100 gives 100, and C = 40 is added unscaled, so the result is
            ' 140.
            If ShiireZeiHoho.Equals("4") Then
                ' Under method "4", column A is taxed and truncated, and column C is added
                ' unscaled for category 0.
                .Fhyo2_2Kingaku16A = Math.RoundDown(vr051_TanaoroshiChosei(fi, 0) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + vr051_TanaoroshiChosei(fi, 2)
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Under "5", columns A, B and C are summed and taxed once. At 10/110, 1,095 +
                ' 1,095 + 0 gives 199.
                .Fhyo2_2Kingaku16A = Math.RoundDown((vr051_TanaoroshiChosei(fi, 0) + vr051_TanaoroshiChosei(fi, 1) + vr051_TanaoroshiChosei(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Method "6" adds C and E unscaled, so no RoundDown is applied to this value.
                .Fhyo2_2Kingaku16A = vr051_TanaoroshiChosei(fi, 2) + vr051_TanaoroshiChosei(fi, 4)
            End If

            ' Kingaku16B
            fi = 1
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ' With a percent of 8 and a divisor of 108, A = 1,080 gives 80 and C = 101 gives 80
            ' (80.8), so the result is 160.
            If ShiireZeiHoho.Equals("4") Then
                ' Category 1 scales C by 0.8 under methods "4" and "6", matching Kingaku10B.
                .Fhyo2_2Kingaku16B = Math.RoundDown(vr051_TanaoroshiChosei(fi, 0) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(vr051_TanaoroshiChosei(fi, 2) * 0.8D, 0)
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' The same single-truncation sum as Kingaku16A under "5", at category 1's rate.
                .Fhyo2_2Kingaku16B = Math.RoundDown((vr051_TanaoroshiChosei(fi, 0) + vr051_TanaoroshiChosei(fi, 1) + vr051_TanaoroshiChosei(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' C and E are summed before the 0.8 multiplication: 101 + 101 gives 161 (161.6),
                ' where truncating each separately would give 80 + 80.
                .Fhyo2_2Kingaku16B = Math.RoundDown((vr051_TanaoroshiChosei(fi, 2) + vr051_TanaoroshiChosei(fi, 4)) * 0.8D, 0)
            End If

            ' Kingaku16C
            fi = 2
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Category 2 scales C by Bunshi under methods "4" and "6", matching
                ' Kingaku10C.
                .Fhyo2_2Kingaku16C = Math.RoundDown(vr051_TanaoroshiChosei(fi, 0) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(vr051_TanaoroshiChosei(fi, 2) * ZeirigakuKeisanBunshi, 0)
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' A, B and C are summed and taxed once at category 2's rate.
                .Fhyo2_2Kingaku16C = Math.RoundDown((vr051_TanaoroshiChosei(fi, 0) + vr051_TanaoroshiChosei(fi, 1) + vr051_TanaoroshiChosei(fi, 2)) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' C plus E, multiplied by Bunshi and truncated once.
                .Fhyo2_2Kingaku16C = Math.RoundDown((vr051_TanaoroshiChosei(fi, 2) + vr051_TanaoroshiChosei(fi, 4)) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku19A
            fi = 0
            ' From Kingaku19 on, totals come from DenpyoCalcMap with a comma list of codes
            ' rather than from the arrays. These blocks therefore do not depend on the loop at
            ' 388.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ' The first assignment of zeiritsuKubun. The array-based blocks above never read it,
            ' but every DenpyoCalcMap call from here on does.
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ' The percent is reloaded with the divisor and key. All three stay on category 0 until
            ' the next fi assignment.
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ' Method "4" example at 10/110: "40A" = 2,200 gives 200, "40C" = 50, "41A" = 330 gives
            ' 30, "41C" = 0, "74A" = 110 gives 10 and "74C" = 0, for a total of 230.
            If ShiireZeiHoho.Equals("4") Then
                ' RoundDown is applied once to whatever DenpyoCalcMap returns for a list, so
                ' codes grouped in one call are truncated together, not one by one. Under
                ' method "4" the structure is purchases, minus returns, plus a third group,
                ' each truncated separately.
                .Fhyo2_2Kingaku19A = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C", zeiritsuKubun) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C", zeiritsuKubun) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C", zeiritsuKubun)
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Method "5" adds the 140 and 240 groups with the same two-step truncation as
                ' Kingaku12, at 0.8 and 0.5. Method "4" has no such terms, consistent with
                ' Kingaku12 being 0 under "4".
                .Fhyo2_2Kingaku19A = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,40B,40C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A,41B,41C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A,74B,74C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140A,140B,140C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141A,141B,141C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240A,240B,240C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241A,241B,241C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Method "6" for category 0 adds the listed C and E totals unscaled.
                .Fhyo2_2Kingaku19A = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,40E", zeiritsuKubun) _
                                   - DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C,41E", zeiritsuKubun) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C,74E", zeiritsuKubun) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140C,140E", zeiritsuKubun) _
                                   - DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141C,141E", zeiritsuKubun) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240C,240E", zeiritsuKubun) _
                                   - DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241C,241E", zeiritsuKubun)
            End If

            ' Kingaku19B
            fi = 1
            ' Category 1 reload. The method "4" branch needs the rate for the A codes and 0.8 for
            ' the C codes.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' "40C" = 1,001 gives 800 and "41C" = 101 gives 80, so the C codes add 720 before the
            ' A-code and 74 terms.
            If ShiireZeiHoho.Equals("4") Then
                ' For category 1, each C-code total is multiplied by 0.8 and truncated on its
                ' own.
                .Fhyo2_2Kingaku19B = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C", zeiritsuKubun) * 0.8D, 0) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C", zeiritsuKubun) * 0.8D, 0)) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C", zeiritsuKubun) * 0.8D, 0)
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Method "5" for category 1 uses the same code lists as Kingaku19A, with category
                ' 1's percent and divisor.
                .Fhyo2_2Kingaku19B = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,40B,40C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A,41B,41C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A,74B,74C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140A,140B,140C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141A,141B,141C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240A,240B,240C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241A,241B,241C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Each code pair is summed by DenpyoCalcMap first. "40C,40E" totalling 501 + 500
                ' gives 800 (800.8) through one RoundDown.
                .Fhyo2_2Kingaku19B = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,40E", zeiritsuKubun) * 0.8D, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C,41E", zeiritsuKubun) * 0.8D, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C,74E", zeiritsuKubun) * 0.8D, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140C,140E", zeiritsuKubun) * 0.8D, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141C,141E", zeiritsuKubun) * 0.8D, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240C,240E", zeiritsuKubun) * 0.8D, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241C,241E", zeiritsuKubun) * 0.8D, 0)
            End If

            ' Kingaku19C
            fi = 2
            ' Category 2 reload; Bunshi replaces 0.8 on the C codes.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' With a Bunshi of 0.5, "40C,44C" totalling 1,001 gives 500 (500.5).
            If ShiireZeiHoho.Equals("4") Then
                ' Codes 44A and 44C appear only in the added lists; the subtracted returns
                ' lists never include them.
                .Fhyo2_2Kingaku19C = (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,44A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,44C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   + (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' The 44 codes join the 40 codes in one sum, and the 144 and 244 codes likewise
                ' join 140 and 240.
                .Fhyo2_2Kingaku19C = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,40B,40C,44A,44B,44C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A,41B,41C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A,74B,74C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140A,140B,140C,144A,144B,144C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141A,141B,141C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240A,240B,240C,244A,244B,244C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241A,241B,241C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Under method "6", the C and E codes of a group are summed in one call and
                ' then scaled by Bunshi, so they share one truncation.
                .Fhyo2_2Kingaku19C = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,44C,40E,44E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C,41E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C,74E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140C,144C,140E,144E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141C,141E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240C,244C,240E,244E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241C,241E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku20A
            fi = 0
            ' Category 0 reload for Kingaku20A, which switches the code lists to the 60, 61 and 76
            ' set.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' At 10/110, "60A" = 1,100 gives 100, and "60C" = 20 is added unscaled.
            If ShiireZeiHoho.Equals("4") Then
                ' Kingaku20 repeats the Kingaku19 structure with the 60, 61 and 76 codes, and
                ' the 160, 161, 260 and 261 codes, in place of 40, 41, 74 and 140, 141, 240,
                ' 241.
                .Fhyo2_2Kingaku20A = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C", zeiritsuKubun) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C", zeiritsuKubun) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C", zeiritsuKubun)
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Method "5" mirrors Kingaku19A under "5", using the 60, 61, 76, 160, 161, 260 and
                ' 261 lists.
                .Fhyo2_2Kingaku20A = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A,60B,60C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A,61B,61C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A,76B,76C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160A,160B,160C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161A,161B,161C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260A,260B,260C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261A,261B,261C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Unscaled C and E pairs, mirroring Kingaku19A under "6".
                .Fhyo2_2Kingaku20A = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C,60E", zeiritsuKubun) _
                                   - DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C,61E", zeiritsuKubun) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C,76E", zeiritsuKubun) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160C,160E", zeiritsuKubun) _
                                   - DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161C,161E", zeiritsuKubun) _
                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260C,260E", zeiritsuKubun) _
                                   - DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261C,261E", zeiritsuKubun)
            End If

            ' Kingaku20B
            fi = 1
            ' Category 1 reload for Kingaku20B.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Category 1 under "4": the A codes are taxed at category 1's rate, and each C
                ' code is multiplied by 0.8 and truncated on its own.
                .Fhyo2_2Kingaku20B = (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C", zeiritsuKubun) * 0.8D, 0)) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C", zeiritsuKubun) * 0.8D, 0)) _
                                   + (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C", zeiritsuKubun) * 0.8D, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Mirrors Kingaku19B under "5", with the 60-series codes.
                .Fhyo2_2Kingaku20B = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A,60B,60C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A,61B,61C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A,76B,76C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160A,160B,160C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161A,161B,161C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260A,260B,260C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261A,261B,261C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Mirrors Kingaku19B under "6": each C+E pair is multiplied by 0.8 and truncated
                ' once.
                .Fhyo2_2Kingaku20B = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C,60E", zeiritsuKubun) * 0.8D, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C,61E", zeiritsuKubun) * 0.8D, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C,76E", zeiritsuKubun) * 0.8D, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160C,160E", zeiritsuKubun) * 0.8D, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161C,161E", zeiritsuKubun) * 0.8D, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260C,260E", zeiritsuKubun) * 0.8D, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261C,261E", zeiritsuKubun) * 0.8D, 0)
            End If

            ' Kingaku20C
            fi = 2
            ' Category 2 reload for Kingaku20C.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Codes 64A and 64C are added on the purchase side only.
                .Fhyo2_2Kingaku20C = (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A,64A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C,64C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   + (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' The 64 codes join 60, 164 joins 160 and 264 joins 260, on the purchase side
                ' only.
                .Fhyo2_2Kingaku20C = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A,60B,60C,64A,64B,64C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A,61B,61C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A,76B,76C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160A,160B,160C,164A,164B,164C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161A,161B,161C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260A,260B,260C,264A,264B,264C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261A,261B,261C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Bunshi is applied once to each combined list, so the codes in a list share one
                ' truncation.
                .Fhyo2_2Kingaku20C = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C,64C,60E,64E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C,61E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C,76E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160C,164C,160E,164E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161C,161E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260C,264C,260E,264E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261C,261E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku10D
            fi = 3
            ' Category 3 reload. From here the D and E fields belong to Fhyo2_1 rather than
            ' Fhyo2_2.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' With "40A", "50A" and "60A" each 1,095 at 10/110, one RoundDown gives 298, whereas
            ' truncating each would give 99 × 3 = 297.
            If ShiireZeiHoho.Equals("4") Then
                ' Kingaku10D sums three code groups per side in a single call, so category 3
                ' is truncated once per side rather than once per group.
                .Fhyo2_1Kingaku10D = (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,50A,60A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,50C,60C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A,51A,61A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C,51C,61C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Method "5" sums nine codes per side, and each side is truncated once.
                .Fhyo2_1Kingaku10D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,40B,40C,50A,50B,50C,60A,60B,60C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A,41B,41C,51A,51B,51C,61A,61B,61C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Six C and E codes per side, with Bunshi applied once.
                .Fhyo2_1Kingaku10D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,50C,60C,40E,50E,60E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C,51C,61C,41E,51E,61E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku10E
            fi = 4
            ' Category 4 reload for Kingaku10E.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Kingaku10E adds the 44, 54 and 64 codes to the purchases only; the returns
                ' list matches Kingaku10D.
                .Fhyo2_1Kingaku10E = (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,44A,50A,54A,60A,64A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,44C,50C,54C,60C,64C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A,51A,61A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C,51C,61C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Eighteen purchase codes against nine return codes, taxed once per side.
                .Fhyo2_1Kingaku10E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,40B,40C,44A,44B,44C,50A,50B,50C,54A,54B,54C,60A,60B,60C,64A,64B,64C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A,41B,41C,51A,51B,51C,61A,61B,61C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Twelve purchase codes against six return codes, each side multiplied by Bunshi
                ' once.
                .Fhyo2_1Kingaku10E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,44C,50C,54C,60C,64C,40E,44E,50E,54E,60E,64E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C,51C,61C,41E,51E,61E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku12D
            fi = 3
            ' Category 3 reload. Kingaku12D groups 140, 150 and 160 together, and 240, 250 and
            ' 260.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Under method "4" this is 0, as with Kingaku12A to 12C.
                .Fhyo2_1Kingaku12D = 0
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Two-step truncation as in Kingaku12: the rate is applied first, then 0.8 or
                ' 0.5.
                .Fhyo2_1Kingaku12D = Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140A,140B,140C,150A,150B,150C,160A,160B,160C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141A,141B,141C,151A,151B,151C,161A,161B,161C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240A,240B,240C,250A,250B,250C,260A,260B,260C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241A,241B,241C,251A,251B,251C,261A,261B,261C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Method "6" for category 3 multiplies each group by Bunshi rather than by 0.8 or
                ' 0.5.
                .Fhyo2_1Kingaku12D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140C,150C,160C,140E,150E,160E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141C,151C,161C,141E,151E,161E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240C,250C,260C,240E,250E,260E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241C,251C,261C,241E,251E,261E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku12E
            fi = 4
            ' Category 4 reload for Kingaku12E.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Method "4" gives 0 here, as on the other Kingaku12 lines.
            If ShiireZeiHoho.Equals("4") Then
                .Fhyo2_1Kingaku12E = 0
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Adds 144, 154 and 164 to the 80 group, and 244, 254 and 264 to the 50 group. The
                ' return lists match Kingaku12D.
                .Fhyo2_1Kingaku12E = Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140A,140B,140C,144A,144B,144C,150A,150B,150C,154A,154B,154C,160A,160B,160C,164A,164B,164C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141A,141B,141C,151A,151B,151C,161A,161B,161C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240A,240B,240C,244A,244B,244C,250A,250B,250C,254A,254B,254C,260A,260B,260C,264A,264B,264C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241A,241B,241C,251A,251B,251C,261A,261B,261C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Same code additions as the method "5" branch, restricted to columns C and E and
                ' multiplied by Bunshi.
                .Fhyo2_1Kingaku12E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140C,144C,150C,154C,160C,164C,140E,144E,150E,154E,160E,164E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141C,151C,161C,141E,151E,161E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240C,244C,250C,254C,260C,264C,240E,244E,250E,254E,260E,264E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241C,251C,261C,241E,251E,261E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku16D
            fi = 3
            ' Category 3 reload for Kingaku16D.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Kingaku16D and 16E use identical code lists and differ only in category, fi
                ' 3 against fi 4.
                .Fhyo2_1Kingaku16D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A,75A,76A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C,75C,76C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Nine codes are summed in one call and taxed once.
                .Fhyo2_1Kingaku16D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A,74B,74C,75A,75B,75C,76A,76B,76C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Six C and E codes, multiplied by Bunshi once.
                .Fhyo2_1Kingaku16D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C,75C,76C,74E,75E,76E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku16E
            fi = 4
            ' Category 4 reload. The code lists match Kingaku16D, so only the category changes.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' The same formula as Kingaku16D under "4", with category 4's key, rate and
                ' Bunshi.
                .Fhyo2_1Kingaku16E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A,75A,76A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C,75C,76C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' The same nine-code sum as Kingaku16D under "5", for category 4.
                .Fhyo2_1Kingaku16E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A,74B,74C,75A,75B,75C,76A,76B,76C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' The same six-code sum as Kingaku16D under "6", for category 4.
                .Fhyo2_1Kingaku16E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C,75C,76C,74E,75E,76E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku19D
            fi = 3
            ' Category 3 reload for Kingaku19D.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Same structure as Kingaku19C but for category 3, without the 44 codes.
                .Fhyo2_1Kingaku19D = (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   + (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' Under method "5" the code lists match Kingaku19A's, applied to category 3.
                .Fhyo2_1Kingaku19D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,40B,40C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A,41B,41C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A,74B,74C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140A,140B,140C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141A,141B,141C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240A,240B,240C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241A,241B,241C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Unlike Kingaku19A, method "6" here multiplies each pair by Bunshi.
                .Fhyo2_1Kingaku19D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,40E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C,41E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C,74E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140C,140E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141C,141E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240C,240E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241C,241E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku19E
            fi = 4
            ' Category 4 reload for Kingaku19E.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Like Kingaku19C, the 44 codes are added to the purchases only.
                .Fhyo2_1Kingaku19E = (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,44A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,44C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   + (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' The same lists as Kingaku19C under "5", with category 4's key.
                .Fhyo2_1Kingaku19E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40A,40B,40C,44A,44B,44C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41A,41B,41C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74A,74B,74C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140A,140B,140C,144A,144B,144C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141A,141B,141C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240A,240B,240C,244A,244B,244C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241A,241B,241C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' The same lists as Kingaku19C under "6", multiplied by category 4's Bunshi.
                .Fhyo2_1Kingaku19E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "40C,44C,40E,44E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "41C,41E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "74C,74E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "140C,144C,140E,144E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "141C,141E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "240C,244C,240E,244E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "241C,241E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku20D
            fi = 3
            ' Category 3 reload for Kingaku20D.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Same structure as Kingaku20C but for category 3, without the 64 codes.
                .Fhyo2_1Kingaku20D = (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   + (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' The same 60-series lists as Kingaku20A under "5", for category 3.
                .Fhyo2_1Kingaku20D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A,60B,60C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A,61B,61C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A,76B,76C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160A,160B,160C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161A,161B,161C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260A,260B,260C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261A,261B,261C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' Each C+E pair is multiplied by Bunshi, as in Kingaku19D under "6".
                .Fhyo2_1Kingaku20D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C,60E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C,61E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C,76E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160C,160E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161C,161E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260C,260E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261C,261E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' Kingaku20E
            fi = 4
            ' Category 4 reload for Kingaku20E.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ShiireZeiHoho.Equals("4") Then
                ' Under "4", the 64 codes join the 60 codes on the purchase side only, as in
                ' Kingaku20C.
                .Fhyo2_1Kingaku20E = (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A,64A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C,64C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   - (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)) _
                                   + (Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                      + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0))
            ElseIf ShiireZeiHoho.Equals("5") Then
                ' The same lists as Kingaku20C under "5", for category 4.
                .Fhyo2_1Kingaku20E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60A,60B,60C,64A,64B,64C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61A,61B,61C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76A,76B,76C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160A,160B,160C,164A,164B,164C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161A,161B,161C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.8D, 0) _
                                   + Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260A,260B,260C,264A,264B,264C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0) _
                                   - Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261A,261B,261C", zeiritsuKubun) * ZeiritsuPercent / ZeirigakuKeisanBunbo, 0) * 0.5D, 0)
            ElseIf ShiireZeiHoho.Equals("6") Then
                ' The same lists as Kingaku20C under "6", multiplied by category 4's Bunshi.
                .Fhyo2_1Kingaku20E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "60C,64C,60E,64E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "61C,61E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "76C,76E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "160C,164C,160E,164E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "161C,161E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "260C,264C,260E,264E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                   - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "261C,261E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            '------------------------------------------------------
            ' 壱の付表（課税標準額・消費税額）
            '------------------------------------------------------
            ' FHyo1_2Kingaku1A
            fi = 0
            ' The Fhyo1 base lines follow the same sales rules as the array-based Fhyo4 fields
            ' but read code lists. Method "1" scales A and adds B, "2" scales A+B+C, and "3"
            ' adds B and D unscaled.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            ' zeiritsuKubun now holds category 0's key. Without this reload, the calls below would
            ' use category 4's key left by Kingaku20E.
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Column B codes are read under every method, A codes under "1" and "2", C codes only
            ' under "2", and D codes only under "3".
            If ZeiHoho.Equals("1") Then
                ' With a divisor of 110, A codes totalling 11,000 give 10,000, and B codes of 300
                ' bring the base to 10,300.
                .Fhyo1_2Kingaku1A = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                  + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun)
            ElseIf ZeiHoho.Equals("2") Then
                ' All 21 codes are summed in one call and truncated once.
                .Fhyo1_2Kingaku1A = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Methods "3" use only the B and D codes and no divisor.
                .Fhyo1_2Kingaku1A = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_2Kingaku1B
            fi = 1
            ' Category 1 reload for Fhyo1_2Kingaku1B.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ZeiHoho.Equals("1") Then
                ' With a divisor of 108, A codes of 5,400 give 5,000, and B codes of 200 bring the
                ' total to 5,200.
                .Fhyo1_2Kingaku1B = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                  + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun)
            ElseIf ZeiHoho.Equals("2") Then
                ' With a divisor of 108, 21 codes totalling 2,000 give 1,851 (1,851.85).
                .Fhyo1_2Kingaku1B = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 1's B and D codes, taken unscaled.
                .Fhyo1_2Kingaku1B = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_2Kingaku1C
            fi = 2
            ' Category 2 reload for Fhyo1_2Kingaku1C.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Example: A codes of 1,100 at 110 give 1,000, and adding B = 50 gives 1,050. The
            ' outer RoundDown leaves a whole-number sum unchanged.
            If ZeiHoho.Equals("1") Then
                ' For category 2 under method "1", an outer RoundDown also wraps the added B
                ' total.
                .Fhyo1_2Kingaku1C = Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                   + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Category 2's 21-code sum, truncated once.
                .Fhyo1_2Kingaku1C = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 2's B and D codes, unscaled.
                .Fhyo1_2Kingaku1C = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_2Kingaku1_1A
            fi = 0
            ' Reload back to category 0 for the _1 fields, after the C block left category 2
            ' loaded.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Under method "1", _1A wraps the sum in an outer RoundDown, unlike Fhyo1_2Kingaku1A.
            ' When the B total is a whole number, the two fields are equal.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_2Kingaku1_1A = Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                     + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' The same 21-code quotient as Fhyo1_2Kingaku1A under "2", so the two fields
                ' match.
                .Fhyo1_2Kingaku1_1A = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' The same B and D total as Fhyo1_2Kingaku1A under "3".
                .Fhyo1_2Kingaku1_1A = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_2Kingaku1_1B
            fi = 1
            ' Category 1 reload for Fhyo1_2Kingaku1_1B.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Same shape as _1A under method "1", with category 1's divisor.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_2Kingaku1_1B = Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                     + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Matches Fhyo1_2Kingaku1B under method "2".
                .Fhyo1_2Kingaku1_1B = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Matches Fhyo1_2Kingaku1B under method "3".
                .Fhyo1_2Kingaku1_1B = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_2Kingaku1_1C
            fi = 2
            ' Category 2 reload for Fhyo1_2Kingaku1_1C.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Same expression as Fhyo1_2Kingaku1C under "1", outer RoundDown included.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_2Kingaku1_1C = Math.RoundDown(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                     + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Matches Fhyo1_2Kingaku1C under method "2".
                .Fhyo1_2Kingaku1_1C = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Matches Fhyo1_2Kingaku1C under method "3".
                .Fhyo1_2Kingaku1_1C = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_2Kingaku2A
            fi = 0
            ' Category 0 reload; the tax lines below use ZeiritsuPercent as well as the divisor.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' If RoundDownUnder1000 returns 10,000 and the percent is 10, the tax is 10,000 × 0.1
            ' = 1,000.
            If ZeiHoho.Equals("1") Then
                ' Under method "1", the tax base is the scaled A total alone, without the B
                ' total that Fhyo1_2Kingaku1A includes. It passes through RoundDownUnder1000,
                ' is then multiplied by ZeiritsuPercent × 0.01, and is truncated.
                .Fhyo1_2Kingaku2A = Math.RoundDown(RoundDownUnder1000(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo) _
                                                   * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Method "2" taxes the value Fhyo1_2Kingaku1A already holds, so this block
                ' must stay after the one that sets it. Moved earlier, it would read whatever
                ' the new row holds by default and the tax would not match the base shown in
                ' 1A.
                .Fhyo1_2Kingaku2A = Math.RoundDown(RoundDownUnder1000(.Fhyo1_2Kingaku1A) * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Method "3" puts no tax here; that method's amount is in the _Add field.
                .Fhyo1_2Kingaku2A = 0
            End If

            ' FHyo1_2Kingaku2A_Add
            fi = 0
            ' Category 0 reload for the _Add field that goes with Kingaku2A.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ZeiHoho.Equals("1") Then
                ' Under method "1", the _Add field for category 0 holds the C totals unscaled.
                ' Categories 1 to 4 multiply them by Bunshi instead.
                .Fhyo1_2Kingaku2A_Add = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C", zeiritsuKubun)
            ElseIf ZeiHoho.Equals("2") Then
                ' Method "2" puts everything into Kingaku2A and leaves this field at 0.
                .Fhyo1_2Kingaku2A_Add = 0
            ElseIf ZeiHoho.Equals("3") Then
                ' Method "3" combines the C and E totals.
                .Fhyo1_2Kingaku2A_Add = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C,10E,11E,12E,13E,14E,15E,16E", zeiritsuKubun)
            End If

            ' FHyo1_2Kingaku2B
            fi = 1
            ' Category 1 reload for Fhyo1_2Kingaku2B.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Same as Kingaku2A under "1", with category 1's divisor and percent. A percent of 8
            ' gives a multiplier of 0.08, so a RoundDownUnder1000 result of 50,000 gives 4,000.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_2Kingaku2B = Math.RoundDown(RoundDownUnder1000(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo) _
                                                   * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Method "2" reads Fhyo1_2Kingaku1B, so this block has to follow the 1B block
                ' above. Reordering changes the result, not just the layout.
                .Fhyo1_2Kingaku2B = Math.RoundDown(RoundDownUnder1000(.Fhyo1_2Kingaku1B) * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' As for Kingaku2A, method "3" carries the tax in the _Add field instead.
                .Fhyo1_2Kingaku2B = 0
            End If

            ' FHyo1_2Kingaku2B_Add
            fi = 1
            ' Category 1 reload; the _Add line reads Bunshi.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' With a Bunshi of 0.5, C codes totalling 1,001 give 500.
            If ZeiHoho.Equals("1") Then
                ' Category 1 scales the C totals by Bunshi and truncates.
                .Fhyo1_2Kingaku2B_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Zero under method "2", which puts all of the tax into Kingaku2B.
                .Fhyo1_2Kingaku2B_Add = 0
            ElseIf ZeiHoho.Equals("3") Then
                ' Under method "3" the C and E codes are summed and multiplied by Bunshi once.
                .Fhyo1_2Kingaku2B_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C,10E,11E,12E,13E,14E,15E,16E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' FHyo1_2Kingaku2C_95Over
            fi = 2
            ' Category 2 reload for the 95Over line.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Example: A codes of 11,050 at a divisor of 110 give 10,045 after the inner
            ' RoundDown, and that value is passed to RoundDownUnder1000.
            If ZeiHoho.Equals("1") Then
                ' In each 95Over/95Under pair, the Under variant adds the 42F/52F/62F total to
                ' the base before RoundDownUnder1000 under methods "1" and "2". Under method
                ' "3" it adds that total to the _Add figure instead. In this line, the scaled
                ' A total is truncated before RoundDownUnder1000, unlike in 2A and 2B.
                .Fhyo1_2Kingaku2C_95Over = Math.RoundDown(RoundDownUnder1000(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)) _
                                                          * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Method "2" reads Fhyo1_2Kingaku1C, so this block must stay after the 1C
                ' block. The 95Under block below depends on 1C in the same way.
                .Fhyo1_2Kingaku2C_95Over = Math.RoundDown(RoundDownUnder1000(.Fhyo1_2Kingaku1C) * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Zero under method "3"; the figure goes to the _Add field.
                .Fhyo1_2Kingaku2C_95Over = 0
            End If

            ' FHyo1_2Kingaku2C_95Over_Add
            fi = 2
            ' Category 2 reload for the 95Over _Add line.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' The same C-code term as Fhyo1_2Kingaku2B_Add, using category 2's Bunshi.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_2Kingaku2C_95Over_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Zero under method "2".
                .Fhyo1_2Kingaku2C_95Over_Add = 0
            ElseIf ZeiHoho.Equals("3") Then
                ' C and E codes multiplied by category 2's Bunshi, with one truncation.
                .Fhyo1_2Kingaku2C_95Over_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C,10E,11E,12E,13E,14E,15E,16E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' FHyo1_2Kingaku2C_95Under
            fi = 2
            ' Category 2 reload for the 95Under line.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            If ZeiHoho.Equals("1") Then
                ' The F-column total is added to the truncated scaled amount before
                ' RoundDownUnder1000, so both are rounded as one base.
                .Fhyo1_2Kingaku2C_95Under = Math.RoundDown(RoundDownUnder1000(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                                              + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "42F,52F,62F", zeiritsuKubun)) _
                                                           * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Fhyo1_2Kingaku1C must already be set. The 42F/52F/62F total is added to it
                ' before RoundDownUnder1000, so both share one base and one truncation.
                .Fhyo1_2Kingaku2C_95Under = Math.RoundDown(RoundDownUnder1000(.Fhyo1_2Kingaku1C + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "42F,52F,62F", zeiritsuKubun)) _
                                                           * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Zero under method "3"; the F-column tax moves to the 95Under _Add line.
                .Fhyo1_2Kingaku2C_95Under = 0
            End If

            ' FHyo1_2Kingaku2C_95Under_Add
            fi = 2
            ' Category 2 reload for the 95Under _Add line.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Under method "1" this matches the 95Over _Add value. The pair differs only under
            ' "3".
            If ZeiHoho.Equals("1") Then
                .Fhyo1_2Kingaku2C_95Under_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Zero under method "2".
                .Fhyo1_2Kingaku2C_95Under_Add = 0
            ElseIf ZeiHoho.Equals("3") Then
                ' Under method "3", the F-column total is taxed separately at ZeiritsuPercent
                ' × 0.01 and truncated on its own, then added to the Bunshi-scaled C and E
                ' totals.
                .Fhyo1_2Kingaku2C_95Under_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C,10E,11E,12E,13E,14E,15E,16E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                              + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "42F,52F,62F", zeiritsuKubun) * (ZeiritsuPercent * 0.01D), 0)
            End If

            ' FHyo1_1Kingaku1D
            fi = 3
            ' Category 3 reload. The base and tax fields now belong to Fhyo1_1.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Method "1" for category 3 has no outer RoundDown, unlike Fhyo1_2Kingaku1C. With a
            ' divisor of 110, A codes of 1,100 give 1,000.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_1Kingaku1D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                  + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun)
            ElseIf ZeiHoho.Equals("2") Then
                ' Under method "2" the quotient is truncated, as in the other base lines.
                ' Fhyo1_1Kingaku2D reads it later. Fhyo1_1Kingaku1_1D below truncates the same
                ' quotient.
                .Fhyo1_1Kingaku1D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 3's B and D codes, unscaled.
                .Fhyo1_1Kingaku1D = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_1Kingaku1E
            fi = 4
            ' Category 4 reload for Fhyo1_1Kingaku1E.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Method "1" for category 4: scaled and truncated A codes plus unscaled B codes.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_1Kingaku1E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                  + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun)
            ElseIf ZeiHoho.Equals("2") Then
                ' Category 4's 21-code sum, truncated once; Fhyo1_1Kingaku2E_95Over reads this
                ' value under "2".
                .Fhyo1_1Kingaku1E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Category 4's B and D codes, unscaled.
                .Fhyo1_1Kingaku1E = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_1Kingaku1_1D
            fi = 3
            ' Category 3 reload for the _1D field.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Identical to Fhyo1_1Kingaku1D under method "1", so the two fields match.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_1Kingaku1_1D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                    + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun)
            ElseIf ZeiHoho.Equals("2") Then
                ' Identical to Fhyo1_1Kingaku1D under method "2".
                .Fhyo1_1Kingaku1_1D = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Identical to Fhyo1_1Kingaku1D under method "3".
                .Fhyo1_1Kingaku1_1D = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_1Kingaku1_1E
            fi = 4
            ' Category 4 reload for the _1E field.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Identical to Fhyo1_1Kingaku1E under method "1".
            If ZeiHoho.Equals("1") Then
                .Fhyo1_1Kingaku1_1E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                    + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", zeiritsuKubun)
            ElseIf ZeiHoho.Equals("2") Then
                ' Identical to Fhyo1_1Kingaku1E under method "2".
                .Fhyo1_1Kingaku1_1E = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Identical to Fhyo1_1Kingaku1E under method "3".
                .Fhyo1_1Kingaku1_1E = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", zeiritsuKubun)
            End If

            ' FHyo1_1Kingaku2D
            fi = 3
            ' Category 3 reload for Fhyo1_1Kingaku2D.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Under "1", the unrounded scaled A total goes to RoundDownUnder1000, as in Kingaku2A
            ' and 2B, without the B codes.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_1Kingaku2D = Math.RoundDown(RoundDownUnder1000(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo) _
                                                   * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Reads Fhyo1_1Kingaku1D, which method "2" stores as a truncated quotient.
                ' RoundDownUnder1000 is applied before it is taxed, and this block must run
                ' after the 1D block.
                .Fhyo1_1Kingaku2D = Math.RoundDown(RoundDownUnder1000(.Fhyo1_1Kingaku1D) * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Zero under method "3"; the tax is in Fhyo1_1Kingaku2D_Add.
                .Fhyo1_1Kingaku2D = 0
            End If

            ' FHyo1_1Kingaku2D_Add
            fi = 3
            ' Category 3 reload for the _Add line.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' With a Bunshi of 0.5, C codes of 2,001 give 1,000.
            If ZeiHoho.Equals("1") Then
                ' Category 3 scales the C totals by Bunshi under methods "1" and "3".
                .Fhyo1_1Kingaku2D_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Zero under method "2".
                .Fhyo1_1Kingaku2D_Add = 0
            ElseIf ZeiHoho.Equals("3") Then
                ' C and E codes multiplied by category 3's Bunshi once.
                .Fhyo1_1Kingaku2D_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C,10E,11E,12E,13E,14E,15E,16E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' FHyo1_1Kingaku2E_95Over
            fi = 4
            ' Category 4 reload for the 95Over line.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Under "1", the unrounded scaled A total goes to RoundDownUnder1000, unlike
            ' Fhyo1_2Kingaku2C_95Over, which truncates it first.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_1Kingaku2E_95Over = Math.RoundDown(RoundDownUnder1000(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo) _
                                                          * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Reads Fhyo1_1Kingaku1E, so this block must follow the 1E block. The 95Under
                ' variant below repeats the dependency.
                .Fhyo1_1Kingaku2E_95Over = Math.RoundDown(RoundDownUnder1000(.Fhyo1_1Kingaku1E) * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Zero under method "3".
                .Fhyo1_1Kingaku2E_95Over = 0
            End If

            ' FHyo1_1Kingaku2E_95Over_Add
            fi = 4
            ' Category 4 reload for the 95Over _Add line.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' C codes multiplied by category 4's Bunshi, the same term as the 95Under _Add line
            ' under "1".
            If ZeiHoho.Equals("1") Then
                .Fhyo1_1Kingaku2E_95Over_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Zero under method "2".
                .Fhyo1_1Kingaku2E_95Over_Add = 0
            ElseIf ZeiHoho.Equals("3") Then
                ' C and E codes multiplied by Bunshi once, the same as the first term of the
                ' 95Under _Add line under "3".
                .Fhyo1_1Kingaku2E_95Over_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C,10E,11E,12E,13E,14E,15E,16E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            End If

            ' FHyo1_1Kingaku2E_95Under
            fi = 4
            ' Category 4 reload for the 95Under line.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Under "1", the F-column total is added to the truncated scaled A total before
            ' RoundDownUnder1000.
            If ZeiHoho.Equals("1") Then
                ' Same as Fhyo1_2Kingaku2C_95Under but for category 4.
                .Fhyo1_1Kingaku2E_95Under = Math.RoundDown(RoundDownUnder1000(Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", zeiritsuKubun) * 100 / ZeirigakuKeisanBunbo, 0) _
                                                                              + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "42F,52F,62F", zeiritsuKubun)) _
                                                           * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Fhyo1_1Kingaku1E must already be set. The 42F, 52F and 62F total joins it before
                ' RoundDownUnder1000.
                .Fhyo1_1Kingaku2E_95Under = Math.RoundDown(RoundDownUnder1000(.Fhyo1_1Kingaku1E + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "42F,52F,62F", zeiritsuKubun)) _
                                                           * (ZeiritsuPercent * 0.01D), 0)
            ElseIf ZeiHoho.Equals("3") Then
                ' Zero under method "3"; the F-column term is in the _Add line.
                .Fhyo1_1Kingaku2E_95Under = 0
            End If

            ' FHyo1_1Kingaku2E_95Under_Add
            fi = 4
            ' Category 4 reload for the last _Add line.
            ZeirigakuKeisanBunbo = ZeirigakuKeisanBunboKokuzeiVR051(fi)
            zeiritsuKubun = ZeiritsuKubunListVR051(fi)
            ZeiritsuPercent = ZeiritsuPercentKokuzeiVR051(fi)
            ZeirigakuKeisanBunshi = ZeirigakuKeisanBunshiKokuzeiVR051(fi)
            ' Under method "1" this equals the 95Over _Add value for category 4.
            If ZeiHoho.Equals("1") Then
                .Fhyo1_1Kingaku2E_95Under_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0)
            ElseIf ZeiHoho.Equals("2") Then
                ' Zero under method "2".
                .Fhyo1_1Kingaku2E_95Under_Add = 0
            ElseIf ZeiHoho.Equals("3") Then
                ' The F-column total here is multiplied by the fixed literal 0.078, not by
                ' ZeiritsuPercent × 0.01 as in Fhyo1_2Kingaku2C_95Under_Add. A change to the
                ' category 4 percent therefore does not reach this term.
                .Fhyo1_1Kingaku2E_95Under_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C,10E,11E,12E,13E,14E,15E,16E", zeiritsuKubun) * ZeirigakuKeisanBunshi, 0) _
                                              + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "42F,52F,62F", zeiritsuKubun) * 0.078D, 0)
            End If

        End With

        ' The row is added only after every field is set. It joins the table of the dataset
        ' created at the start, which therefore holds this one row.
        vr051CalcData.C_ZaiDivideVR051Calc.AddC_ZaiDivideVR051CalcRow(vr051CalcRowData)

        ' The caller receives a dataset whose C_ZaiDivideVR051Calc table holds just the row built
        ' above.
        Return vr051CalcData

    End Function

#End Region

End Class
