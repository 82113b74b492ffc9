' Fills the results grid, a two-dimensional Decimal array whose rows are indexed by
' CalcKekkaIndex1 and columns by CalcKekkaIndex2. CalcR01Y10MYoshikiData sizes that grid, builds
' per-rate accumulator dictionaries and passes the same grid through four calculation steps in a
' fixed order. CalcH27Y10MYoshikiHonsokuIkkatsu fills the HonsokuIkkatsu row. Most of its cells
' are copied from row 0. Its deduction and tax cells come either straight from the filed-return
' row or from attached-schedule amounts scaled by a ratio and run back through
' ReCalcH27Y10MFhyo1Ippan on a copy of the Fhyo1 dataset. Shared inputs come from class members
' such as shohizeiCalcInfoData, isTaxHonsoku and chihoShohizeiReCalc1/2.
#Region " Imports "

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Sh.Data

#End Region

Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits BusinessLogicBase


#Region " Private フィールド "

#End Region

#Region " 本則 一括 "

#Region " 本則 計算処理 (一括)"

    ''' <summary>
    ''' 本則 計算処理 (一括)
    ''' </summary>
    ''' <param name="calcKekkaList">計算結果配列</param>
    ''' <returns>計算結果配列</returns>
    ''' <remarks></remarks>
    Private Function CalcH27Y10MYoshikiHonsokuIkkatsu(calcKekkaList(,) As Decimal) As Decimal(,)

        ' 計算式配置(一括)-----------------------------------------------------------------------

        Dim arrIndex2 As Integer = CalcKekkaIndex1.HonsokuIkkatsu

        'T_ShzV272ShinkokushoIppan行
        Dim v272ShinkokushoIppanRow As DataRow = shohizeiCalcInfoData.ShzV272ShinkokushoIppanDs.Tables(TableNameV272ShinkokushoIppan).Rows(0)
        'T_ShzV272Fhyo2_2Ippan行
        Dim v272Fhyo22IppanRow As DataRow = shohizeiCalcInfoData.ShzV272Fhyo22Ds.Tables(TableNameV272Fhyo22Ippan).Rows(0)
        'T_ShzV272Fhyo1Ippan行　再計算用に複製する
        Dim fhyo1IppanDs As DataSet = shohizeiCalcInfoData.ShzV272Fhyo1Ds.Copy
        ' The dataset is taken with DataSet.Copy just above, so the recalculation below can
        ' overwrite Fhyo1 cells without touching shohizeiCalcInfoData.ShzV272Fhyo1Ds.
        Dim fhyo1IppanTbl As String = TableNameV272Fhyo1Ippan

        ' Columns 0 to 8 start as exact copies of row 0. Column 2 may be replaced at the end of
        ' the method when column 9 turns negative.
        calcKekkaList(arrIndex2, 0) = calcKekkaList(0, 0)
        calcKekkaList(arrIndex2, 1) = calcKekkaList(0, 1)
        calcKekkaList(arrIndex2, 2) = calcKekkaList(0, 2)
        calcKekkaList(arrIndex2, 3) = calcKekkaList(0, 3)
        calcKekkaList(arrIndex2, 4) = calcKekkaList(0, 4)
        calcKekkaList(arrIndex2, 5) = calcKekkaList(0, 5)
        calcKekkaList(arrIndex2, 6) = calcKekkaList(0, 6)
        calcKekkaList(arrIndex2, 7) = calcKekkaList(0, 7)
        calcKekkaList(arrIndex2, 8) = calcKekkaList(0, 8)

        Dim fhyo2_2zeiritsu(2) As Decimal
        ' String.Equals(Object) is true only when the cell holds the string "2". A numeric 2 or
        ' DBNull takes the ratio path.
        If "2".Equals(v272ShinkokushoIppanRow("KoujoZeigakuCalc")) Then
            '控除税額計算区分が2の場合は申告書の金額を直接代入する
            calcKekkaList(arrIndex2, 9) = NullReplace.NDec(v272ShinkokushoIppanRow("IppanKingaku4"))
        Else
            ' Hiritu is always kept between 0 and 1. A non-positive numerator gives 0. A positive
            ' numerator with a non-positive denominator gives 1. Otherwise Bun1 / Bun2 is used,
            ' capped at 1.
            Dim Hiritu As Decimal
            '比率の計算
            Dim Bun1 As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17)
            Dim Bun2 As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17) + calcKekkaList(0, 18)
            If Bun1 <= 0 Then
                Hiritu = 0
            ElseIf (0 < Bun1) AndAlso (Bun2 <= 0) Then
                Hiritu = 1
            Else
                ' Example: columns 15, 16 and 17 of row 0 are 600, 300 and 100, and column 18 is
                ' 1000. Then Bun1 is 1000, Bun2 is 2000 and Hiritu is 0.5.
                Hiritu = Bun1 / Bun2
                If 1 < Hiritu Then
                    Hiritu = 1
                End If
            End If
            '付表2-2の金額に比率を乗じて切り捨て
            fhyo2_2zeiritsu(0) = Math.RoundDown(NullReplace.NDec(v272Fhyo22IppanRow("Fhyo2_2Kingaku14A")) * Hiritu, 0)
            fhyo2_2zeiritsu(1) = Math.RoundDown(NullReplace.NDec(v272Fhyo22IppanRow("Fhyo2_2Kingaku14B")) * Hiritu, 0)
            fhyo2_2zeiritsu(2) = Math.RoundDown(NullReplace.NDec(v272Fhyo22IppanRow("Fhyo2_2Kingaku14C")) * Hiritu, 0)

            ' Each rate part is rounded down before the parts are summed. Example: with Hiritu
            ' 0.5, the amounts 12345, 777 and 1 become 6172, 388 and 0, so column 9 is 6560.
            ' fhyo2_2zeiritsu stays all zero on the "2" path.
            calcKekkaList(arrIndex2, 9) = fhyo2_2zeiritsu(0) + fhyo2_2zeiritsu(1) + fhyo2_2zeiritsu(2)
        End If

        calcKekkaList(arrIndex2, 10) = calcKekkaList(0, 10)

        calcKekkaList(arrIndex2, 11) = calcKekkaList(0, 11)

        ' The same cell is tested again, so this branch always agrees with the one above. The Else
        ' branch here relies on fhyo2_2zeiritsu having been filled there.
        If "2".Equals(v272ShinkokushoIppanRow("KoujoZeigakuCalc")) Then
            '控除税額計算区分が2の場合は申告書の金額を直接代入する
            calcKekkaList(arrIndex2, 12) = NullReplace.NDec(v272ShinkokushoIppanRow("IppanKingaku9")) - NullReplace.NDec(v272ShinkokushoIppanRow("IppanKingaku8"))

            ' When isTaxHonsoku contains neither "1" nor "2" and chihoShohizeiReCalc1 has 3 or
            ' fewer elements, column 13 is not assigned here and keeps the value the grid already
            ' held.
            If (isTaxHonsoku.Contains("1") OrElse isTaxHonsoku.Contains("2")) Then
                '※本則計算の場合は申告書の地方消費税額を設定
                calcKekkaList(arrIndex2, 13) = NullReplace.NDec(v272ShinkokushoIppanRow("IppanKingaku20")) - NullReplace.NDec(v272ShinkokushoIppanRow("IppanKingaku19"))
            ElseIf 3 < chihoShohizeiReCalc1.Length Then
                '※それ以外は再計算用の比率で按分する
                calcKekkaList(arrIndex2, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(arrIndex2, 12) * chihoShohizeiReCalc1(3) / chihoShohizeiReCalc2(3))
            End If

        Else
            '付表1に比率適用後の金額を設定して再計算する
            fhyo1IppanDs.Tables(fhyo1IppanTbl).Rows(0).Item("Fhyo1Kingaku4A") = fhyo2_2zeiritsu(0)
            fhyo1IppanDs.Tables(fhyo1IppanTbl).Rows(0).Item("Fhyo1Kingaku4B") = fhyo2_2zeiritsu(1)
            fhyo1IppanDs.Tables(fhyo1IppanTbl).Rows(0).Item("Fhyo1Kingaku4C") = fhyo2_2zeiritsu(2)
            ' The recalculation rewrites rows 7 to 16 of Fhyo1 from the three amounts just stored
            ' in Kingaku4A to 4C. It returns the same dataset instance it was given.
            fhyo1IppanDs = ReCalcH27Y10MFhyo1Ippan(fhyo1IppanDs)
            ' Fhyo1Kingaku10D is 9D minus 8D, so a positive value here means the row-9 amounts
            ' exceed the row-8 amounts.
            calcKekkaList(arrIndex2, 12) = PlusKingaku100UnderRoundDown(NullReplace.NDec(fhyo1IppanDs.Tables(fhyo1IppanTbl).Rows(0).Item("Fhyo1Kingaku10D")))

            If (isTaxHonsoku.Contains("1") OrElse isTaxHonsoku.Contains("2")) Then
                '※本則計算の場合は再計算後の付表1の地方消費税額を設定
                calcKekkaList(arrIndex2, 13) = NullReplace.NDec(fhyo1IppanDs.Tables(fhyo1IppanTbl).Rows(0).Item("Fhyo1Kingaku16D"))
            ElseIf 3 < chihoShohizeiReCalc1.Length Then
                '※それ以外は再計算用の比率で按分する
                calcKekkaList(arrIndex2, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(arrIndex2, 12) * chihoShohizeiReCalc1(3) / chihoShohizeiReCalc2(3))
            End If
        End If

        '100円未満切り捨て
        calcKekkaList(arrIndex2, 12) = PlusKingaku100UnderRoundDown(calcKekkaList(arrIndex2, 12))
        ' Both branches pass through this rounding. On the "2" path, column 12 is rounded only
        ' here. Column 13 is rounded even when it was not assigned above.
        calcKekkaList(arrIndex2, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(arrIndex2, 13))

        ' Column 14 is summed after the rounding, so it equals the total of the two displayed
        ' rounded amounts.
        calcKekkaList(arrIndex2, 14) = calcKekkaList(arrIndex2, 12) + calcKekkaList(arrIndex2, 13)

        ' Columns 15 to 19 are copied only after column 9 is computed. Column 9 used row 0's
        ' copies of 15 to 18 directly.
        calcKekkaList(arrIndex2, 15) = calcKekkaList(0, 15)

        calcKekkaList(arrIndex2, 16) = calcKekkaList(0, 16)

        calcKekkaList(arrIndex2, 17) = calcKekkaList(0, 17)

        calcKekkaList(arrIndex2, 18) = calcKekkaList(0, 18)

        calcKekkaList(arrIndex2, 19) = calcKekkaList(0, 19)
        'マイナスの場合は不足額として振り替える
        If calcKekkaList(arrIndex2, 9) < 0 Then
            ' A negative column 9 is moved into column 2 as a positive amount, with
            ' Fhyo2_2Kingaku24D added. Example: column 9 of -5000 with Kingaku24D of 200 gives
            ' column 2 = 5200 and column 9 = 0. This overwrites the row-0 copy made at the start.
            calcKekkaList(arrIndex2, 2) = calcKekkaList(arrIndex2, 9) * (-1) + NullReplace.NDec(v272Fhyo22IppanRow("Fhyo2_2Kingaku24D"))
            '０に置き換え
            calcKekkaList(arrIndex2, 9) = 0
        End If
        ' The grid is changed in place; the returned reference is the array that was passed in.
        Return calcKekkaList
    End Function

    ''' <summary>
    ''' 付表1(一般)の再計算処理
    ''' </summary>
    ''' <param name="fhyo1IppanDs">付表1(一般)データセット</param>
    ''' <returns>再計算後の付表1(一般)データセット</returns>
    ''' <remarks></remarks>
    Private Function ReCalcH27Y10MFhyo1Ippan(fhyo1IppanDs As DataSet) As DataSet

        ' Only row 0 of the table is used. The steps must run in this order, because each line
        ' reads cells written by the lines above it.
        Dim Fhyo1Tbl As String = TableNameV272Fhyo1Ippan             '付表1(一般)
        With fhyo1IppanDs.Tables(Fhyo1Tbl).Rows(0)
            ' Row 7 of each rate column A, B and C is the sum of rows 4, 5 and 6.
            .Item("Fhyo1Kingaku7A") = NullReplace.NDec(.Item("Fhyo1Kingaku4A")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku5A")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku6A"))
            .Item("Fhyo1Kingaku7B") = NullReplace.NDec(.Item("Fhyo1Kingaku4B")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku5B")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku6B"))
            .Item("Fhyo1Kingaku7C") = NullReplace.NDec(.Item("Fhyo1Kingaku4C")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku5C")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku6C"))

            ' Row 8 is row 7 minus rows 2 and 3, floored at 0. It is floored per column before 8D
            ' sums the columns. Example: 7A = 1000 and 2A + 3A = 800 gives 8A = 200.
            .Item("Fhyo1Kingaku8A") = NullReplace.NDec(.Item("Fhyo1Kingaku7A")) -
                                      NullReplace.NDec(.Item("Fhyo1Kingaku2A")) -
                                      NullReplace.NDec(.Item("Fhyo1Kingaku3A"))
            If 0 > NullReplace.NDec(.Item("Fhyo1Kingaku8A")) Then
                .Item("Fhyo1Kingaku8A") = 0D
            End If
            .Item("Fhyo1Kingaku8B") = NullReplace.NDec(.Item("Fhyo1Kingaku7B")) -
                                      NullReplace.NDec(.Item("Fhyo1Kingaku2B")) -
                                      NullReplace.NDec(.Item("Fhyo1Kingaku3B"))
            If 0 > NullReplace.NDec(.Item("Fhyo1Kingaku8B")) Then
                .Item("Fhyo1Kingaku8B") = 0D
            End If
            .Item("Fhyo1Kingaku8C") = NullReplace.NDec(.Item("Fhyo1Kingaku7C")) -
                                      NullReplace.NDec(.Item("Fhyo1Kingaku2C")) -
                                      NullReplace.NDec(.Item("Fhyo1Kingaku3C"))
            If 0 > NullReplace.NDec(.Item("Fhyo1Kingaku8C")) Then
                .Item("Fhyo1Kingaku8C") = 0D
            End If

            .Item("Fhyo1Kingaku8D") = NullReplace.NDec(.Item("Fhyo1Kingaku8A")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku8B")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku8C"))


            ' Row 9 is the mirror of row 8: rows 2 and 3 minus row 7, floored at 0. For any one
            ' column, at most one of row 8 and row 9 is positive. In the example above, 9A = 0.
            .Item("Fhyo1Kingaku9A") = NullReplace.NDec(.Item("Fhyo1Kingaku2A")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku3A")) -
                                      NullReplace.NDec(.Item("Fhyo1Kingaku7A"))
            If 0 > NullReplace.NDec(.Item("Fhyo1Kingaku9A")) Then
                .Item("Fhyo1Kingaku9A") = 0D
            End If
            .Item("Fhyo1Kingaku9B") = NullReplace.NDec(.Item("Fhyo1Kingaku2B")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku3B")) -
                                      NullReplace.NDec(.Item("Fhyo1Kingaku7B"))
            If 0 > NullReplace.NDec(.Item("Fhyo1Kingaku9B")) Then
                .Item("Fhyo1Kingaku9B") = 0D
            End If
            .Item("Fhyo1Kingaku9C") = NullReplace.NDec(.Item("Fhyo1Kingaku2C")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku3C")) -
                                      NullReplace.NDec(.Item("Fhyo1Kingaku7C"))
            If 0 > NullReplace.NDec(.Item("Fhyo1Kingaku9C")) Then
                .Item("Fhyo1Kingaku9C") = 0D
            End If

            .Item("Fhyo1Kingaku9D") = NullReplace.NDec(.Item("Fhyo1Kingaku9A")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku9B")) +
                                      NullReplace.NDec(.Item("Fhyo1Kingaku9C"))

            ' 10D is not floored and can be negative.
            .Item("Fhyo1Kingaku10D") = NullReplace.NDec(.Item("Fhyo1Kingaku9D")) -
                                       NullReplace.NDec(.Item("Fhyo1Kingaku8D"))

            ' Only columns B and C feed rows 14 and 15. Each product is rounded down. Example: 8B
            ' = 1000 gives 14B = 250, and 8C = 6300 gives 14C = 1700.
            .Item("Fhyo1Kingaku14B") = Math.RoundDown(NullReplace.NDec(.Item("Fhyo1Kingaku8B")) * 25 / 100, 0)
            .Item("Fhyo1Kingaku14C") = Math.RoundDown(NullReplace.NDec(.Item("Fhyo1Kingaku8C")) * 17 / 63, 0)
            .Item("Fhyo1Kingaku14D") = NullReplace.NDec(.Item("Fhyo1Kingaku14B")) +
                                       NullReplace.NDec(.Item("Fhyo1Kingaku14C"))

            ' Row 15 applies the same two multipliers to row 9 that row 14 applies to row 8.
            .Item("Fhyo1Kingaku15B") = Math.RoundDown(NullReplace.NDec(.Item("Fhyo1Kingaku9B")) * 25 / 100, 0)
            .Item("Fhyo1Kingaku15C") = Math.RoundDown(NullReplace.NDec(.Item("Fhyo1Kingaku9C")) * 17 / 63, 0)
            .Item("Fhyo1Kingaku15D") = NullReplace.NDec(.Item("Fhyo1Kingaku15B")) +
                                       NullReplace.NDec(.Item("Fhyo1Kingaku15C"))

            ' 16D is 15D minus 14D and can be negative.
            .Item("Fhyo1Kingaku16D") = NullReplace.NDec(.Item("Fhyo1Kingaku15D")) -
                                       NullReplace.NDec(.Item("Fhyo1Kingaku14D"))

        End With

        ' The dataset passed in is modified and returned as the same instance.
        Return fhyo1IppanDs

    End Function

#End Region

#End Region

#Region " 様式計算 "

#Region " 計算処理メイン "

    ''' <summary>
    ''' 様式データ計算
    ''' </summary>
    ''' <returns>計算結果配列</returns>
    ''' <remarks></remarks>
    Private Function CalcR01Y10MYoshikiData() As Decimal(,)

        ' The grid gets one row per CalcKekkaIndex1 member and one column per CalcKekkaIndex2
        ' member. GetNames counts names, so the size follows the enum declarations.
        Dim calcKekkaList(CType([Enum].GetNames(GetType(CalcKekkaIndex1)).Length - 1, Int32),
                           CType([Enum].GetNames(GetType(CalcKekkaIndex2)).Length - 1, Int32)) As Decimal

        ' 税率区分別集計用 =============================================

        '辞書IDとキー初期化
        Dim dic As New Dictionary(Of String, Dictionary(Of String, Decimal)) From {
            {"1", New Dictionary(Of String, Decimal)},
            {"2", New Dictionary(Of String, Decimal)},
            {"3", New Dictionary(Of String, Decimal)}}

        ' dic.Values is a live view of the outer dictionary. Only the inner dictionaries are
        ' changed in the loop, so enumerating it is allowed.
        Dim dicZeiritsu = dic.Values

        ' Each of the three rate groups gets one zero-valued entry per zeiritsuKbnList10Per
        ' element. A duplicate element would make Dictionary.Add throw ArgumentException.
        For Each dicY As Dictionary(Of String, Decimal) In dicZeiritsu
            For Each kbn As String In zeiritsuKbnList10Per
                dicY.Add(kbn, 0)
            Next
        Next

        ' 税率区分別集計用 END =========================================

        ' 本則計算・簡易計算
        calcKekkaList = CalcR01Y10MYoshikiHonsokuZengaku(calcKekkaList, dic)
        ' The steps run in sequence on the same grid, each receiving the previous step's result.
        ' The first three steps also share dic, so its totals build up across them. The last step
        ' receives only the grid.
        calcKekkaList = CalcR01Y10MYoshikiHonsokuKobetsu(calcKekkaList, dic)
        calcKekkaList = CalcR01Y10MYoshikiHonsokuIkkatsu(calcKekkaList, dic)
        calcKekkaList = CalcR01Y10MYoshikiKani(calcKekkaList)

        ' The grid returned is the same instance that went through all four steps.
        Return calcKekkaList

    End Function

#End Region

#End Region

End Class
