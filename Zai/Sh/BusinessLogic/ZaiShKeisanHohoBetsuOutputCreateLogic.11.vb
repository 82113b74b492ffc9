' Fills the bulk-proportional and simplified-taxation rows of a shared Decimal result grid for the
' consumption tax calculation, reading the first row of return and schedule 2-1/2-2 tables held in
' shohizeiCalcInfoData. Both row fillers copy most columns from the HonpyoHonsoku and
' HonpyoKobetsu rows, so those rows must already be populated, and each writes only its own row
' before returning the same array. When KoujoZeigakuCalc is not the string "2", the bulk filler
' recomputes columns 12 and 13 through ReCalcR01Y10MShohizei, which also reads the per-class
' fields m_ZeigakuListHenkantoTaikaR01October and m_ZeigakuListKashidaoreSonshitsuR01October.
' CalcR05Y10MYoshikiData allocates the grid and runs four step methods in a fixed order, passing
' them the same array and a per-group dictionary of tax on the taxable base.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase
#Region "データセットテーブル名定数"
    'データセットテーブル名定数（集計表等）

#End Region

#Region "メンバー変数"
    '消費税計算結果格納データ
    '税率区分用リスト 
#Region "R05.1.1対応"
    '返還等対価に係る税額（端数処理後)を格納するディクショナリ
    '貸倒回収に係る消費税額を格納するディクショナリ

#End Region

#End Region

