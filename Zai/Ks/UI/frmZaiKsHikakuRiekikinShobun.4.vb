' Fills the comparison columns of a two-period amount screen: for each row it reads a
' current-period (Toki) box and a prior-period (Zenki) box through CalculateValue and writes a
' difference and a percentage ratio into the row's derived boxes via DBValue. Calculate drives all
' of it, and the two private functions supply the per-row formulas. Calculate reads the
' class-level tokiMishobunRieki and zenkiMishobunRieki and writes the class-level tokiKurikoshi
' and zenkiKurikoshi. Within Calculate, each period's subtotal must be summed before the total row
' and the carry-forward amounts that depend on it.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data

Partial Public Class frmZaiKsHikakuRiekikinShobun
    Inherits Framework.UI.TreePageBase2

#Region "定数"

#End Region '定数

#Region "メンバー"

    ''' <summary>
    ''' 金額計算
    ''' </summary>
    Private Sub Calculate()

        ' Holds the unbounded current-period sum of the unappropriated amount plus the eight
        ' withdrawal amounts; the total row and carry-forward use this raw value rather than the
        ' bounded one written to the subtotal box.
        Dim totalTorikuzushiRiekiForZenkihi As Decimal
        ' Prior-period counterpart of the local above, built from the same nine terms and used the
        ' same way.
        Dim zenkiTotalTorikuzushiRieki As Decimal

        '未処分利益剰余金
        txtRiekiMishobunRiekiSagaku.DBValue = CalcZenkihiZogengaku(tokiMishobunRieki, zenkiMishobunRieki)
        ' The first row takes its amounts from class-level fields instead of boxes; the same
        ' fields also start both subtotals, so they must hold current values before Calculate
        ' runs.
        txtRiekiMishobunRiekiZenkihi.DBValue = CalcZenkihi(tokiMishobunRieki, zenkiMishobunRieki)

        '取崩し 海外投資等損失準備金取崩額
        txtRiekiKaigaiToshiTorikuzushiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiKaigaiToshiTorikuzushiKingaku.CalculateValue, txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.CalculateValue)
        ' Every withdrawal row follows the same pattern: difference first, then ratio, each
        ' rereading CalculateValue. For example, current 500 and prior 400 give a difference of
        ' 100 and a ratio of 125.
        txtRiekiKaigaiToshiTorikuzushiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiKaigaiToshiTorikuzushiKingaku.CalculateValue, txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.CalculateValue)

        '取崩し 特別償却準備金取崩額
        txtRiekiTokuShokyakuTorikuzushiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiTokuShokyakuTorikuzushiKingaku.CalculateValue, txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.CalculateValue)
        txtRiekiTokuShokyakuTorikuzushiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiTokuShokyakuTorikuzushiKingaku.CalculateValue, txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.CalculateValue)

        '取崩し 固定資産圧縮積立金取崩額
        txtRiekiKoteiShisanTorikuzushiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiKoteiShisanTorikuzushiKingaku.CalculateValue, txtRiekiZenkiKoteiShisanTorikuzushiKingaku.CalculateValue)
        txtRiekiKoteiShisanTorikuzushiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiKoteiShisanTorikuzushiKingaku.CalculateValue, txtRiekiZenkiKoteiShisanTorikuzushiKingaku.CalculateValue)

        '取崩し 買換資産圧縮積立金取崩額
        txtRiekiKaikaeShisanTorikuzushiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiKaikaeShisanTorikuzushiKingaku.CalculateValue, txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.CalculateValue)
        txtRiekiKaikaeShisanTorikuzushiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiKaikaeShisanTorikuzushiKingaku.CalculateValue, txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.CalculateValue)

        '取崩し 新安定(旧圧縮)積立金取崩額
        txtRiekiAsshukuKanjoTorikuzushiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.CalculateValue, txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.CalculateValue)
        ' The boxes use the AsshukuKanjo names while the comment labels the row differently; go by
        ' the box names when matching this row to its sum terms.
        txtRiekiAsshukuKanjoTorikuzushiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.CalculateValue, txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.CalculateValue)

        '取崩し 配当準備積立金取崩額
        txtRiekiHaitoJunbiTorikuzushiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiHaitoJunbiTorikuzushiKingaku.CalculateValue, txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.CalculateValue)
        txtRiekiHaitoJunbiTorikuzushiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiHaitoJunbiTorikuzushiKingaku.CalculateValue, txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.CalculateValue)

        '取崩し 退職給与準備金取崩額
        txtRiekiTaishokuKyufuTorikuzushiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.CalculateValue, txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.CalculateValue)
        txtRiekiTaishokuKyufuTorikuzushiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.CalculateValue, txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.CalculateValue)

        '取崩し 別途積立金取崩額
        txtRiekiBettoTsumitateTorikuzushiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiBettoTsumitateTorikuzushiKingaku.CalculateValue, txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.CalculateValue)
        ' Last of the eight withdrawal rows; a new withdrawal row must also be added to both
        ' subtotal sums below, or it shows a difference but is missing from the totals.
        txtRiekiBettoTsumitateTorikuzushiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiBettoTsumitateTorikuzushiKingaku.CalculateValue, txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.CalculateValue)

        '小計 取崩計
        totalTorikuzushiRiekiForZenkihi = tokiMishobunRieki + _
                                            txtRiekiTokiKaigaiToshiTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiTokiTokuShokyakuTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiTokiKoteiShisanTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiTokiKaikaeShisanTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiTokiAsshukuKanjoTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiTokiHaitoJunbiTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiTokiTaishokuKyufuTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiTokiBettoTsumitateTorikuzushiKingaku.CalculateValue
        ' Only the displayed subtotal passes through CutDecimal with the box's own MaxValue and
        ' MinValue; the local keeps the unbounded sum for the calculations that follow.
        txtRiekiTokiTotalKingaku.DBValue = DecimalUtil.CutDecimal(totalTorikuzushiRiekiForZenkihi, txtRiekiTokiTotalKingaku.MaxValue, txtRiekiTokiTotalKingaku.MinValue)

        '小計 取崩計
        zenkiTotalTorikuzushiRieki = zenkiMishobunRieki + _
                                            txtRiekiZenkiKaigaiToshiTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiZenkiTokuShokyakuTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiZenkiKoteiShisanTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiZenkiKaikaeShisanTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiZenkiAsshukuKanjoTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiZenkiHaitoJunbiTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiZenkiTaishokuKyufuTorikuzushiKingaku.CalculateValue + _
                                            txtRiekiZenkiBettoTsumitateTorikuzushiKingaku.CalculateValue
        ' Same bounding for the prior-period subtotal box; zenkiTotalTorikuzushiRieki itself stays
        ' unbounded.
        txtRiekiZenkiTotalKingaku.DBValue = DecimalUtil.CutDecimal(zenkiTotalTorikuzushiRieki, txtRiekiZenkiTotalKingaku.MaxValue, txtRiekiZenkiTotalKingaku.MinValue)

        '合計
        txtRiekiTotalSagaku.DBValue = CalcZenkihiZogengaku(totalTorikuzushiRiekiForZenkihi, zenkiTotalTorikuzushiRieki)
        ' Compares the two locals directly instead of rereading the subtotal boxes, so this row is
        ' based on the raw sums.
        txtRiekiTotalZenkihi.DBValue = CalcZenkihi(totalTorikuzushiRiekiForZenkihi, zenkiTotalTorikuzushiRieki)

        '利益準備金
        txtRiekiRiekiJunbiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiRiekiJunbiKingaku.CalculateValue, txtRiekiZenkiRiekiJunbiKingaku.CalculateValue)
        ' The twelve rows from here to the end of this block are exactly the twelve amounts
        ' subtracted in each carry-forward calculation below.
        txtRiekiRiekiJunbiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiRiekiJunbiKingaku.CalculateValue, txtRiekiZenkiRiekiJunbiKingaku.CalculateValue)
        '役員賞与金
        txtRiekiYakuinShoyoSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiYakuinShoyoKingaku.CalculateValue, txtRiekiZenkiYakuinShoyoKingaku.CalculateValue)
        txtRiekiYakuinShoyoZenkihi.DBValue = CalcZenkihi(txtRiekiTokiYakuinShoyoKingaku.CalculateValue, txtRiekiZenkiYakuinShoyoKingaku.CalculateValue)
        '任意積立金
        txtRiekiNiniTsumitateSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiNiniTsumitateKingaku.CalculateValue, txtRiekiZenkiNiniTsumitateKingaku.CalculateValue)
        txtRiekiNiniTsumitateZenkihi.DBValue = CalcZenkihi(txtRiekiTokiNiniTsumitateKingaku.CalculateValue, txtRiekiZenkiNiniTsumitateKingaku.CalculateValue)
        '海外投資等損失積立金
        txtRiekiKaigaiToshiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiKaigaiToshiKingaku.CalculateValue, txtRiekiZenkiKaigaiToshiKingaku.CalculateValue)
        txtRiekiKaigaiToshiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiKaigaiToshiKingaku.CalculateValue, txtRiekiZenkiKaigaiToshiKingaku.CalculateValue)
        '特別償却準備金
        txtRiekiTokuShokyakuSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiTokuShokyakuKingaku.CalculateValue, txtRiekiZenkiTokuShokyakuKingaku.CalculateValue)
        txtRiekiTokuShokyakuZenkihi.DBValue = CalcZenkihi(txtRiekiTokiTokuShokyakuKingaku.CalculateValue, txtRiekiZenkiTokuShokyakuKingaku.CalculateValue)
        '固定資産圧縮積立金
        txtRiekiKoteiShisanSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiKoteiShisanKingaku.CalculateValue, txtRiekiZenkiKoteiShisanKingaku.CalculateValue)
        txtRiekiKoteiShisanZenkihi.DBValue = CalcZenkihi(txtRiekiTokiKoteiShisanKingaku.CalculateValue, txtRiekiZenkiKoteiShisanKingaku.CalculateValue)
        '買換資産圧縮積立金
        txtRiekiKaikaeShisanSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiKaikaeShisanKingaku.CalculateValue, txtRiekiZenkiKaikaeShisanKingaku.CalculateValue)
        txtRiekiKaikaeShisanZenkihi.DBValue = CalcZenkihi(txtRiekiTokiKaikaeShisanKingaku.CalculateValue, txtRiekiZenkiKaikaeShisanKingaku.CalculateValue)
        '新安定(旧圧縮)積立金
        txtRiekiAsshukuKanjoSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiAsshukuKanjoKingaku.CalculateValue, txtRiekiZenkiAsshukuKanjoKingaku.CalculateValue)
        txtRiekiAsshukuKanjoZenkihi.DBValue = CalcZenkihi(txtRiekiTokiAsshukuKanjoKingaku.CalculateValue, txtRiekiZenkiAsshukuKanjoKingaku.CalculateValue)
        '配当準備積立金
        txtRiekiHaitoJunbiSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiHaitoJunbiKingaku.CalculateValue, txtRiekiZenkiHaitoJunbiKingaku.CalculateValue)
        txtRiekiHaitoJunbiZenkihi.DBValue = CalcZenkihi(txtRiekiTokiHaitoJunbiKingaku.CalculateValue, txtRiekiZenkiHaitoJunbiKingaku.CalculateValue)
        '退職給与準備積立金
        txtRiekiTaishokuKyufuSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiTaishokuKyufuKingaku.CalculateValue, txtRiekiZenkiTaishokuKyufuKingaku.CalculateValue)
        txtRiekiTaishokuKyufuZenkihi.DBValue = CalcZenkihi(txtRiekiTokiTaishokuKyufuKingaku.CalculateValue, txtRiekiZenkiTaishokuKyufuKingaku.CalculateValue)
        '別途積立金
        txtRiekiBettoTsumitateSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiBettoTsumitateKingaku.CalculateValue, txtRiekiZenkiBettoTsumitateKingaku.CalculateValue)
        txtRiekiBettoTsumitateZenkihi.DBValue = CalcZenkihi(txtRiekiTokiBettoTsumitateKingaku.CalculateValue, txtRiekiZenkiBettoTsumitateKingaku.CalculateValue)
        'その他任意積立金
        txtRiekiSonotaNiniTsumitateSagaku.DBValue = CalcZenkihiZogengaku(txtRiekiTokiSonotaNiniTsumitateKingaku.CalculateValue, txtRiekiZenkiSonotaNiniTsumitateKingaku.CalculateValue)
        ' Last of the twelve deduction rows; adding a row here also requires adding its current
        ' and prior boxes to the matching carry-forward deduction lists.
        txtRiekiSonotaNiniTsumitateZenkihi.DBValue = CalcZenkihi(txtRiekiTokiSonotaNiniTsumitateKingaku.CalculateValue, txtRiekiZenkiSonotaNiniTsumitateKingaku.CalculateValue)


        ' 積立金計 今期繰越金額
        tokiKurikoshi = _
            totalTorikuzushiRiekiForZenkihi _
            - (txtRiekiTokiRiekiJunbiKingaku.CalculateValue _
            + txtRiekiTokiYakuinShoyoKingaku.CalculateValue _
            + txtRiekiTokiNiniTsumitateKingaku.CalculateValue _
            + txtRiekiTokiKaigaiToshiKingaku.CalculateValue _
            + txtRiekiTokiTokuShokyakuKingaku.CalculateValue _
            + txtRiekiTokiKoteiShisanKingaku.CalculateValue _
            + txtRiekiTokiKaikaeShisanKingaku.CalculateValue _
            + txtRiekiTokiAsshukuKanjoKingaku.CalculateValue _
            + txtRiekiTokiHaitoJunbiKingaku.CalculateValue _
            + txtRiekiTokiTaishokuKyufuKingaku.CalculateValue _
            + txtRiekiTokiBettoTsumitateKingaku.CalculateValue _
            + txtRiekiTokiSonotaNiniTsumitateKingaku.CalculateValue)
        ' tokiKurikoshi is class-level and is assigned before bounding, so other code that reads
        ' it sees the unbounded value. For example, a subtotal of 1,000 with deductions totalling
        ' 700 gives 300.
        txtRiekiTokiKurikoshiKingaku.DBValue = DecimalUtil.CutDecimal(tokiKurikoshi, txtRiekiTokiKurikoshiKingaku.MaxValue, txtRiekiTokiKurikoshiKingaku.MinValue)

        ' 繰越利益剰余金
        zenkiKurikoshi = _
            zenkiTotalTorikuzushiRieki _
            - (txtRiekiZenkiRiekiJunbiKingaku.CalculateValue _
            + txtRiekiZenkiYakuinShoyoKingaku.CalculateValue _
            + txtRiekiZenkiNiniTsumitateKingaku.CalculateValue _
            + txtRiekiZenkiKaigaiToshiKingaku.CalculateValue _
            + txtRiekiZenkiTokuShokyakuKingaku.CalculateValue _
            + txtRiekiZenkiKoteiShisanKingaku.CalculateValue _
            + txtRiekiZenkiKaikaeShisanKingaku.CalculateValue _
            + txtRiekiZenkiAsshukuKanjoKingaku.CalculateValue _
            + txtRiekiZenkiHaitoJunbiKingaku.CalculateValue _
            + txtRiekiZenkiTaishokuKyufuKingaku.CalculateValue _
            + txtRiekiZenkiBettoTsumitateKingaku.CalculateValue _
            + txtRiekiZenkiSonotaNiniTsumitateKingaku.CalculateValue)
        ' Prior-period carry-forward, computed the same way from the prior subtotal and the twelve
        ' prior deduction boxes, with the unbounded value stored in zenkiKurikoshi.
        txtRiekiZenkiKurikoshiKingaku.DBValue = DecimalUtil.CutDecimal(zenkiKurikoshi, txtRiekiZenkiKurikoshiKingaku.MaxValue, txtRiekiZenkiKurikoshiKingaku.MinValue)

        '繰越額
        txtRiekiKurikoshiSagaku.DBValue = CalcZenkihiZogengaku(tokiKurikoshi, zenkiKurikoshi)
        ' Uses the two fields just assigned, so this row must stay after both carry-forward
        ' calculations, or it would compare values from an earlier call.
        txtRiekiKurikoshiZenkihi.DBValue = CalcZenkihi(tokiKurikoshi, zenkiKurikoshi)

    End Sub

    ''' <summary>
    ''' 前年比増減額 計算
    ''' </summary>
    ''' <param name="tokiValue">当期数値</param>
    ''' <param name="zenkiValue">前期数値</param>
    ''' <returns>前年比増減額</returns>
    Private Function CalcZenkihiZogengaku(ByVal tokiValue As Decimal, ByVal zenkiValue As Decimal) As Decimal
        ' Bounds the difference with fixed limits of ±9999999999999 rather than the target box's
        ' own MaxValue and MinValue. For example, current 1,000 and prior 1,200 give -200.
        Return DecimalUtil.CutDecimal(tokiValue - zenkiValue, 9999999999999D, -9999999999999D)
    End Function

    ''' <summary>
    ''' 前年比 計算
    ''' </summary>
    ''' <param name="tokiValue">当期数値</param>
    ''' <param name="zenkiValue">前期数値</param>
    ''' <returns>前年比</returns>
    Private Function CalcZenkihi(ByVal tokiValue As Decimal, ByVal zenkiValue As Decimal) As Decimal

        ' Either side being zero yields 0, which also avoids dividing by a zero prior value. A
        ' zero ratio is therefore shown both when nothing changed in proportion and when one
        ' period has no amount.
        If tokiValue = 0 OrElse zenkiValue = 0 Then Return 0

        ' The division happens before the multiplication, and the sign follows both operands. For
        ' example, 150 / 120 * 100 = 125, -50 / 100 * 100 = -50, and -30 / -60 * 100 = 50.
        Dim tmp As Decimal = tokiValue / zenkiValue * 100

        ' The cap is applied before rounding, so any ratio above the limit returns exactly 9999.9.
        ' For example, 20000 / 10 * 100 = 200000 gives 9999.9.
        If tmp > 9999.9D Then Return 9999.9D
        ' Symmetric lower cap. For example, -20000 / 10 * 100 = -200000 gives -9999.9.
        If tmp < -9999.9 Then Return -9999.9D

        ' In-range ratios are reduced to one decimal place by Math.RoundDown. For example, 1 / 3 *
        ' 100 = 33.333… becomes 33.3.
        Return Math.RoundDown(tmp, 1)
    End Function

#End Region 'メンバー

End Class
