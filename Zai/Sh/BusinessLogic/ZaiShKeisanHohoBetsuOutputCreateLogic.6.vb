Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "H30年10月1日以降消費税増税"

#Region "1号様式計算"

    ''' <summary>
    ''' 1号様式(一般用)の再計算
    ''' </summary>
    Private Function ReCalcFhyo1Ippan(ByVal fhyo1IppanDs As DataSet) As DataSet

        ' Only row 0 is read or written, so the table must exist and hold at least one row; any
        ' further rows are ignored.
        With fhyo1IppanDs.Tables("T_Shz8perFhyo1Ippan").Rows(0)
            '（1）
            ' 当課税期間における課税資産の譲渡等の税込価額の合計額（Ｆ欄の金額の合計金額）
            .Item("Fhyo1Kingaku7A") = _
                NDec(.Item("Fhyo1Kingaku4A")) + _
                NDec(.Item("Fhyo1Kingaku5A")) + _
                NDec(.Item("Fhyo1Kingaku6A"))
            .Item("Fhyo1Kingaku7B") = _
                NDec(.Item("Fhyo1Kingaku4B")) + _
                NDec(.Item("Fhyo1Kingaku5B")) + _
                NDec(.Item("Fhyo1Kingaku6B"))
            .Item("Fhyo1Kingaku7C") = _
                NDec(.Item("Fhyo1Kingaku4C")) + _
                NDec(.Item("Fhyo1Kingaku5C")) + _
                NDec(.Item("Fhyo1Kingaku6C"))


            '（2）
            ' 当課税期間における課税資産の譲渡等の対価の額（（１－（３＋４））の合計額）
            .Item("Fhyo1Kingaku8A") = _
                NDec(.Item("Fhyo1Kingaku7A")) - _
                NDec(.Item("Fhyo1Kingaku2A")) - _
                NDec(.Item("Fhyo1Kingaku3A"))
            ' 2015/6/2 金価額がマイナスの場合
            If NDec(.Item("Fhyo1Kingaku8A")) < 0 Then
                ' A negative result is clamped to zero, for example 7A=100, 2A=80, 3A=50 gives
                ' -30, which becomes 0.
                .Item("Fhyo1Kingaku8A") = 0D
            End If
            .Item("Fhyo1Kingaku8B") = _
                NDec(.Item("Fhyo1Kingaku7B")) - _
                NDec(.Item("Fhyo1Kingaku2B")) - _
                NDec(.Item("Fhyo1Kingaku3B"))
            ' 2015/6/2 金価額がマイナスの場合
            If NDec(.Item("Fhyo1Kingaku8B")) < 0 Then
                .Item("Fhyo1Kingaku8B") = 0D
            End If
            .Item("Fhyo1Kingaku8C") = _
                NDec(.Item("Fhyo1Kingaku7C")) - _
                NDec(.Item("Fhyo1Kingaku2C")) - _
                NDec(.Item("Fhyo1Kingaku3C"))
            ' 2015/6/2 金価額がマイナスの場合
            If NDec(.Item("Fhyo1Kingaku8C")) < 0 Then
                .Item("Fhyo1Kingaku8C") = 0D
            End If
            ' The D total sums the already clamped A, B and C values, so it is never lowered by a
            ' negative column.
            .Item("Fhyo1Kingaku8D") = _
                NDec(.Item("Fhyo1Kingaku8A")) + _
                NDec(.Item("Fhyo1Kingaku8B")) + _
                NDec(.Item("Fhyo1Kingaku8C"))


            '（3）
            ' 当課税期間の課税標準額に対する消費税額
            .Item("Fhyo1Kingaku9A") = _
                NDec(.Item("Fhyo1Kingaku2A")) + _
                NDec(.Item("Fhyo1Kingaku3A")) - _
                NDec(.Item("Fhyo1Kingaku7A"))
            ' 2015/6/2 金価額がマイナスの場合
            If NDec(.Item("Fhyo1Kingaku9A")) < 0 Then
                .Item("Fhyo1Kingaku9A") = 0D
            End If
            .Item("Fhyo1Kingaku9B") = _
                NDec(.Item("Fhyo1Kingaku2B")) + _
                NDec(.Item("Fhyo1Kingaku3B")) - _
                NDec(.Item("Fhyo1Kingaku7B"))
            ' 2015/6/2 金価額がマイナスの場合
            If NDec(.Item("Fhyo1Kingaku9B")) < 0 Then
                .Item("Fhyo1Kingaku9B") = 0D
            End If
            .Item("Fhyo1Kingaku9C") = _
                NDec(.Item("Fhyo1Kingaku2C")) + _
                NDec(.Item("Fhyo1Kingaku3C")) - _
                NDec(.Item("Fhyo1Kingaku7C"))
            ' 2015/6/2 金価額がマイナスの場合
            If NDec(.Item("Fhyo1Kingaku9C")) < 0 Then
                .Item("Fhyo1Kingaku9C") = 0D
            End If
            'NDecの仮処理を入れていたため、集計不能となっていたため 2015/05/18
            .Item("Fhyo1Kingaku9D") = _
                NDec(.Item("Fhyo1Kingaku9A")) + _
                NDec(.Item("Fhyo1Kingaku9B")) + _
                NDec(.Item("Fhyo1Kingaku9C"))


            '（4）
            ' 課税仕入れ等の税額の合計額
            .Item("Fhyo1Kingaku10D") = _
                NDec(.Item("Fhyo1Kingaku9D")) - _
                NDec(.Item("Fhyo1Kingaku8D"))

            ' =====================================================
            ' 特定課税仕入れに係る支払対価の額の合計額
            ' -----------------------------------------------------
            '（13）課税標準額
            .Item("Fhyo1Kingaku14B") = _
                Math.RoundDown(NDec(.Item("Fhyo1Kingaku8B")) * 25 / 100, 0)

            ' Column B uses 25/100 and column C uses 17/63, each passed to Math.RoundDown with 0;
            ' for example 8B=1000 gives 250, and 8C=6300 gives 1700.
            .Item("Fhyo1Kingaku14C") = _
                Math.RoundDown(NDec(.Item("Fhyo1Kingaku8C")) * 17 / 63, 0)

            .Item("Fhyo1Kingaku14D") =
                NDec(.Item("Fhyo1Kingaku14B")) +
                NDec(.Item("Fhyo1Kingaku14C"))

            '（14）消費税額
            .Item("Fhyo1Kingaku15B") = _
                Math.RoundDown(NDec(.Item("Fhyo1Kingaku9B")) * 25 / 100, 0)

            .Item("Fhyo1Kingaku15C") = _
                Math.RoundDown(NDec(.Item("Fhyo1Kingaku9C")) * 17 / 63, 0)

            .Item("Fhyo1Kingaku15D") = _
                NDec(.Item("Fhyo1Kingaku15B")) + _
                NDec(.Item("Fhyo1Kingaku15C"))

            '（16）特定課税仕入れに係る支払対価の額に対する消費税額
            .Item("Fhyo1Kingaku16D") = _
                NDec(.Item("Fhyo1Kingaku15D")) - _
                NDec(.Item("Fhyo1Kingaku14D"))

        End With

        ' The same DataSet that was passed in is returned, already modified in place.
        Return fhyo1IppanDs

    End Function

#End Region

#Region "H27.10.01改正版計算式"

    ''' <summary>
    ''' H27.10.01改正版計算式
    ''' </summary>
    Private Function CalcH27Y10MYoshikiData() As Decimal(,)

        ' Each dimension has one slot per member name of its enum, for example five names give
        ' indices 0 to 4; all slots start at zero.
        Dim k([Enum].GetNames(GetType(CalcKekkaIndex1)).Length - 1, [Enum].GetNames(GetType(CalcKekkaIndex2)).Length - 1) As Decimal

        '　整理H27.10以降のパターンを整理（ グローバルに適用すべき処理、集約 ）
        '①原則・全額計算
        k = CalcH27Y10MYoshikiHonsokuZengaku(k)
        '②原則・個別対応
        k = CalcH27Y10MYoshikiHonsokuKobetsu(k)
        '③原則・一括比例（ 新式  ）
        k = CalcH27Y10MYoshikiHonsokuIkkatsu(k)
        '④簡易課税（ 新式  ）
        k = CalcShinYoshikiKani(k)

        ' Each step receives the array returned by the previous step, so the order of the four
        ' calls is kept.
        Return k

    End Function

#End Region

#End Region

End Class