#Region "R01.10.01対応"
#Region "一括比例配分方式（R05.1.1以降）"
    ''' <summary>
    ''' 消費税計算結果一括比例配分方式
    ''' </summary>
    ''' <param name="calcKekkaList">消費税計算結果一覧</param>
    ''' <param name="kazeiHyojunShohizei">課税標準額に対する消費税額</param>
    ''' <returns>消費税計算結果</returns>
    ''' <remarks></remarks>
    Private Function CalcR01Y10MYoshikiHonsokuIkkatsu(
        ByVal calcKekkaList As Decimal(,),
        ByVal kazeiHyojunShohizei As Dictionary(Of String, Dictionary(Of String, Decimal))
        ) As Decimal(,)

        '消費税計算結果格納先の消費税額配列インデックス
        Dim index As Integer = CalcKekkaIndex1.IkkatsuHirei

        '一括比例配分（「消費税計算結果候補」（計算結果一覧）を設定）
        Dim fhyo21IppanRow As DataRow = shohizeiCalcInfoData.Shz10PerFuhyo21Ds.Tables(TableName10PerFhyo21Ippan).Rows(0)
        ' Only the first row of each schedule table is read; Rows(0) throws if a table is empty,
        ' so each schedule data set must hold at least one row before this runs.
        Dim fhyo22IppanRow As DataRow = shohizeiCalcInfoData.Shz10PerFuhyo22Ds.Tables(TableName10PerFhyo22Ippan).Rows(0)

        ' KoujoZeigakuCalc on this row decides both branches below: only the String "2" selects
        ' the amounts already entered on the return, because String.Equals(Object) matches only a
        ' String with the same value, so a numeric 2 or DBNull selects recomputation.
        Dim shinkokushoHontaiRow As DataRow = shohizeiCalcInfoData.Shz10PerShinkokushoIppanDs.Tables(TableName10PerShinkokushoIppan).Rows(0)
#Region "API連携対応"
        '①課税取引に係る税込支払対価の額（百万円単位）
        calcKekkaList(index, 0) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 0)
        '②課税取引に係る税込支払対価の額（千円単位）
        calcKekkaList(index, 1) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 1)
        '③課税取引に係る税込支払対価の額（円単位）
        calcKekkaList(index, 2) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 2)
        '④非課税取引に係る支払対価の額
        calcKekkaList(index, 3) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 3)
        '⑤軽減対象資産の譲渡等の税込価額の合計額
        calcKekkaList(index, 4) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 4)
        '⑥課税資産の譲渡等の対価の額
        calcKekkaList(index, 5) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 5)
        '⑦資産の譲渡等の対価の額(⑥の金額)に占める割合
        calcKekkaList(index, 6) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 6)
        '⑧通常の賃貸の割合
        calcKekkaList(index, 7) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 7)
        '⑨課税資産の譲渡等にのみ要するもの（軽減売上割合等の適用金額あり）
        calcKekkaList(index, 8) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 8)

#End Region

        '⑩上記に係る消費税額
        Dim zeigakuDictionary As Dictionary(Of String, Decimal) '⑨上記の課税標準額（税率4%適用分）（⑩に集計する分）
        ' Each rate entry of group "1" is copied into group "2", overwriting equal keys, so the
        ' group "2" dictionary later passed to ReCalcR01Y10MShohizei carries both; that method
        ' indexes keys "1" to "5" in it and throws if any is still absent.
        For Each zeiritsu As KeyValuePair(Of String, Decimal) In kazeiHyojunShohizei("1")
            kazeiHyojunShohizei("2")(zeiritsu.Key) = zeiritsu.Value
        Next
        zeigakuDictionary = New Dictionary(Of String, Decimal)
        ' Seeds a zero for every rate class in zeiritsuKbnList10Per so the summing loop below
        ' finds each key; the branch assignments for "1" to "5" overwrite or add entries by
        ' indexer.
        For Each zeiritsuKbn As String In Me.zeiritsuKbnList10Per '全ての税率区分を移送
            zeigakuDictionary.Add(zeiritsuKbn, 0)
        Next

#Region "api連携対応"
        '経過措置にチェックがない場合「課税標準額に対する消費税額の計算の経過措置（経過措置の対象となる課税売上割合が95％に満たない場合・一括比例配分等）が適用されない旨の「課税標準額に対する消費税額の計算」とする
        If "2".Equals(shinkokushoHontaiRow("KoujoZeigakuCalc")) = True Then

            ' Column 9 is taken as entered on the return, and each rate class gets Kingaku23 minus
            ' Kingaku24 of its schedule: classes 1 to 3 from schedule 2-2, classes 4 and 5 from
            ' schedule 2-1.
            calcKekkaList(index, 9) = NDec(shinkokushoHontaiRow("IppanKingaku4"))

            zeigakuDictionary("1") = NDec(fhyo22IppanRow("Fhyo2_2Kingaku23A")) - NDec(fhyo22IppanRow("Fhyo2_2Kingaku24A"))
            zeigakuDictionary("2") = NDec(fhyo22IppanRow("Fhyo2_2Kingaku23B")) - NDec(fhyo22IppanRow("Fhyo2_2Kingaku24B"))
            zeigakuDictionary("3") = NDec(fhyo22IppanRow("Fhyo2_2Kingaku23C")) - NDec(fhyo22IppanRow("Fhyo2_2Kingaku24C"))

            zeigakuDictionary("4") = NDec(fhyo21IppanRow("Fhyo2_1Kingaku23D")) - NDec(fhyo21IppanRow("Fhyo2_1Kingaku24D"))
            zeigakuDictionary("5") = NDec(fhyo21IppanRow("Fhyo2_1Kingaku23E")) - NDec(fhyo21IppanRow("Fhyo2_1Kingaku24E"))

        Else
#Region "一括比例配分計算により計算した金額は、1円未満の端数が生じた場合、端数を切り捨てた額とする"
            ' The ratio numerator sums columns 15 to 17 of the HonpyoKobetsu row; the denominator
            ' below adds column 18 to the same three.
            Dim zeigakag = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 15) + calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 16) + calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 17)
            Dim zeigakabu = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 15) + calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 16) + calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 17) + calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 18)
            Dim RitsuBai As Decimal
            ' The ratio is clamped to 0..1: a non-positive numerator gives 0, a non-positive
            ' denominator with a positive numerator gives 1, and a quotient above 1 is capped; for
            ' example 15=600, 16=200, 17=0, 18=200 gives 800 / 1000 = 0.8.
            If zeigakag <= 0 Then
                RitsuBai = 0
            ElseIf zeigakabu <= 0 Then
                RitsuBai = 1
            Else
                RitsuBai = zeigakag / zeigakabu
                If RitsuBai > 1 Then
                    RitsuBai = 1
                End If
            End If

            ' Each class scales its Kingaku15 amount by the ratio and rounds down to 0 decimals,
            ' e.g. 12346 * 0.8 = 9876.8 becomes 9876.
            zeigakuDictionary("1") = Math.RoundDown(NDec(fhyo22IppanRow("Fhyo2_2Kingaku15A")) * RitsuBai, 0)  '⑨上記の課税標準額（税率4%適用分 A*比率)
            zeigakuDictionary("2") = Math.RoundDown(NDec(fhyo22IppanRow("Fhyo2_2Kingaku15B")) * RitsuBai, 0)  '⑨上記の課税標準額（税率10%適用分 B*比率)
            zeigakuDictionary("3") = Math.RoundDown(NDec(fhyo22IppanRow("Fhyo2_2Kingaku15C")) * RitsuBai, 0)  '⑨上記の課税標準額（税率8%適用分 C*比率)
            zeigakuDictionary("4") = Math.RoundDown(NDec(fhyo21IppanRow("Fhyo2_1Kingaku15D")) * RitsuBai, 0)  '⑨上記の課税標準額（税率2%適用分 D*比率)
            zeigakuDictionary("5") = Math.RoundDown(NDec(fhyo21IppanRow("Fhyo2_1Kingaku15E")) * RitsuBai, 0)  '⑨上記の課税標準額（税率7.8%適用分 E*比率)

            ' Column 9 accumulates onto whatever value the row already holds, adding each class
            ' listed in zeiritsuKbnList10Per; a class not in that list is not added.
            For Each zeiritsuKbn As String In Me.zeiritsuKbnList10Per '全ての税率区分について、
                calcKekkaList(index, 9) += zeigakuDictionary(zeiritsuKbn) '⑩上記の合算
            Next

#End Region
        End If
#End Region

        '⑪返還等対価に係る税額の合計額
        calcKekkaList(index, 10) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 10)
        '⑫貸倒回収に係る消費税額
        calcKekkaList(index, 11) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 11)
        '⑬差引税額
#Region "API連携対応"
        ' Same test as for column 9, so columns 9, 12 and 13 come from one source together: the
        ' return's own amounts, or the recomputed ones.
        If "2".Equals(shinkokushoHontaiRow("KoujoZeigakuCalc")) = True Then
            ' Columns 12 and 13 are each the difference of two amounts on the return, with no
            ' rounding applied here.
            calcKekkaList(index, 12) = NDec(shinkokushoHontaiRow("IppanKingaku9")) - NDec(shinkokushoHontaiRow("IppanKingaku8"))     '⑬⑩⑪-⑫を自動計算
            calcKekkaList(index, 13) = NDec(shinkokushoHontaiRow("IppanKingaku20")) - NDec(shinkokushoHontaiRow("IppanKingaku19"))     '⑰⑪*22/78上記の返還等対価額を自動計算

        Else
            ' Recomputes per-class amounts from the merged group "2" base tax and the class
            ' amounts just set in zeigakuDictionary; both dictionaries must hold keys "1" to "5".
            Dim dictDatas As Dictionary(Of ReCalcR01Y10MShohizeiKey, Decimal) = ReCalcR01Y10MShohizei(
            shohizeiCalcInfoData.Shz10PerFuhyo21Ds,
            shohizeiCalcInfoData.Shz10PerFuhyo22Ds,
            kazeiHyojunShohizei("2"),
            zeigakuDictionary)

            '経過措置を適用
            calcKekkaList(index, 12) = PlusKingaku100UnderRoundDown(dictDatas(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuF))  '⑬⑩⑪-⑫を自動計算'
            ' Both totals pass through PlusKingaku100UnderRoundDown before storage, and column 14
            ' adds the stored values, so it sees the adjusted amounts.
            calcKekkaList(index, 13) = PlusKingaku100UnderRoundDown(dictDatas(ReCalcR01Y10MShohizeiKey.JotoWarigakuF))  '⑰⑪*22/78上記の返還等対価額を自動計算
        End If
#End Region

        '⑭納税額又は還付額
        calcKekkaList(index, 14) = calcKekkaList(index, 12) + calcKekkaList(index, 13)
        '⑮還付額が発生する場合資産の譲渡割合
        calcKekkaList(index, 15) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 15)
        '⑯還付額に係る課税資産の譲渡等の割合
        calcKekkaList(index, 16) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 16)
        '⑰作業用
        calcKekkaList(index, 17) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 17)
        '⑱②の金額
        calcKekkaList(index, 18) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 18)
        '⑲調整課税仕入れに係る消費税額
        calcKekkaList(index, 19) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 19)

        ' Runs after column 14 is set and does not change it: a negative column 9 is negated,
        ' added to Fhyo2_1Kingaku25F and stored in column 2, replacing the copied value, then
        ' column 9 is zeroed; e.g. -300 with Kingaku25F of 50 puts 350 in column 2.
        If calcKekkaList(index, 9) < 0 Then
            ' ⑨  < 0 の場合、⑨ を ×-1 し、Fhyo2_1Kingaku25 を加算し, ⑨ は 0
            calcKekkaList(index, 2) = calcKekkaList(index, 9) * (-1) + NDec(fhyo21IppanRow("Fhyo2_1Kingaku25F"))
            calcKekkaList(index, 9) = 0
        End If

        ' The array was changed in place, so the caller's reference already sees this row;
        ' returning it lets callers assign each step's result in sequence.
        Return calcKekkaList
    End Function
#End Region

#Region "消費税計算結果簡易課税方式（平成26年04月から適用）"
    ''' <summary>
    ''' 消費税計算結果（簡易課税方式）（R05.1.1以降）
    ''' </summary>
    ''' <param name="calcKekkaList">消費税計算結果一覧</param>
    ''' <returns>消費税計算結果</returns>
    ''' <remarks></remarks>
    Private Function CalcR01Y10MYoshikiKani(
        ByVal calcKekkaList As Decimal(,)
        ) As Decimal(,)

        '消費税計算結果格納先の消費税額配列インデックス
        Dim index As Integer = CalcKekkaIndex1.Kani

        '簡易課税（「消費税計算結果候補」（計算結果一覧）を設定）
        Dim kaniRow As DataRow = shohizeiCalcInfoData.Shz10PerShinkokushoKaniDs.Tables(TableName10PerShinkokushoKani).Rows(0)

        '①課税事業者が国内において行った課税資産の譲渡等に係る消費税額
        calcKekkaList(index, 0) = NDec(kaniRow("KaniKingaku1"))
        '②課税標準額に対する消費税額の計算の特例の適用を受ける課税売上額がある場合、その課税売上額に係る消費税額
        calcKekkaList(index, 1) = NDec(kaniRow("KaniKingaku2"))
        '③上記①、②の消費税額の合計額
        calcKekkaList(index, 2) = NDec(kaniRow("KaniKingaku3"))
        '④非課税売上に係る消費税額
        calcKekkaList(index, 3) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 3)
        '⑤価格に転嫁している場合、返還等対価に係る税額を売上げに係る対価の返還等をした日における消費税の課税資産の譲渡等に係る消費税額から控除する金額
        calcKekkaList(index, 4) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 4)
        '⑥貸倒処理をした課税資産の消費税額
        calcKekkaList(index, 5) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 5)
        '⑦簡易課税制度による控除対象仕入税額
        calcKekkaList(index, 6) = calcKekkaList(CalcKekkaIndex1.HonpyoHonsoku, 6)
        '⑧事業区分別の課税売上高税率4%適用分（百万円単位）
        calcKekkaList(index, 7) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 7)
        '⑨事業区分別の課税売上に係る消費税額（千円単位）
        calcKekkaList(index, 8) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 8)
        '⑩事業区分別の貸倒回収額
        calcKekkaList(index, 9) = NDec(kaniRow("KaniKingaku4"))
        '⑪事業区分別の売上返還等対価に係る税額
        calcKekkaList(index, 10) = NDec(kaniRow("KaniKingaku5"))
        '⑫貸倒回収に係る消費税額
        calcKekkaList(index, 11) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 11)
        '⑬差引税額
        calcKekkaList(index, 12) = NDec(kaniRow("KaniKingaku9")) - NDec(kaniRow("KaniKingaku8")) '⑬⑩⑪-⑫を自動計算
        ' Like column 12, column 13 comes straight from the simplified return row as a difference
        ' of two amounts, with no recomputation or rounding, unlike the bulk path.
        calcKekkaList(index, 13) = NDec(kaniRow("KaniKingaku20")) - NDec(kaniRow("KaniKingaku19")) '⑰⑪*22/78上記の返還等対価額を自動計算

        '⑭納税額又は還付額
        calcKekkaList(index, 14) = calcKekkaList(index, 12) + calcKekkaList(index, 13)
        '⑮還付額が発生する場合資産の譲渡割合
        calcKekkaList(index, 15) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 15)
        '⑯還付額に係る課税資産の譲渡等の割合
        calcKekkaList(index, 16) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 16)
        '⑰作業用
        calcKekkaList(index, 17) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 17)
        '⑱②の金額
        calcKekkaList(index, 18) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 18)
        '⑲調整課税仕入れに係る消費税額
        calcKekkaList(index, 19) = calcKekkaList(CalcKekkaIndex1.HonpyoKobetsu, 19)

        ' Only the Kani row is written; the columns copied from HonpyoHonsoku and HonpyoKobetsu
        ' rely on those rows being filled beforehand.
        Return calcKekkaList
    End Function
#End Region

#Region "再計算にて必要な作業用項目取得"
    ''' <summary>
    ''' 再計算必要な作業用留保金額計算（一括比例配分方式等により金額が変化するため）（平成26年04月から適用）(R05.1.1以降)
    ''' </summary>
    ''' <param name="fhyo21IppanDs">集計表（一般）</param>
    ''' <returns></returns>
    Private Function ReCalcR01Y10MShohizei(
        ByVal fhyo21IppanDs As DataSet,
        ByVal fhyo22IppanDs As DataSet,
        ByVal kazeiHyojunShohizei As Dictionary(Of String, Decimal),
        ByVal koujoShiireZeigaku As Dictionary(Of String, Decimal)
        ) _
        As Dictionary(Of ReCalcR01Y10MShohizeiKey, Decimal)

        ' Results are keyed by ReCalcR01Y10MShohizeiKey; Add throws on a repeated key, so each key
        ' is written once, and JotoWarigakuD is never added.
        Dim resultDictionary As New Dictionary(Of ReCalcR01Y10MShohizeiKey, Decimal)
        Dim fhyo21IppanRow As DataRow = fhyo21IppanDs.Tables(TableName10PerFhyo21Ippan).Rows(0)
        Dim fhyo22IppanRow As DataRow = fhyo22IppanDs.Tables(TableName10PerFhyo22Ippan).Rows(0)

        '⑨上記の課税標準額に対する消費税額
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuA, kazeiHyojunShohizei("1") - koujoShiireZeigaku("1") - Me.m_ZeigakuListHenkantoTaikaR01October("1") - Me.m_ZeigakuListKashidaoreSonshitsuR01October("1") + NDec(fhyo22IppanRow("Fhyo2_2Kingaku25A")))
        ' Each class A to E is base tax minus deductible tax, minus the two per-class field
        ' amounts, plus the schedule's Kingaku25 value (A to C from 2-2, D and E from 2-1); e.g.
        ' 1000 - 400 - 50 - 0 + 10 = 560.
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuB, kazeiHyojunShohizei("2") - koujoShiireZeigaku("2") - Me.m_ZeigakuListHenkantoTaikaR01October("2") - Me.m_ZeigakuListKashidaoreSonshitsuR01October("2") + NDec(fhyo22IppanRow("Fhyo2_2Kingaku25B")))
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuC, kazeiHyojunShohizei("3") - koujoShiireZeigaku("3") - Me.m_ZeigakuListHenkantoTaikaR01October("3") - Me.m_ZeigakuListKashidaoreSonshitsuR01October("3") + NDec(fhyo22IppanRow("Fhyo2_2Kingaku25C")))
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuD, kazeiHyojunShohizei("4") - koujoShiireZeigaku("4") - Me.m_ZeigakuListHenkantoTaikaR01October("4") - Me.m_ZeigakuListKashidaoreSonshitsuR01October("4") + NDec(fhyo21IppanRow("Fhyo2_1Kingaku25D")))
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuE, kazeiHyojunShohizei("5") - koujoShiireZeigaku("5") - Me.m_ZeigakuListHenkantoTaikaR01October("5") - Me.m_ZeigakuListKashidaoreSonshitsuR01October("5") + NDec(fhyo21IppanRow("Fhyo2_1Kingaku25E")))
        ' F totals the five classes before any rounding.
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuF, resultDictionary(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuA) + resultDictionary(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuB) + resultDictionary(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuC) + resultDictionary(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuD) + resultDictionary(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuE))

        '⑰上記の返還等対価額
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.JotoWarigakuB, Math.RoundDown((resultDictionary(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuB) * 25 / 100), 0))
        ' B and C are scaled by 25/100 and 17/63 in Decimal and rounded down separately, e.g. 6300
        ' * 17 / 63 = 1700 and 1003 * 25 / 100 = 250.75 becoming 250.
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.JotoWarigakuC, Math.RoundDown((resultDictionary(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuC) * 17 / 63), 0))

        Dim zeigakuD As Decimal = resultDictionary(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuD)
        Dim zeigakuE As Decimal = resultDictionary(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuE)
        Dim zeigakuSum8point As Decimal = 0

        ' The flag turns true when any of Kingaku25A to C is nonzero or, failing that, when any of
        ' the four dictionaries has a nonzero entry for keys "1" to "3"; it stays false only when
        ' classes 1 to 3 carry nothing at all.
        Dim warigakuDEEditFlag As Boolean = (NDec(fhyo22IppanRow("Fhyo2_2Kingaku25A")) <> 0) Or (NDec(fhyo22IppanRow("Fhyo2_2Kingaku25B")) <> 0) Or (NDec(fhyo22IppanRow("Fhyo2_2Kingaku25C")) <> 0)
        If warigakuDEEditFlag = False Then
            For Each zeiritsuKbn As String In {"1", "2", "3"}
                ' Each pass overwrites the flag, so the early exit keeps the first true result.
                warigakuDEEditFlag = (kazeiHyojunShohizei(zeiritsuKbn) <> 0) Or (koujoShiireZeigaku(zeiritsuKbn) <> 0) Or (Me.m_ZeigakuListHenkantoTaikaR01October(zeiritsuKbn) <> 0) Or (Me.m_ZeigakuListKashidaoreSonshitsuR01October(zeiritsuKbn) <> 0)
                If warigakuDEEditFlag = True Then
                    Exit For
                End If
            Next
        End If
        If warigakuDEEditFlag = True Then
            'D,Eについてどちらも値がない場合
            If {zeigakuD, zeigakuE}.All(Function(x) x = 0) OrElse {zeigakuD, zeigakuE}.All(Function(x) x = 0) Then
                zeigakuSum8point = Math.RoundDown(((zeigakuD + zeigakuE) * 22 / 78), 0)
            Else
                ' With the flag set and D or E nonzero, each is scaled by 22/78 and rounded down
                ' before adding, e.g. D=1000 gives 282 and E=780 gives 220, total 502.
                zeigakuSum8point = Math.RoundDown((zeigakuD * 22 / 78), 0) + Math.RoundDown((zeigakuE * 22 / 78), 0)
            End If
        Else
            ' When only D and E carry amounts, their sum first goes through
            ' PlusKingaku100UnderRoundDown, then is scaled by 22/78 and rounded down once.
            zeigakuSum8point = Math.RoundDown((PlusKingaku100UnderRoundDown(zeigakuD + zeigakuE) * 22 / 78), 0)

        End If
        ' The 22/78 result is stored under E, and F below adds B, C and E.
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.JotoWarigakuE, zeigakuSum8point)
        resultDictionary.Add(ReCalcR01Y10MShohizeiKey.JotoWarigakuF, resultDictionary(ReCalcR01Y10MShohizeiKey.JotoWarigakuB) + resultDictionary(ReCalcR01Y10MShohizeiKey.JotoWarigakuC) + resultDictionary(ReCalcR01Y10MShohizeiKey.JotoWarigakuE))

        Return resultDictionary
    End Function
