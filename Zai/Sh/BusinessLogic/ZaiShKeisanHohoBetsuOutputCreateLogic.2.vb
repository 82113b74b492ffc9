' Builds a one-row dataset that compares consumption tax calculation methods for a taxable period.
' CreateKeisanHohoBetsuOutputData reads the taxation class from komonsakiInfoDs and the
' return-form style from T_ShzBase, and keeps the style in the shared field
' m_ShinkokushoYoshikiKbn. It fills in the taxation and deduction method names, then chooses one
' Calc*YoshikiData routine by style. That routine returns a two-dimensional Decimal array: the
' first index selects the method row (0 full deduction, 1 individual, 2 lump-sum proportional, 3
' simplified) and the second index selects amounts 0 to 19, with index 19 holding the taxable
' sales ratio. The array is then copied into fixed columns of the output row. For the old style,
' CalcKyuYoshikiData passes one array through four helpers, and CalcKyuYoshikiHonsokuZengaku fills
' row 0 from stored form values and ledger sums.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess


Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "Const"

#End Region

#Region "Member"

#End Region

#Region "Public"

    ''' <summary>
    ''' 計算方法別データの作成処理
    ''' </summary>
    ''' <param name="fromTsukisuJapaneseEra">期間から</param>
    ''' <param name="toTsukisuJapaneseEra">期間まで</param>
    ''' <returns>計算方法別の消費税情報DataSet</returns>
    Private Function CreateKeisanHohoBetsuOutputData(ByVal fromTsukisuJapaneseEra As JapaneseEra _
                                                    , ByVal toTsukisuJapaneseEra As JapaneseEra _
                                                    , ByVal zaiDivideVR051CalcData As CZaiDivideVR051CalcData _
                                                    ) As CZaiShKeisanHohoBetsuOutputData

        ' 作成データを設定するオブジェクトの生成
        Dim createOutputData As New CZaiShKeisanHohoBetsuOutputData()
        ' 申告情報を設定する
        Dim dataRow As CZaiShKeisanHohoBetsuOutputData.C_ZaiShKeisanHohoBetsuOutputRow = createOutputData.C_ZaiShKeisanHohoBetsuOutput.NewC_ZaiShKeisanHohoBetsuOutputRow()

        ' 令和元年7月修正 2019/08/01 -Ins-S
        ' 控除対象消費税額の計算方法
        Dim KoujoTaishoShohizeiCalcKbn As String

        ' 課税区分の設定
        Dim KazeiKbn As String = komonsakiInfoDs.M_CmmKomonsakiInfo(0).KazeiKbn
        ' Reads the style from row 0 of T_ShzBase, so that table must hold at least one row;
        ' NullReplace.NStr turns the cell into a string before the comparisons below.
        Dim ShinkokushoYoshikiKbnData As Object = shohizeiCalcInfoData.ShzBaseDs.Tables("T_ShzBase").Rows(0)("ShinkokushoYoshikiKbn")
        m_ShinkokushoYoshikiKbn = NullReplace.NStr(ShinkokushoYoshikiKbnData)

        ' Style "5" is rewritten to "4" in the shared field, so the name lookup, the calculation
        ' branch and any later reader of m_ShinkokushoYoshikiKbn all treat it as the 10% form.
        If "5".Equals(m_ShinkokushoYoshikiKbn) = True Then
            m_ShinkokushoYoshikiKbn = "4"
        End If


        ' Classes "0" and "2" both get the general-taxation name and "1" gets the simplified name;
        ' any other value leaves KazeiKbnName unset.
        If "0".Equals(KazeiKbn) = True OrElse
                       "2".Equals(KazeiKbn) = True Then
            dataRow.KazeiKbnName = "本則課税"
        ElseIf "1".Equals(KazeiKbn) Then
            dataRow.KazeiKbnName = "簡易課税"
        End If

        ' The deduction method name is resolved only for general taxation, so under simplified
        ' taxation KoujoZeigakuCalcName stays unset.
        If "0".Equals(KazeiKbn) = True OrElse
               "2".Equals(KazeiKbn) = True Then

            ' Each branch reads KoujoZeigakuCalc from row 0 of the first-sheet table that belongs
            ' to the current style; a style outside 0–4 and 6 leaves KoujoTaishoShohizeiCalcKbn as
            ' Nothing.
            If "0".Equals(m_ShinkokushoYoshikiKbn) Then
                ' 一般用申告書第一表のデータを参照し、控除対象仕入税額の計算方法を取得します。
                KoujoTaishoShohizeiCalcKbn = NullReplace.NStr(Me.shohizeiCalcInfoData.ShinkokushoIppanDs.Tables("T_ShzShinkokushoIppan").Rows(0)("KoujoZeigakuCalc"))

            ElseIf "1".Equals(m_ShinkokushoYoshikiKbn) OrElse "2".Equals(m_ShinkokushoYoshikiKbn) Then
                ' 8%制消費税
                KoujoTaishoShohizeiCalcKbn = NullReplace.NStr(Me.shohizeiCalcInfoData.Shz8perShinkokushoIppanDs.Tables("T_Shz8perShinkokushoIppan").Rows(0)("KoujoZeigakuCalc"))

            ElseIf "3".Equals(m_ShinkokushoYoshikiKbn) Then
                ' 変更申告書様式(制消費税)
                KoujoTaishoShohizeiCalcKbn = NullReplace.NStr(Me.shohizeiCalcInfoData.ShzV272ShinkokushoIppanDs.Tables(TableNameV272ShinkokushoIppan).Rows(0)("KoujoZeigakuCalc"))

            ElseIf "4".Equals(m_ShinkokushoYoshikiKbn) Then
                ' 10%制消費税
                KoujoTaishoShohizeiCalcKbn = NullReplace.NStr(Me.shohizeiCalcInfoData.Shz10PerShinkokushoIppanDs.Tables(TableName10PerShinkokushoIppan).Rows(0)("KoujoZeigakuCalc"))

            ElseIf "6".Equals(m_ShinkokushoYoshikiKbn) Then
                ' R5.10%制消費税
                KoujoTaishoShohizeiCalcKbn = NullReplace.NStr(Me.shohizeiCalcInfoData.ShzVR051ShinkokushoIppanDs.Tables(TableNameVR051ShinkokushoIppan).Rows(0)("KoujoZeigakuCalc"))

            End If

            ' Only codes "1", "2" and "3" produce a name, each stored with a leading colon;
            ' Nothing or any other code matches no Case and leaves the field unset.
            Select Case KoujoTaishoShohizeiCalcKbn
                Case "1"
                    dataRow.KoujoZeigakuCalcName = ":個別対応方式"
                Case "2"
                    dataRow.KoujoZeigakuCalcName = ":一括比例配分方式"
                Case "3"
                    dataRow.KoujoZeigakuCalcName = ":全額控除"

            End Select

        End If

        ' 令和元年7月修正 2019/08/01 -Ins-E

        ' 期間開始
        dataRow.FromKazeiKikanEra = fromTsukisuJapaneseEra.Era
        ' The era and each date part are stored in separate columns rather than as one date value;
        ' the end date below is handled the same way.
        dataRow.FromKazeiKikanYY = fromTsukisuJapaneseEra.Year
        dataRow.FromKazeiKikanMM = fromTsukisuJapaneseEra.Month
        dataRow.FromKazeiKikanDD = fromTsukisuJapaneseEra.Day

        '期間終了
        dataRow.ToKazeiKikanEra = toTsukisuJapaneseEra.Era
        dataRow.ToKazeiKikanYY = toTsukisuJapaneseEra.Year
        dataRow.ToKazeiKikanMM = toTsukisuJapaneseEra.Month
        dataRow.ToKazeiKikanDD = toTsukisuJapaneseEra.Day

        ' The array is assigned only when the style is 0, 1, 2, 3, 4 or 6 (a "5" has already
        ' become "4"), so the style must be one of these before the copying below reads it.
        Dim calcKekkaList(,) As Decimal
        ' 申告書様式区分が"0"(旧様式)の場合
        If "0".Equals(m_ShinkokushoYoshikiKbn) Then
            ' 平成26年改正以前計算結果の取得
            calcKekkaList = CalcKyuYoshikiData()

            ' 申告書様式区分が"1"(新様式1ページ)、"2"(新様式2ページ)の場合
        ElseIf "1".Equals(m_ShinkokushoYoshikiKbn) OrElse "2".Equals(m_ShinkokushoYoshikiKbn) Then
            ' 平成26年改正以後計算結果の取得
            calcKekkaList = CalcShinYoshikiData()

            ' 申告書様式区分が"3"(変更申告書様式(制消費税))の場合
        ElseIf "3".Equals(m_ShinkokushoYoshikiKbn) Then
            ' 変更申告書様式(制消費税)の計算結果の取得
            calcKekkaList = CalcH27Y10MYoshikiData()

            ' 申告書様式区分が"4"(10%制消費税)の場合
        ElseIf "4".Equals(m_ShinkokushoYoshikiKbn) Then
            ' 10%制消費税の計算結果の取得
            calcKekkaList = CalcR01Y10MYoshikiData()

            ' 申告書様式区分が"6"(R5.10%制消費税)の場合
        ElseIf "6".Equals(m_ShinkokushoYoshikiKbn) Then
            ' R5.10%制消費税の計算結果の取得
            calcKekkaList = CalcR05Y10MYoshikiData()
            ' 令和5年10月 2割特例の計算
            CalcR05Y10M2WariTokureiShohizei(dataRow)
        End If

        ' Row 0 (full deduction) is copied so that array index n lands in column Kingaku n+1, and
        ' index 19, the sales ratio, lands in UriageRate20; rows 1 to 3 below follow the same
        ' layout.
        dataRow.HonsokuZengakuKingaku1 = calcKekkaList(0, 0)
        dataRow.HonsokuZengakuKingaku2 = calcKekkaList(0, 1)
        dataRow.HonsokuZengakuKingaku3 = calcKekkaList(0, 2)
        dataRow.HonsokuZengakuKingaku4 = calcKekkaList(0, 3)
        dataRow.HonsokuZengakuKingaku5 = calcKekkaList(0, 4)
        dataRow.HonsokuZengakuKingaku6 = calcKekkaList(0, 5)
        dataRow.HonsokuZengakuKingaku7 = calcKekkaList(0, 6)
        dataRow.HonsokuZengakuKingaku8 = calcKekkaList(0, 7)
        dataRow.HonsokuZengakuKingaku9 = calcKekkaList(0, 8)
        dataRow.HonsokuZengakuKingaku10 = calcKekkaList(0, 9)
        dataRow.HonsokuZengakuKingaku11 = calcKekkaList(0, 10)
        dataRow.HonsokuZengakuKingaku12 = calcKekkaList(0, 11)
        dataRow.HonsokuZengakuKingaku13 = calcKekkaList(0, 12)
        dataRow.HonsokuZengakuKingaku14 = calcKekkaList(0, 13)
        dataRow.HonsokuZengakuKingaku15 = calcKekkaList(0, 14)
        dataRow.HonsokuZengakuKingaku16 = calcKekkaList(0, 15)
        dataRow.HonsokuZengakuKingaku17 = calcKekkaList(0, 16)
        dataRow.HonsokuZengakuKingaku18 = calcKekkaList(0, 17)
        dataRow.HonsokuZengakuKingaku19 = calcKekkaList(0, 18)
        dataRow.HonsokuZengakuUriageRate20 = calcKekkaList(0, 19)

        ' Row 1 holds the individual-correspondence amounts, in the same index-to-column layout as
        ' row 0.
        dataRow.HonsokuKobetsuKingaku1 = calcKekkaList(1, 0)
        dataRow.HonsokuKobetsuKingaku2 = calcKekkaList(1, 1)
        dataRow.HonsokuKobetsuKingaku3 = calcKekkaList(1, 2)
        dataRow.HonsokuKobetsuKingaku4 = calcKekkaList(1, 3)
        dataRow.HonsokuKobetsuKingaku5 = calcKekkaList(1, 4)
        dataRow.HonsokuKobetsuKingaku6 = calcKekkaList(1, 5)
        dataRow.HonsokuKobetsuKingaku7 = calcKekkaList(1, 6)
        dataRow.HonsokuKobetsuKingaku8 = calcKekkaList(1, 7)
        dataRow.HonsokuKobetsuKingaku9 = calcKekkaList(1, 8)
        dataRow.HonsokuKobetsuKingaku10 = calcKekkaList(1, 9)
        dataRow.HonsokuKobetsuKingaku11 = calcKekkaList(1, 10)
        dataRow.HonsokuKobetsuKingaku12 = calcKekkaList(1, 11)
        dataRow.HonsokuKobetsuKingaku13 = calcKekkaList(1, 12)
        dataRow.HonsokuKobetsuKingaku14 = calcKekkaList(1, 13)
        dataRow.HonsokuKobetsuKingaku15 = calcKekkaList(1, 14)
        dataRow.HonsokuKobetsuKingaku16 = calcKekkaList(1, 15)
        dataRow.HonsokuKobetsuKingaku17 = calcKekkaList(1, 16)
        dataRow.HonsokuKobetsuKingaku18 = calcKekkaList(1, 17)
        dataRow.HonsokuKobetsuKingaku19 = calcKekkaList(1, 18)
        dataRow.HonsokuKobetsuUriageRate20 = calcKekkaList(1, 19)

        ' Row 2 holds the lump-sum proportional amounts.
        dataRow.HonsokuIkkatsuKingaku1 = calcKekkaList(2, 0)
        dataRow.HonsokuIkkatsuKingaku2 = calcKekkaList(2, 1)
        dataRow.HonsokuIkkatsuKingaku3 = calcKekkaList(2, 2)
        dataRow.HonsokuIkkatsuKingaku4 = calcKekkaList(2, 3)
        dataRow.HonsokuIkkatsuKingaku5 = calcKekkaList(2, 4)
        dataRow.HonsokuIkkatsuKingaku6 = calcKekkaList(2, 5)
        dataRow.HonsokuIkkatsuKingaku7 = calcKekkaList(2, 6)
        dataRow.HonsokuIkkatsuKingaku8 = calcKekkaList(2, 7)
        dataRow.HonsokuIkkatsuKingaku9 = calcKekkaList(2, 8)
        dataRow.HonsokuIkkatsuKingaku10 = calcKekkaList(2, 9)
        dataRow.HonsokuIkkatsuKingaku11 = calcKekkaList(2, 10)
        dataRow.HonsokuIkkatsuKingaku12 = calcKekkaList(2, 11)
        dataRow.HonsokuIkkatsuKingaku13 = calcKekkaList(2, 12)
        dataRow.HonsokuIkkatsuKingaku14 = calcKekkaList(2, 13)
        dataRow.HonsokuIkkatsuKingaku15 = calcKekkaList(2, 14)
        dataRow.HonsokuIkkatsuKingaku16 = calcKekkaList(2, 15)
        dataRow.HonsokuIkkatsuKingaku17 = calcKekkaList(2, 16)
        dataRow.HonsokuIkkatsuKingaku18 = calcKekkaList(2, 17)
        dataRow.HonsokuIkkatsuKingaku19 = calcKekkaList(2, 18)
        dataRow.HonsokuIkkatsuUriageRate20 = calcKekkaList(2, 19)
        ' 2016/07/14 修正依頼No.517対応 -begin-
        ' 簡易課税
        dataRow.KaniKingaku1 = calcKekkaList(3, 0)
        ' Row 3 holds the simplified-taxation amounts; the array must therefore have at least four
        ' rows and twenty columns.
        dataRow.KaniKingaku2 = calcKekkaList(3, 1)
        dataRow.KaniKingaku3 = calcKekkaList(3, 2)
        dataRow.KaniKingaku4 = calcKekkaList(3, 3)
        dataRow.KaniKingaku5 = calcKekkaList(3, 4)
        dataRow.KaniKingaku6 = calcKekkaList(3, 5)
        dataRow.KaniKingaku7 = calcKekkaList(3, 6)
        dataRow.KaniKingaku8 = calcKekkaList(3, 7)
        dataRow.KaniKingaku9 = calcKekkaList(3, 8)
        dataRow.KaniKingaku10 = calcKekkaList(3, 9)
        dataRow.KaniKingaku11 = calcKekkaList(3, 10)
        dataRow.KaniKingaku12 = calcKekkaList(3, 11)
        dataRow.KaniKingaku13 = calcKekkaList(3, 12)
        dataRow.KaniKingaku14 = calcKekkaList(3, 13)
        dataRow.KaniKingaku15 = calcKekkaList(3, 14)
        dataRow.KaniKingaku16 = calcKekkaList(3, 15)
        dataRow.KaniKingaku17 = calcKekkaList(3, 16)
        dataRow.KaniKingaku18 = calcKekkaList(3, 17)
        dataRow.KaniKingaku19 = calcKekkaList(3, 18)
        dataRow.KaniUriageRate20 = calcKekkaList(3, 19)
        ' 2016/07/14 修正依頼No.517対応 -end-

        ' 準ずる割合
        dataRow.JunzuruWariai = komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai

        ' The row is added to the table only after every field is set, so the returned dataset
        ' holds exactly this one row.
        createOutputData.C_ZaiShKeisanHohoBetsuOutput.AddC_ZaiShKeisanHohoBetsuOutputRow(dataRow)

        Return createOutputData

    End Function

