' Fills consumption-tax result figures for the period from stored return and schedule rows: the
' simplified-method row of a shared result matrix, recalculated per-column differences and
' transfer amounts, and a special-rule amount with its display flag. The matrix and the
' recalculation dictionary are addressed through the private enums at the end. Rows come from the
' class field shohizeiCalcInfoData or from passed DataSets, always from row 0, so an empty table
' throws. CalcR05Y10MYoshikiKani reads the HonsokuZengaku row of the matrix, so that row must be
' filled first. PlusKingaku100UnderRoundDown is the shared rounding step behind the
' transfer-amount and special-rule figures.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Common.IData
Imports Jalnorex.Ixvorio.Framework.Data.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Constant
Imports Jalnorex.Ixvorio.Framework.Data.Tool

Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic : Inherits BusinessLogicBase

    ''' <summary>
    '''  【R5.10】簡易課税の計算結果を設定する
    ''' </summary>
    ''' <param name="calcKekkaList">計算結果</param>
    ''' <returns>計算結果</returns>
    Private Function CalcR05Y10MYoshikiKani(ByVal calcKekkaList(,) As Decimal) As Decimal(,)

        ''--------------------------------------------------
        '' 簡易課税
        ''--------------------------------------------------
        Dim kaniRowIndex As Integer = CalcKekkaIndex1.Kani
        ' Only the first row is read; an empty table throws rather than yielding zeros.
        Dim kaniRow As DataRow = shohizeiCalcInfoData.ShzVR051ShinkokushoKaniDs.Tables(TableNameVR051ShinkokushoKani).Rows.Item(0)

        ' Items 1–3, 10, 11, 13 and 14 come from this row, with NullReplace.NDec turning DB nulls
        ' into decimals; the other items are copied from the HonsokuZengaku row, which the caller
        ' must already have filled.
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku1) = NullReplace.NDec(kaniRow.Item("KaniKingaku1"))
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku2) = NullReplace.NDec(kaniRow.Item("KaniKingaku2"))
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku3) = NullReplace.NDec(kaniRow.Item("KaniKingaku3"))
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku4) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku4)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku5) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku5)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku6) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku6)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku7) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku7)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku8) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku8)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku9) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku9)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku10) = NullReplace.NDec(kaniRow.Item("KaniKingaku4"))
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku11) = NullReplace.NDec(kaniRow.Item("KaniKingaku5"))
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku12) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku12)
        ' Item 13 is a difference of two stored columns, e.g. KaniKingaku9 = 500 and KaniKingaku8
        ' = 200 give 300; a negative result is kept as is.
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku13) = NullReplace.NDec(kaniRow.Item("KaniKingaku9")) - NullReplace.NDec(kaniRow.Item("KaniKingaku8"))
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku14) = NullReplace.NDec(kaniRow.Item("KaniKingaku20")) - NullReplace.NDec(kaniRow.Item("KaniKingaku19"))
        ' Reads items 13 and 14 of this same row, so it must stay after the two lines above;
        ' moving it earlier would sum stale values.
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku15) = calcKekkaList(CalcKekkaIndex1.Kani, CalcKekkaIndex2.Komoku13) + calcKekkaList(CalcKekkaIndex1.Kani, CalcKekkaIndex2.Komoku14)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku16) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku16)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku17) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku17)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku18) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku18)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku19) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku19)
        calcKekkaList(kaniRowIndex, CalcKekkaIndex2.Komoku20) = calcKekkaList(CalcKekkaIndex1.HonsokuZengaku, CalcKekkaIndex2.Komoku20)
        ' The matrix is changed in place; the returned array is the same object the caller passed
        ' in.
        Return calcKekkaList
    End Function

    ''' <summary>
    '''  【R5.10】差引税額と譲渡割額を再計算する
    ''' </summary>
    ''' <param name="fhyo21IppanDs">付表２－１（一般）抽出データ</param>
    ''' <param name="fhyo22IppanDs">付表２－２（一般）抽出データ</param>
    ''' <param name="kazeiHyojunShohizei">課税標準額に対する消費税額（税額一覧から）</param>
    ''' <param name="koujoShiireZeigaku">控除対象仕入れ税額（税額一覧から）</param>
    ''' <returns>再計算結果</returns>
    Private Function ReCalcR05Y10MShohizei(ByVal fhyo21IppanDs As DataSet,
                                           ByVal fhyo22IppanDs As DataSet,
                                           ByVal kazeiHyojunShohizei As Dictionary(Of String, Decimal),
                                           ByVal koujoShiireZeigaku As Dictionary(Of String, Decimal)) As Dictionary(Of ReCalcR05Y10MShohizeiKey, Decimal)

        ' Despite their names, the two _kari variables hold the D and E differences, and
        ' _kariGoukei becomes the E transfer amount.
        Dim sashihikiZeigaku_kari As Decimal
        Dim jotoWarigaku_kari As Decimal
        Dim _kariGoukei As Decimal
        Dim _isKari28ArrangeInput As Boolean

        ' Each key is added exactly once; Dictionary.Add throws on a repeated key, so any new step
        ' must add a new key rather than re-adding one.
        Dim rtnData As New Dictionary(Of ReCalcR05Y10MShohizeiKey, Decimal)    '戻り値

        Dim fhyo21Row As DataRow = fhyo21IppanDs.Tables(TableNameVR051Fhyo21Ippan).Rows.Item(0)
        Dim fhyo22Row As DataRow = fhyo22IppanDs.Tables(TableNameVR051Fhyo22Ippan).Rows.Item(0)

        ' Keys "1" to "5" must be present in both passed dictionaries and both m_ R05October
        ' fields, or the lookup throws. A–C take their column 28 value from the 2-2 schedule row,
        ' D and E from the 2-1 row.
        rtnData.Add(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuA, kazeiHyojunShohizei("1") - koujoShiireZeigaku("1") - m_ZeigakuListHenkantoTaikaR05October("1") - m_ZeigakuListKashidaoreSonshitsuR05October("1") + NullReplace.NDec(fhyo22Row.Item("Fhyo2_2Kingaku28A")))
        rtnData.Add(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuB, kazeiHyojunShohizei("2") - koujoShiireZeigaku("2") - m_ZeigakuListHenkantoTaikaR05October("2") - m_ZeigakuListKashidaoreSonshitsuR05October("2") + NullReplace.NDec(fhyo22Row.Item("Fhyo2_2Kingaku28B")))
        rtnData.Add(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuC, kazeiHyojunShohizei("3") - koujoShiireZeigaku("3") - m_ZeigakuListHenkantoTaikaR05October("3") - m_ZeigakuListKashidaoreSonshitsuR05October("3") + NullReplace.NDec(fhyo22Row.Item("Fhyo2_2Kingaku28C")))
        rtnData.Add(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuD, kazeiHyojunShohizei("4") - koujoShiireZeigaku("4") - m_ZeigakuListHenkantoTaikaR05October("4") - m_ZeigakuListKashidaoreSonshitsuR05October("4") + NullReplace.NDec(fhyo21Row.Item("Fhyo2_1Kingaku28D")))
        rtnData.Add(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuE, kazeiHyojunShohizei("5") - koujoShiireZeigaku("5") - m_ZeigakuListHenkantoTaikaR05October("5") - m_ZeigakuListKashidaoreSonshitsuR05October("5") + NullReplace.NDec(fhyo21Row.Item("Fhyo2_1Kingaku28E")))
        ' F is the plain sum of A to E, so it must follow those five Adds.
        rtnData.Add(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuF, rtnData(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuA) + rtnData(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuB) + rtnData(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuC) + rtnData(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuD) + rtnData(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuE))
        ' Truncated to whole units, e.g. B = 10,000 gives 10,000 × 25 / 100 = 2,500; C uses 17/63,
        ' so C = 6,300 gives 1,700.
        rtnData.Add(ReCalcR05Y10MShohizeiKey.JotoWarigakuB, Math.RoundDown(rtnData(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuB) * 25 / 100, 0))
        rtnData.Add(ReCalcR05Y10MShohizeiKey.JotoWarigakuC, Math.RoundDown(rtnData(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuC) * 17 / 63, 0))

        ''--------------------------------------------------
        ''  D・E の差引税額から譲渡割額を計算
        ''--------------------------------------------------
        sashihikiZeigaku_kari = rtnData(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuD)
        ' Holds the E difference, not a transfer amount.
        jotoWarigaku_kari = rtnData(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuE)
        _kariGoukei = 0

        '付表２－２の返還等対価に係る税額（28A～28C）が入力されているか
        _isKari28ArrangeInput = NullReplace.NDec(fhyo22Row.Item("Fhyo2_2Kingaku28A")) <> 0 Or _
                                    NullReplace.NDec(fhyo22Row.Item("Fhyo2_2Kingaku28B")) <> 0 Or _
                                    NullReplace.NDec(fhyo22Row.Item("Fhyo2_2Kingaku28C")) <> 0

        ' If none of 28A–28C is non-zero, A–C still count as entered when any of their four inputs
        ' is non-zero; the loop stops at the first column that has one.
        If Not _isKari28ArrangeInput Then
            'Ａ～Ｃの「課税標準額に対する消費税額」、「控除対象仕入税額」、「返還等対価に係る税額」、「貸倒れに係る税額」いずれかに入力がある場合
            For Each item As String In {"1", "2", "3"}
                ' VB Or evaluates all four lookups, so every key "1" to "3" must exist in all four
                ' sources even when an earlier term is already true.
                _isKari28ArrangeInput = kazeiHyojunShohizei(item) <> 0 Or
                                        koujoShiireZeigaku(item) <> 0 Or
                                        m_ZeigakuListHenkantoTaikaR05October(item) <> 0 Or
                                        m_ZeigakuListKashidaoreSonshitsuR05October(item) <> 0
                If _isKari28ArrangeInput Then
                    Exit For
                End If
            Next
        End If

        ' With A–C inputs, D and E are not rounded to hundreds first. Same sign: D = 7,800 and E =
        ' 1,560 give (9,360) × 22 / 78 = 2,640. Mixed signs: each is truncated separately and the
        ' results added.
        If _isKari28ArrangeInput Then
            'D・E の符号が同じか判定
            If {sashihikiZeigaku_kari, jotoWarigaku_kari}.All(Function(d) 0 <= d) OrElse
                    {sashihikiZeigaku_kari, jotoWarigaku_kari}.All(Function(d) d < 0) Then
                _kariGoukei = Math.RoundDown((sashihikiZeigaku_kari + jotoWarigaku_kari) * 22 / 78, 0)
            Else
                _kariGoukei = (Math.RoundDown(sashihikiZeigaku_kari * 22 / 78, 0)) + _
                              (Math.RoundDown(jotoWarigaku_kari * 22 / 78, 0))
            End If
        Else
            ' Without A–C inputs, the sum is first cut to hundreds when not negative, e.g. 7,850
            ' becomes 7,800, then 7,800 × 22 / 78 = 2,200.
            _kariGoukei = Math.RoundDown((PlusKingaku100UnderRoundDown(sashihikiZeigaku_kari + jotoWarigaku_kari) * 22 / 78), 0)
        End If
        rtnData.Add(ReCalcR05Y10MShohizeiKey.JotoWarigakuE, _kariGoukei)
        ' F sums only B, C and E.
        rtnData.Add(ReCalcR05Y10MShohizeiKey.JotoWarigakuF, rtnData(ReCalcR05Y10MShohizeiKey.JotoWarigakuB) + rtnData(ReCalcR05Y10MShohizeiKey.JotoWarigakuC) + rtnData(ReCalcR05Y10MShohizeiKey.JotoWarigakuE))
        Return rtnData
    End Function

    ''' <summary>
    '''  ２割特例の金額と表示有無を設定する
    ''' </summary>
    ''' <param name="rowKeisanHohoBetsuOutput">計算方法別出力データ</param>
    Private Sub CalcR05Y10M2WariTokureiShohizei(ByVal rowKeisanHohoBetsuOutput As CZaiShKeisanHohoBetsuOutputData.C_ZaiShKeisanHohoBetsuOutputRow)
        ' Holds the 22/78 share derived from wariSouga.
        Dim wariSoukeizaku As Decimal
        Dim fhyo4_1Row As DataRow

        Dim kaniRow As DataRow = shohizeiCalcInfoData.ShzVR051ShinkokushoKaniDs.Tables(TableNameVR051ShinkokushoKani).Rows.Item(0)
        ' Amounts come from the 4-1 schedule row, columns D and E, from row 0.
        fhyo4_1Row = shohizeiCalcInfoData.Shz10PerFuhyo41Ds.Tables(TableName10PerFhyo41Kani).Rows.Item(0)

        Dim wariSouga As Decimal
        Dim kokuzeiRoundDown As Decimal

        '２割特例計算

        Dim ichimi As Decimal = NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku2D")) + NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku3D")) - NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku5D"))  '1段目①
        ' Each tier is (2 + 3 − 5) of its column: ichimi for D, kokuzeiOld for E.
        Dim kokuzeiOld As Decimal = NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku2E")) + NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku3E")) - NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku5E")) '１段目②

        ''１段目が0円以下　又は　２段目が0円以下の場合
        If ichimi <= 0 OrElse kokuzeiOld <= 0 Then
            ' When either tier is zero or negative they are netted before taking 80%, e.g. 1,000
            ' and −200 give 800 × 0.8 = 640; a non-positive result is floored to 0.
            kokuzeiRoundDown = Math.RoundDown((ichimi + kokuzeiOld) * 0.8D, 0) '(①＋②)×80％ を小数点以下切り下げ
            If kokuzeiRoundDown <= 0 Then
                kokuzeiRoundDown = 0
            End If
        Else
            ' When both are positive each tier is taken at 80% and truncated separately, e.g.
            ' 1,001 gives 800.8 → 800, so the sum can be lower than netting first.
            ichimi = Math.RoundDown(ichimi * 0.8D, 0) '1段目①×80％ を小数点以下切り下げ
            If ichimi <= 0 Then
                ichimi = 0
            End If
            kokuzeiOld = Math.RoundDown(kokuzeiOld * 0.8D, 0) '２段目②×80％ を小数点以下切り下げ
            If kokuzeiOld <= 0 Then
                kokuzeiOld = 0
            End If
            kokuzeiRoundDown = ichimi + kokuzeiOld '２割特例計算
        End If

        ' Columns 2 and 3 of D and E, minus the 80% amount and columns 5 and 6 of both.
        wariSouga = NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku2D")) + NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku2E")) + NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku3D")) + _
            NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku3E")) - (kokuzeiRoundDown + NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku5D")) + _
            NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku5E")) + NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku6D")) + NullReplace.NDec(fhyo4_1Row.Item("Fhyo4_1Kingaku6E")))

        If wariSouga > 0 Then

            ' Only positive amounts are cut to hundreds; zero or negative ones pass through
            ' unchanged.
            wariSouga = PlusKingaku100UnderRoundDown(wariSouga)

        End If

        ' e.g. wariSouga = 7,800 gives 2,200, which stays 2,200 after truncation to hundreds; the
        ' stored total is then 10,000.
        wariSoukeizaku = wariSouga * 22 / 78
        If wariSoukeizaku > 0 Then

            wariSoukeizaku = PlusKingaku100UnderRoundDown(wariSoukeizaku)

        Else
            ' A zero or negative share keeps hundreds and is only truncated to whole units.
            wariSoukeizaku = Math.RoundDown(wariSoukeizaku, 0)

        End If

        ' The amount is written even when the display flag below ends up False.
        rowKeisanHohoBetsuOutput.NiwaritokureiKingaku = wariSouga + wariSoukeizaku '2割特例計算

        '２割特例の表示有無
        If #10/1/2023# <= Me.toTsukisuDate AndAlso Me.fromTsukisuDate <= #9/30/2026# AndAlso NullReplace.NDec(kaniRow.Item("KaniKingaku16")) <= 10000000 Then
            rowKeisanHohoBetsuOutput.NiwaritokureiHyojiKbn = True
        Else
            rowKeisanHohoBetsuOutput.NiwaritokureiHyojiKbn = False
        End If


    End Sub

    ''' <summary>
    ''' 消費税伝票集計結果データを集計し、合計を算出します。
    ''' </summary>
    ''' <param name="columnName">集計列名</param>
    ''' <param name="kazeiKbn">課税区分</param>
    ''' <param name="zeiritsuKbn">税率区分</param>
    ''' <returns>合計値</returns>
    ''' <remarks></remarks>
    Private Function SumTotalShohizeiDenpyoKingaku(ByVal columnName As String, ByVal kazeiKbn As String, ByVal zeiritsuKbn As String) As Decimal

        ' Sums columnName over rows whose ZeiritsuKbn equals zeiritsuKbn and whose KazeiKbn is in
        ' the list; kazeiKbn goes into IN (...) unquoted, so the caller must pass it already
        ' formatted as filter literals, e.g. "'1','2'". No matching rows gives DBNull from
        ' Compute, which NDec converts.
        Return NullReplace.NDec(CType(totalShohizeiDenpyoKekkaDs.C_ZaiTotalShohizeiDenpyoKekkaInfo, DataTable).Compute(String.Format("Sum({0})", columnName), String.Format("KazeiKbn IN ({0}) AND ZeiritsuKbn = '{1}'", kazeiKbn, zeiritsuKbn)))

    End Function
    ''' <summary>
    ''' 正の金額は100円未満を、負の金額は小数点以下を切り捨てる関数
    ''' </summary>
    ''' <param name="kingaku">対象の金額</param>
    ''' <returns>金額</returns>
    ''' <remarks></remarks>
    Private Function PlusKingaku100UnderRoundDown(ByVal kingaku As Decimal) As Decimal
        ' e.g. 1,250 becomes 1,200 and 99 becomes 0, while −1,250.7 only loses its fraction.
        If kingaku < 0 Then
            'マイナスの場合は小数点以下を切り捨てる
            Return Math.RoundDown(kingaku, 0)
        Else
            '100円未満を切り捨てる
            Return Math.RoundDown(kingaku, -2)
        End If
    End Function

    ''' <summary>
    ''' First index of the result matrix. The Honpyo and IkkatsuHirei names share values 0–2 with
    ''' the Honsoku names, so both name sets reach the same rows.
    ''' </summary>
    Private Enum CalcKekkaIndex1 As Integer
        HonsokuZengaku = 0
        HonsokuKobetsu = 1
        HonsokuIkkatsu = 2
        Kani = 3
        HonpyoHonsoku = 0
        HonpyoKobetsu = 1
        IkkatsuHirei = 2
    End Enum

    ''' <summary>
    ''' Second index of the matrix, with two name sets over the same twenty positions 0–19; Uriage
    ''' and Komoku1 both address position 0.
    ''' </summary>
    Private Enum CalcKekkaIndex2 As Integer
        Komoku1 = 0
        Komoku2 = 1
        Komoku3 = 2
        Komoku4 = 3
        Komoku5 = 4
        Komoku6 = 5
        Komoku7 = 6
        Komoku8 = 7
        Komoku9 = 8
        Komoku10 = 9
        Komoku11 = 10
        Komoku12 = 11
        Komoku13 = 12
        Komoku14 = 13
        Komoku15 = 14
        Komoku16 = 15
        Komoku17 = 16
        Komoku18 = 17
        Komoku19 = 18
        Komoku20 = 19
        Uriage = 0
        HachuGaku = 1
        ShiireSaiagi = 2
        TaikaHenkanGaku = 3
        ShiireSaiagiTaikaHenkan = 4
        ShukeiUriage = 5
        ShukeiShiire = 6
        HanteiWariai = 7
        KazeiUriage = 8
        UriageShohizei = 9
        UriageShohizeiGoukei = 10
        ShiireShoheizeeGoukei = 11
        ShiireSaiagiGoukei = 12
        KashidaoreZeigaku = 13
        UriageShohiezeiKei = 14
        KazeiTsuuka = 15
        KazeiCard = 16
        UriageGoukeiZougen = 17
        HikazeiUriage = 18
        SosaiBaikyaku = 19
    End Enum

    Private Enum ReCalcR01Y10MShohizeiKey As Integer
        SashihikiZeigakuA = 1
        SashihikiZeigakuB = 2
        SashihikiZeigakuC = 3
        SashihikiZeigakuD = 4
        SashihikiZeigakuE = 5
        SashihikiZeigakuF = 6
        JotoWarigakuB = 7
        JotoWarigakuC = 8
        JotoWarigakuE = 9
        JotoWarigakuF = 10
    End Enum

    ''' <summary>
    ''' Keys of the dictionary returned by ReCalcR05Y10MShohizei; letters A–F name the columns, with
    ''' F holding the totals.
    ''' </summary>
    Private Enum ReCalcR05Y10MShohizeiKey As Integer
        SashihikiZeigakuA = 1
        SashihikiZeigakuB = 2
        SashihikiZeigakuC = 3
        SashihikiZeigakuD = 4
        SashihikiZeigakuE = 5
        SashihikiZeigakuF = 6
        JotoWarigakuB = 7
        JotoWarigakuC = 8
        JotoWarigakuE = 9
        JotoWarigakuF = 10
    End Enum

End Class