#End Region

#Region "消費税計算結果（R05.1.1以降）"
    ''' <summary>
    ''' 消費税計算結果候補（計算結果）」を算出
    ''' </summary>
    ''' <remarks></remarks>
    Private Function CalcR05Y10MYoshikiData() As Decimal(,)
        ' Rows are sized by the name count of CalcKekkaIndex1 and columns by that of
        ' CalcKekkaIndex2, minus 1 because VB array bounds are upper indices; enum values are used
        ' directly as indices, so they must run from 0 without gaps for this size to fit.
        Dim calcKekkaList(
            [Enum].GetNames(GetType(CalcKekkaIndex1)).Length - 1,
            [Enum].GetNames(GetType(CalcKekkaIndex2)).Length - 1) As Decimal

        '本表の各号令和5年度改正に対応した集計用出力対応
        Dim kazeiHyojunShohizei As New Dictionary(Of String, Dictionary(Of String, Decimal)) '課税標準額に対する消費税額
        ' Groups "1" to "3" start empty so each step can index them without a
        ' KeyNotFoundException.
        kazeiHyojunShohizei.Add("1", New Dictionary(Of String, Decimal))
        kazeiHyojunShohizei.Add("2", New Dictionary(Of String, Decimal))
        kazeiHyojunShohizei.Add("3", New Dictionary(Of String, Decimal))

#Region "前段"
        '本表の事項について
        calcKekkaList = CalcR05Y10MYoshikiHonsokuZengaku(calcKekkaList, kazeiHyojunShohizei)

        '付表二の事項
        calcKekkaList = CalcR05Y10MYoshikiHonsokuKobetsu(calcKekkaList, kazeiHyojunShohizei)

#End Region

#Region "後段"
        '一括比例配分方式
        calcKekkaList = CalcR05Y10MYoshikiHonsokuIkkatsu(calcKekkaList, kazeiHyojunShohizei)

        '簡易課税制度
        calcKekkaList = CalcR05Y10MYoshikiKani(calcKekkaList)

#End Region
        ' The grid returned is the one built by the four step calls in order, each receiving the
        ' previous call's result.
        Return calcKekkaList
    End Function
#End Region
#End Region

End Class