#End Region

#Region "Private"

    ''' <summary>
    ''' 平成26年改正以前の場合の計算処理
    ''' </summary>
    ''' <returns>計算結果</returns>
    Private Function CalcKyuYoshikiData() As Decimal(,)

        ' 計算結果用配列
        Dim calcKekkaList(CType(System.Enum.GetNames(GetType(CalcKekkaIndex1)).Length - 1, Integer), CType(System.Enum.GetNames(GetType(CalcKekkaIndex2)).Length - 1, Integer)) As Decimal

        ' 本則課税の場合_旧様式
        ' 全額控除の場合
        calcKekkaList = CalcKyuYoshikiHonsokuZengaku(calcKekkaList)

        ' 個別対応方式の場合
        calcKekkaList = CalcKyuYoshikiHonsokuKobetsu(calcKekkaList)

        ' 一括比例配分方式の場合
        calcKekkaList = CalcKyuYoshikiHonsokuIkkatsu(calcKekkaList)

        ' 簡易課税の場合_旧様式
        calcKekkaList = CalcKyuYoshikiKani(calcKekkaList)

        ' The array's dimensions come from the name counts of CalcKekkaIndex1 and CalcKekkaIndex2;
        ' the same array passes through each helper in turn and is returned here.
        Return calcKekkaList
    End Function

    ''' <summary>
    ''' 旧様式の計算「本則課税_全額控除の場合」
    ''' </summary>
    ''' <returns>計算結果（本則課税/全額控除）</returns>
    Private Function CalcKyuYoshikiHonsokuZengaku(ByVal calcKekkaList(,) As Decimal) As Decimal(,)

        ' Fixes this method to row 0, the full-deduction row; no other row is written here.
        Dim Index1 As Integer = 0

        ' 一般用申告書第一表
        Dim T_ShzShinkokushoIppan As DataRow = Me.shohizeiCalcInfoData.ShinkokushoIppanDs.Tables("T_ShzShinkokushoIppan").Rows(0)
        ' 付表2
        Dim T_ShzFhyo2Ippan As DataRow = Me.shohizeiCalcInfoData.Fhyo2IppanDs.Tables("T_ShzFhyo2Ippan").Rows(0)

        ' 対価の返還
        Dim taikaHenkanKingaku As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkan, "2") + Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkan, "2") + Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkan, "2")

        ' 輸出売上等
        Dim yushutsuUriage As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriage, "2")
        ' All sales-side figures are taken from ColumnNameF only, while the purchase-side figures
        ' below add the ColumnNameA, B and C sums.
        Dim taikaHenkanYushutsuUriage As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanYushutsuUriage, "2")
        Dim yushutsuUriageHikazeiShisan As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYushutsuUriageHikazeiShisan, "2")
        Dim taikaHenkanHikazeiYushutsu As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiYushutsu, "2")
        Dim hikazeiUriage As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHikazeiUriage, "2")
        Dim taikaHenkanHikazeiUriage As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnTaikaHenkanHikazeiUriage, "2")
        Dim yukashokenJoto As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnYukashokenJoto, "2")

        ' 課税売上対応
        Dim kazeiShiireKazeiA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiUriageShiire, "2")
        ' Taxable-sales purchases, together with their returns, feed index 3 as the A+B+C
        ' purchases minus the A+B+C returns.
        Dim kazeiShiireKazeiB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiUriageShiire, "2")
        Dim kazeiShiireKazeiC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiUriageShiire, "2")
        Dim taikaHenkanKazeiA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiUriageShiire, "2")
        Dim taikaHenkanKazeiB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiUriageShiire, "2")
        Dim taikaHenkanKazeiC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiUriageShiire, "2")
        ' In the index 3–5 totals, only the A-column import amount is scaled by 100/105 and
        ' truncated (for example 10,500 becomes 10,000), while the B-column amount is added
        ' unchanged.
        Dim kamotsuKazeiA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiUriageShiire, "2")
        Dim kamotsuKazeiB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiUriageShiire, "2")
        Dim kamotsuKazeiC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiUriageShiire, "2")

        ' 非課税売上対応
        Dim kazeiShiireHikazeiA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireHikazeiUriageShiire, "2")
        ' Non-taxable-sales purchases feed index 4, using the same formula as index 3.
        Dim kazeiShiireHikazeiB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireHikazeiUriageShiire, "2")
        Dim kazeiShiireHikazeiC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireHikazeiUriageShiire, "2")
        Dim taikaHenkanHikazeiA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanHikazeiUriageShiire, "2")
        Dim taikaHenkanHikazeiB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanHikazeiUriageShiire, "2")
        Dim taikaHenkanHikazeiC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanHikazeiUriageShiire, "2")
        Dim kamotsuHikazeiA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, "2")
        Dim kamotsuHikazeiB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuHiKazeiUriageShiire, "2")

        ' 共通対応
        Dim kazeiShiireKyotsuA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage, "2")
        ' Common purchases feed index 5, again with the same formula.
        Dim kazeiShiireKyotsuB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage, "2")
        Dim kazeiShiireKyotsuC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage, "2")
        Dim taikaHenkanKyotsuA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage, "2")
        Dim taikaHenkanKyotsuB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage, "2")
        Dim taikaHenkanKyotsuC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage, "2")
        Dim kamotsuKyotsuA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, "2")
        Dim kamotsuKyotsuB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, "2")
        Dim kamotsuKyotsuC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, "2")

        ' 貸倒損失
        Dim kashiDaoreA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageKashiDaoreSonshitsu, "2")
        ' The three bad-debt sums are added into index 8 and also drive the tax amount in index
        ' 11.
        Dim kashiDaoreB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageKashiDaoreSonshitsu, "2")
        Dim kashiDaoreC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKashiDaoreSonshitsu, "2")

        ' 棚卸資産
        Dim tanaoroshiKazeiA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazei, "2")
        ' Inventory adjustments of each category are added, across all three columns, to the
        ' matching index 3, 4 or 5 total.
        Dim tanaoroshiKazeiB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazei, "2")
        Dim tanaoroshiKazeiC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazei, "2")
        Dim tanaoroshiHikazeiA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiHiKazei, "2")
        Dim tanaoroshiHikazeiB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiHiKazei, "2")
        Dim tanaoroshiHikazeiC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiHiKazei, "2")
        Dim tanaoroshiKyotsuA As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazeiHikazei, "2")
        Dim tanaoroshiKyotsuB As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazeiHikazei, "2")
        Dim tanaoroshiKyotsuC As Decimal = Me.SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazeiHikazei, "2")

        ' DBに登録されている値を設定
        calcKekkaList(Index1, 0) = NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku1"))
        ' Indexes 0 to 2 are copied straight from the stored first-sheet amounts, with
        ' NullReplace.NDec applied to each cell.
        calcKekkaList(Index1, 1) = NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku2"))
        calcKekkaList(Index1, 2) = NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku3"))

        ' 課税売上対応分
        calcKekkaList(Index1, 3) = kazeiShiireKazeiA + kazeiShiireKazeiB + kazeiShiireKazeiC - (taikaHenkanKazeiA + taikaHenkanKazeiB + taikaHenkanKazeiC) + Math.RoundDown(kamotsuKazeiA * 100 / 105, 0) + kamotsuKazeiB + tanaoroshiKazeiA + tanaoroshiKazeiB + tanaoroshiKazeiC
        ' 非課税売上対応分
        calcKekkaList(Index1, 4) = kazeiShiireHikazeiA + kazeiShiireHikazeiB + kazeiShiireHikazeiC - (taikaHenkanHikazeiA + taikaHenkanHikazeiB + taikaHenkanHikazeiC) + Math.RoundDown(kamotsuHikazeiA * 100 / 105, 0) + kamotsuHikazeiB + tanaoroshiHikazeiA + tanaoroshiHikazeiB + tanaoroshiHikazeiC
        ' 共通対応分
        calcKekkaList(Index1, 5) = kazeiShiireKyotsuA + kazeiShiireKyotsuB + kazeiShiireKyotsuC - (taikaHenkanKyotsuA + taikaHenkanKyotsuB + taikaHenkanKyotsuC) + Math.RoundDown(kamotsuKyotsuA * 100 / 105, 0) + kamotsuKyotsuB + tanaoroshiKyotsuA + tanaoroshiKyotsuB + tanaoroshiKyotsuC
        ' 合計
        calcKekkaList(Index1, 6) = calcKekkaList(Index1, 3) + calcKekkaList(Index1, 4) + calcKekkaList(Index1, 5)
        ' Index 6 totals indexes 3 to 5, and index 7 holds the combined A+B+C returns on sales.
        calcKekkaList(Index1, 7) = taikaHenkanKingaku
        calcKekkaList(Index1, 8) = kashiDaoreA + kashiDaoreB + kashiDaoreC

        ' String.Equals(Object) is true only when the cell holds the string "3"; in that case
        ' index 9 comes from the first sheet instead of Fhyo2Kingaku12.
        If "3".Equals(T_ShzShinkokushoIppan("KoujoZeigakuCalc")) Then
            calcKekkaList(Index1, 9) = NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku4"))
        Else
            calcKekkaList(Index1, 9) = NullReplace.NDec(T_ShzFhyo2Ippan("Fhyo2Kingaku12"))
        End If

        ' 小数点以下切捨て
        calcKekkaList(Index1, 10) = Math.RoundDown(taikaHenkanKingaku * 4 / 105, 0)
        ' Indexes 10 and 11 take the 4/105 tax portion, truncated; for example, returns of 21,000
        ' give 800 and bad debts of 10,500 give 400.
        calcKekkaList(Index1, 11) = Math.RoundDown((kashiDaoreA + kashiDaoreB + kashiDaoreC) * 4 / 105, 0)

        ' The same "3" test chooses how the national tax in index 12 is derived.
        If "3".Equals(T_ShzShinkokushoIppan("KoujoZeigakuCalc")) Then
            ' With code "3", index 12 is IppanKingaku9 minus IppanKingaku8.
            calcKekkaList(Index1, 12) = NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku9")) - NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku8"))
        Else
            ' Otherwise index 12 is IppanKingaku2 + IppanKingaku3 − IppanKingaku7 − Fhyo2Kingaku12
            ' + IppanKingaku4.
            calcKekkaList(Index1, 12) = NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku2")) + NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku3")) - NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku7")) - NullReplace.NDec(T_ShzFhyo2Ippan("Fhyo2Kingaku12")) + NullReplace.NDec(T_ShzShinkokushoIppan("IppanKingaku4"))
        End If
        ' 100円未満切捨て
        calcKekkaList(Index1, 12) = PlusKingaku100UnderRoundDown(calcKekkaList(Index1, 12))

        ' 地方消費税額
        calcKekkaList(Index1, 13) = Math.RoundDown(calcKekkaList(Index1, 12) * 0.25D, 0)
        ' The local tax is 25% of the already rounded national tax, truncated to yen (123,400
        ' gives 30,850), and then passed through the same 100-yen helper.
        calcKekkaList(Index1, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(Index1, 13))
        ' Index 14 adds the two amounts only after each has been rounded, so it is not recomputed
        ' from unrounded values.
        calcKekkaList(Index1, 14) = calcKekkaList(Index1, 12) + calcKekkaList(Index1, 13)

        ' Index 15 is the taxable sales figure taken from Fhyo2Kingaku1.
        calcKekkaList(Index1, 15) = NullReplace.NDec(T_ShzFhyo2Ippan("Fhyo2Kingaku1"))
        ' Indexes 16 and 17 hold export sales net of their returns, once for goods and once for
        ' non-taxable assets.
        calcKekkaList(Index1, 16) = yushutsuUriage - taikaHenkanYushutsuUriage
        calcKekkaList(Index1, 17) = yushutsuUriageHikazeiShisan - taikaHenkanHikazeiYushutsu
        ' Non-taxable sales are taken net of returns, plus 5% of securities transfers truncated to
        ' yen; for example, 1,000,001 adds 50,000.
        calcKekkaList(Index1, 18) = hikazeiUriage - taikaHenkanHikazeiUriage + Math.RoundDown(yukashokenJoto * 0.05D, 0)

        ' 課税売上割合
        '   分子
        Dim uriwariBunshi As Decimal = calcKekkaList(Index1, 15) + calcKekkaList(Index1, 16) + calcKekkaList(Index1, 17)

        ' The ratio numerator is indexes 15+16+17; a zero or negative numerator gives a ratio of
        ' 0, whatever the denominator.
        If uriwariBunshi <= 0 Then
            calcKekkaList(Index1, 19) = 0
        Else
            '   分母
            Dim uriwariBunbo As Decimal = calcKekkaList(Index1, 15) + calcKekkaList(Index1, 16) + calcKekkaList(Index1, 17) + calcKekkaList(Index1, 18)
            ' The denominator adds index 18; a positive numerator over a zero or negative
            ' denominator gives 100 instead of dividing. Otherwise the percentage is truncated to
            ' two decimals, so 800,000/1,200,000 gives 66.66.
            If 0 < uriwariBunshi AndAlso uriwariBunbo <= 0 Then
                calcKekkaList(Index1, 19) = 100
            Else
                ' 小数点二位未満切り捨て
                calcKekkaList(Index1, 19) = Math.RoundDown(uriwariBunshi / uriwariBunbo * 100, 2)
                ' 最大値を超過する場合は、最大値を代入する
                If 100 < calcKekkaList(Index1, 19) Then
                    ' The cap applies when a negative index 18 makes the denominator smaller than
                    ' the numerator; for example, 1,000 over 800 would give 125.
                    calcKekkaList(Index1, 19) = 100
                End If
            End If
        End If

        ' The same array instance is returned; only row 0 has been changed by this method.
        Return calcKekkaList
    End Function

#End Region

End Class
