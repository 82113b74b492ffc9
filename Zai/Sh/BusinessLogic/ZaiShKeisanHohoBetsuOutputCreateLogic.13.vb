' Fills rows 1 and 2 of a caller-supplied Decimal grid with consumption-tax figures: row 1 for the
' 個別対応方式 method and row 2 for the 一括比例配分方式 method. The figures come from the first row of several
' form datasets held in class members (shohizeiCalcInfoData, zaiDivideVR051CalcDs,
' komonsakiInfoDs). Row 0 must already be filled, because both methods copy columns from it and
' take their sales ratio from its columns 15–18. The 一括 method also copies row 1 and
' kazeiHyojunShohizei("1"), so CalcR05Y10MYoshikiHonsokuKobetsu has to run first. When the
' KoujoZeigakuCalc flag matches the method ("1" or "2"), columns 9, 12 and 13 come straight from
' stored form amounts; otherwise they are recomputed from a ratio or the client's JunzuruWariai
' and passed through ReCalcR05Y10MShohizei.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiFwCmmDataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
''' <summary>
''' 財務処理（占有明細書、資産台帳）の算出処理ロジッククラス
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

#Region "定数"

    '消費税計算表１－１の課税取引額用

    'T_ShzVR051ShinkokushoIppan
    'T_ShzVR051Fhyo2_1Ippan
    'T_ShzVR051Fhyo2_2Ippan

    'T_Shz10PerFhyo1_1Ippan
    'T_Shz10PerFhyo1_2Ippan

#End Region

    'インスタンス作成
#Region "変数定義"

    '顧問先情報取得データセット

#End Region


#Region "令和5年10月税率による仕入税額控除ロジック"
    ''' <summary>
    ''' 令和5年10月本則課税（個別対応方式）の計算をする
    ''' </summary>
    ''' <param name="calcKekkaList"></param>
    ''' <param name="kazeiHyojunShohizei"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcR05Y10MYoshikiHonsokuKobetsu(calcKekkaList(,) As Decimal, kazeiHyojunShohizei As Dictionary(Of String, Dictionary(Of String, Decimal))) As Decimal(,)

        'データの挿入位置
        Dim insertIndex As Integer = 1

        'T_ShzVR051ShinkokushoIppan
        Dim shinkokuDr As DataRow = shohizeiCalcInfoData.ShzVR051ShinkokushoIppanDs.Tables(TableNameVR051ShinkokushoIppan).Rows(0)
        'T_ShzVR051Fhyo2_1Ippan
        Dim fuhyo21Dr As DataRow = shohizeiCalcInfoData.ShzVR051Fuhyo21Ds.Tables(TableNameVR051Fhyo21Ippan).Rows(0)
        'T_ShzVR051Fhyo2_2Ippan
        Dim fuhyo22Dr As DataRow = shohizeiCalcInfoData.ShzVR051Fuhyo22Ds.Tables(TableNameVR051Fhyo22Ippan).Rows(0)

        '10%計算表用に消費税計算表データ取得
        'T_Shz10PerFhyo1_1Ippan
        Dim shz10PerFhyo11Dr As DataRow = shohizeiCalcInfoData.Shz10PerFuhyo11Ds.Tables(TableName10PerFhyo11Ippan).Rows(0)
        'T_Shz10PerFhyo1_2Ippan
        Dim shz10PerFhyo12Dr As DataRow = shohizeiCalcInfoData.Shz10PerFuhyo12Ds.Tables(TableName10PerFhyo12Ippan).Rows(0)

        '消費税計算表（１－２）
        '標準税率課税取引額
        calcKekkaList(insertIndex, 0) = NullReplace.NDec(shinkokuDr.Item("IppanKingaku1"))
        '軽減税率課税取引額
        calcKekkaList(insertIndex, 1) = NullReplace.NDec(shinkokuDr.Item("IppanKingaku2"))
        '10%計算表用の消費税率毎のデータを設定
        kazeiHyojunShohizei("1")("1") = NullReplace.NDec(shz10PerFhyo12Dr.Item("Fhyo1_2Kingaku2A"))
        ' Rate keys "1"–"3" come from the 1-2 table (columns A–C) and keys "4"–"5" from the 1-1
        ' table (D, E). The inner dictionary kazeiHyojunShohizei("1") must already exist, and the
        ' 一括 method later copies it whole into ("2").
        kazeiHyojunShohizei("1")("2") = NullReplace.NDec(shz10PerFhyo12Dr.Item("Fhyo1_2Kingaku2B"))
        kazeiHyojunShohizei("1")("3") = NullReplace.NDec(shz10PerFhyo12Dr.Item("Fhyo1_2Kingaku2C"))
        kazeiHyojunShohizei("1")("4") = NullReplace.NDec(shz10PerFhyo11Dr.Item("Fhyo1_1Kingaku2D"))
        kazeiHyojunShohizei("1")("5") = NullReplace.NDec(shz10PerFhyo11Dr.Item("Fhyo1_1Kingaku2E"))

        '免税取引額
        calcKekkaList(insertIndex, 2) = calcKekkaList(0, 2)
        '非課税取引額
        calcKekkaList(insertIndex, 3) = calcKekkaList(0, 3)
        '課税資産の譲渡等の対価の額
        calcKekkaList(insertIndex, 4) = calcKekkaList(0, 4)
        '課税売上高（税抜き）
        calcKekkaList(insertIndex, 5) = calcKekkaList(0, 5)
        'うち免税売上額
        calcKekkaList(insertIndex, 6) = calcKekkaList(0, 6)
        '課税売上にかかる対価の返還等の金額
        calcKekkaList(insertIndex, 7) = calcKekkaList(0, 7)

        ' The purchase breakdown below runs only when row 0 column 19 is below 95; otherwise
        ' columns 3–7 keep the values just copied from row 0.
        If calcKekkaList(0, 19) < 95 Then
            Dim i As Integer
            ' Only entries "3" and "5" of zeiritsuKbnListVR051 are summed; other rate codes add
            ' nothing here, and an empty list leaves columns 3–7 unchanged.
            For i = 0 To zeiritsuKbnListVR051.Length - 1
                If "3".Equals(zeiritsuKbnListVR051(i)) OrElse "5".Equals(zeiritsuKbnListVR051(i)) Then
                    ' These are declared inside the loop, but each is assigned before use on every
                    ' pass, so no value carries over from one rate to the next.
                    Dim torihikiKingaku As Decimal
                    Dim torihikiKingakuHenkan As Decimal
                    Dim hisenShiireKingaku As Decimal
                    Dim hisenShiireKingakuHenkan As Decimal
                    Dim kyotsuShiireKingaku As Decimal
                    Dim kyotsuShiireKingakuHenkan As Decimal

                    '金額取得
                    torihikiKingaku = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiire, zeiritsuKbnListVR051(i))
                    ' Each pair is a gross amount and its return (Henkan) amount for the same
                    ' category and rate, both summed from column F by
                    ' SumTotalShohizeiDenpyoKingaku; the net used below is gross minus return.
                    torihikiKingakuHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiireHenkan, zeiritsuKbnListVR051(i))
                    hisenShiireKingaku = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiire, zeiritsuKbnListVR051(i))
                    hisenShiireKingakuHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiireHenkan, zeiritsuKbnListVR051(i))
                    kyotsuShiireKingaku = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiire, zeiritsuKbnListVR051(i))
                    ' The nets are added on top of the row 0 values already copied into columns
                    ' 3–5; column 6 gets the sum of all three nets and column 7 the sum of the
                    ' three returns. For example, taxable 1,000 gross with 100 returned,
                    ' non-taxable 0, and common 500 with 0 returned adds 900, 0, 500, 1,400 and
                    ' 100.
                    kyotsuShiireKingakuHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiireHenkan, zeiritsuKbnListVR051(i))

                    '課税仕入にかかる支払対価の額
                    calcKekkaList(insertIndex, 3) = calcKekkaList(insertIndex, 3) + (torihikiKingaku - torihikiKingakuHenkan)
                    '非課税仕入にかかる支払対価の額
                    calcKekkaList(insertIndex, 4) = calcKekkaList(insertIndex, 4) + (hisenShiireKingaku - hisenShiireKingakuHenkan)
                    '共通仕入にかかる支払対価の額
                    calcKekkaList(insertIndex, 5) = calcKekkaList(insertIndex, 5) + (kyotsuShiireKingaku - kyotsuShiireKingakuHenkan)
                    '課税仕入にかかる支払対価額の額（税込み）
                    calcKekkaList(insertIndex, 6) = calcKekkaList(insertIndex, 6) + (torihikiKingaku - torihikiKingakuHenkan + hisenShiireKingaku - hisenShiireKingakuHenkan + kyotsuShiireKingaku - kyotsuShiireKingakuHenkan)
                    '課税仕入にかかる対価の返還金額（税額）
                    calcKekkaList(insertIndex, 7) = calcKekkaList(insertIndex, 7) + (torihikiKingakuHenkan + hisenShiireKingakuHenkan + kyotsuShiireKingakuHenkan)
                End If
            Next i
        End If
        '控除対象仕入税額
        calcKekkaList(insertIndex, 8) = calcKekkaList(0, 8)


        '課税資産の譲渡等の額＋特定課税仕入額
        '控除対象仕入税額に加算する税額
        Dim kazeiHyojunShohizeiKingakuList = New Dictionary(Of String, Decimal)

        'T_ShzConfigInfo.KoujoZeigakuCalc
        '  ＝1：「請求書等保存方式」連携
        If "1".Equals(shinkokuDr.Item("KoujoZeigakuCalc")) Then
            '控除対象仕入税額に加算する税額
            calcKekkaList(insertIndex, 9) = NullReplace.NDec(shinkokuDr.Item("IppanKingaku4"))
            '控除対象仕入税額の計算の特例計算による金額
            '①課税売上割合
            kazeiHyojunShohizeiKingakuList("1") = NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku26A")) - NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku27A"))
            ' This branch needs KoujoZeigakuCalc to be the string "1"; String.Equals(Object) is
            ' False for DBNull or a non-string value, which therefore take the ratio path. Each
            ' rate key gets column 26 minus column 27, with keys 1–3 from the 2-2 table and keys
            ' 4–5 from the 2-1 table.
            kazeiHyojunShohizeiKingakuList("2") = NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku26B")) - NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku27B"))
            kazeiHyojunShohizeiKingakuList("3") = NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku26C")) - NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku27C"))
            kazeiHyojunShohizeiKingakuList("4") = NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku26D")) - NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku27D"))
            kazeiHyojunShohizeiKingakuList("5") = NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku26E")) - NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku27E"))
        Else
            '②調整対象固定資産に係る課税売上割合
            '③課税売上割合・調整対象固定資産(新型)に係る課税売上割合

            '控除対象仕入税額計算表１－２共通計算・①について
            '③課税売上割合・調整対象固定資産(新型)に係る課税売上割合を算出する
            Dim kazeiHyojunShohizeiKingakuListA = New Dictionary(Of String, Decimal)
            ' Per-rate amounts come from the first row of the divide-calc dataset: the column 19
            ' values (A) are taken in full, and the column 20 values (B) are scaled by the ratio
            ' computed below.
            kazeiHyojunShohizeiKingakuListA("1") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_2Kingaku19A
            kazeiHyojunShohizeiKingakuListA("2") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_2Kingaku19B
            kazeiHyojunShohizeiKingakuListA("3") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_2Kingaku19C
            kazeiHyojunShohizeiKingakuListA("4") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_1Kingaku19D
            kazeiHyojunShohizeiKingakuListA("5") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_1Kingaku19E
            Dim kazeiHyojunShohizeiKingakuListB = New Dictionary(Of String, Decimal)
            kazeiHyojunShohizeiKingakuListB("1") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_2Kingaku20A
            kazeiHyojunShohizeiKingakuListB("2") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_2Kingaku20B
            kazeiHyojunShohizeiKingakuListB("3") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_2Kingaku20C
            kazeiHyojunShohizeiKingakuListB("4") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_1Kingaku20D
            kazeiHyojunShohizeiKingakuListB("5") = zaiDivideVR051CalcDs.C_ZaiDivideVR051Calc(0).Fhyo2_1Kingaku20E

            ' The numerator is columns 15–17 of row 0 and the denominator adds column 18, so the
            ' ratio falls as column 18 grows; e.g. 600, 200, 0 and 200 give 800 / 1,000 = 0.8.
            Dim branchValue1 As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17)
            Dim branchValue2 As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17) + calcKekkaList(0, 18)

            Dim m_Z10RitsuKazeiUriagewariai As Decimal
            'ゼロ除算は0とする
            If branchValue1 <= 0 Then
                ' A zero or negative numerator forces the ratio to 0, which also avoids a division
                ' when both sums are zero.
                m_Z10RitsuKazeiUriagewariai = 0
                '上の条件にあれば1
            ElseIf branchValue2 <= 0 Then
                ' Reached only with a positive numerator and a denominator at or below zero, which
                ' needs a negative column 18; the ratio is then 1.
                m_Z10RitsuKazeiUriagewariai = 1
                '正常処理
            Else
                ' The ratio is capped at 1, which can only happen when column 18 is negative but
                ' still leaves the denominator positive; e.g. 800 / 700 becomes 1.
                m_Z10RitsuKazeiUriagewariai = branchValue1 / branchValue2
                '1を超えたら１にする
                If 1 < m_Z10RitsuKazeiUriagewariai Then
                    m_Z10RitsuKazeiUriagewariai = 1
                End If
            End If

            Dim kazeiHyojunShohizeiKingakuKeisan As Decimal

            Dim i As Integer
            ' Each rate code in zeiritsuKbnListVR051 must be one of the keys "1"–"5", because the
            ' Dictionary indexer throws KeyNotFoundException for any other code.
            For i = 0 To zeiritsuKbnListVR051.Length - 1

                ' 顧問先情報より取得した準ずる割合が0の場合
                If komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai = 0 Then

                    ' With JunzuruWariai at 0 the computed ratio is used: A plus B × ratio,
                    ' rounded down to whole units. For example, A 1,000 and B 12,345 at 0.8 give
                    ' 1,000 + 9,876 = 10,876.
                    kazeiHyojunShohizeiKingakuKeisan = kazeiHyojunShohizeiKingakuListA(zeiritsuKbnListVR051(i)) + Framework.Library.Math.RoundDown(kazeiHyojunShohizeiKingakuListB(zeiritsuKbnListVR051(i)) * m_Z10RitsuKazeiUriagewariai, 0)
                Else
                    ' A nonzero JunzuruWariai is read as a percentage and replaces the computed
                    ' ratio; B 12,345 at 75 gives 9,258.75, which is rounded down to 9,258.
                    kazeiHyojunShohizeiKingakuKeisan = kazeiHyojunShohizeiKingakuListA(zeiritsuKbnListVR051(i)) + Framework.Library.Math.RoundDown(kazeiHyojunShohizeiKingakuListB(zeiritsuKbnListVR051(i)) * komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai / 100, 0)
                End If

                ' Column 9 accumulates onto whatever row 1 held on entry, and each rate's figure
                ' is also kept in the list for ReCalcR05Y10MShohizei below. A repeated rate code
                ' adds twice to column 9 but keeps only one list entry.
                calcKekkaList(insertIndex, 9) = calcKekkaList(insertIndex, 9) + kazeiHyojunShohizeiKingakuKeisan
                kazeiHyojunShohizeiKingakuList(zeiritsuKbnListVR051(i)) = kazeiHyojunShohizeiKingakuKeisan
            Next

        End If

        'その他の加算額
        calcKekkaList(insertIndex, 10) = NullReplace.NDec(shinkokuDr.Item("IppanKingaku5"))

        '10%計算表用の消費税率毎のデータを設定
        m_ZeigakuListHenkantoTaikaR05October("1") = NullReplace.NDec(shz10PerFhyo12Dr.Item("Fhyo1_2Kingaku5A"))
        ' This overwrites the class-level per-rate dictionary on each call, with keys 1–3 from the
        ' 1-2 table and keys 4–5 from the 1-1 table, so it holds the figures of the latest run of
        ' this method.
        m_ZeigakuListHenkantoTaikaR05October("2") = NullReplace.NDec(shz10PerFhyo12Dr.Item("Fhyo1_2Kingaku5B"))
        m_ZeigakuListHenkantoTaikaR05October("3") = NullReplace.NDec(shz10PerFhyo12Dr.Item("Fhyo1_2Kingaku5C"))
        m_ZeigakuListHenkantoTaikaR05October("4") = NullReplace.NDec(shz10PerFhyo11Dr.Item("Fhyo1_1Kingaku5D"))
        m_ZeigakuListHenkantoTaikaR05October("5") = NullReplace.NDec(shz10PerFhyo11Dr.Item("Fhyo1_1Kingaku5E"))

        '売上げの返還の金額
        calcKekkaList(insertIndex, 11) = calcKekkaList(0, 11)

        '差引税額及び上乗せ割合・譲渡割額の算定分
        If "1".Equals(shinkokuDr.Item("KoujoZeigakuCalc")) Then
            '（再計算日付による再計算有り。
            '再計算と計算方法が令和5年9月以前の新型（本則課税）の計算方法が異なるが複数税率の近いにより同じ計算を行う）

            '差引税額
            calcKekkaList(insertIndex, 12) = NullReplace.NDec(shinkokuDr.Item("IppanKingaku9")) - NullReplace.NDec(shinkokuDr.Item("IppanKingaku8"))
            '上乗せ割合
            calcKekkaList(insertIndex, 13) = NullReplace.NDec(shinkokuDr.Item("IppanKingaku20")) - NullReplace.NDec(shinkokuDr.Item("IppanKingaku19"))
        Else
            '計算方法ごとに異なる計算


            '注：
            '「１－２」移行後の計算方法別は
            '・本則課税と売上割合
            '・本則課税と売上割合と大規模

            Dim reCalcKekkaList = ReCalcR05Y10MShohizei(shohizeiCalcInfoData.ShzVR051Fuhyo21Ds,
                                                        shohizeiCalcInfoData.ShzVR051Fuhyo22Ds,
                                                        kazeiHyojunShohizei("1"),
                                                        kazeiHyojunShohizeiKingakuList)

            '差引税額
            calcKekkaList(insertIndex, 12) =
                PlusKingaku100UnderRoundDown(reCalcKekkaList(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuF))
            '上乗せ割合
            calcKekkaList(insertIndex, 13) =
                PlusKingaku100UnderRoundDown(reCalcKekkaList(ReCalcR05Y10MShohizeiKey.JotoWarigakuF))
        End If

        '譲渡割額
        calcKekkaList(insertIndex, 14) = calcKekkaList(insertIndex, 12) + calcKekkaList(insertIndex, 13)

        '占有割合等の割合の取得
        calcKekkaList(insertIndex, 15) = calcKekkaList(0, 15)
        ' Columns 15–19 are copied unchanged from row 0, so every row carries the same ratio
        ' inputs.
        calcKekkaList(insertIndex, 16) = calcKekkaList(0, 16)
        calcKekkaList(insertIndex, 17) = calcKekkaList(0, 17)
        calcKekkaList(insertIndex, 18) = calcKekkaList(0, 18)

        calcKekkaList(insertIndex, 19) = calcKekkaList(0, 19)
        ' A negative column 9 is moved out: its absolute value plus Fhyo2_1Kingaku28F replaces the
        ' column 2 copied from row 0, and column 9 is set to zero. For example, −300 with 50
        ' stored sets column 2 to 350.
        If calcKekkaList(insertIndex, 9) < 0 Then
            calcKekkaList(insertIndex, 2) = calcKekkaList(insertIndex, 9) * -1 + NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku28F"))
            calcKekkaList(insertIndex, 9) = 0
        End If

        ' The same array object passed in is returned, with only row 1 written, so the caller's
        ' array already holds the results whether or not it uses the return value.
        Return calcKekkaList
    End Function

    ''' <summary>
    ''' 令和5年10月本則課税（一括比例配分方式）の計算をする
    ''' </summary>
    ''' <param name="calcKekkaList"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CalcR05Y10MYoshikiHonsokuIkkatsu(calcKekkaList(,) As Decimal, kazeiHyojunShohizei As Dictionary(Of String, Dictionary(Of String, Decimal))) As Decimal(,)

        'データの挿入位置
        Dim insertIndex As Integer = 2

        'T_ShzVR051ShinkokushoIppan
        Dim shinkokuDr As DataRow = shohizeiCalcInfoData.ShzVR051ShinkokushoIppanDs.Tables(TableNameVR051ShinkokushoIppan).Rows(0)
        'T_ShzVR051Fhyo2_1Ippan
        Dim fuhyo21Dr As DataRow = shohizeiCalcInfoData.ShzVR051Fuhyo21Ds.Tables(TableNameVR051Fhyo21Ippan).Rows(0)
        'T_ShzVR051Fhyo2_2Ippan
        Dim fuhyo22Dr As DataRow = shohizeiCalcInfoData.ShzVR051Fuhyo22Ds.Tables(TableNameVR051Fhyo22Ippan).Rows(0)

        '消費税計算表（１－２）

        '標準税率課税取引額
        calcKekkaList(insertIndex, 0) = calcKekkaList(1, 0)
        '軽減税率課税取引額
        calcKekkaList(insertIndex, 1) = calcKekkaList(1, 1)
        '10%計算表用の消費税率毎のデータを設定
        For Each kvp As KeyValuePair(Of String, Decimal) In kazeiHyojunShohizei("1")
            ' Like columns 0 and 1 above, the per-rate figures are taken from the 個別 result: every
            ' entry of ("1") is copied into ("2"). Keys present only in ("2") keep their previous
            ' values.
            kazeiHyojunShohizei("2")(kvp.Key) = kvp.Value
        Next

        '免税取引額
        calcKekkaList(insertIndex, 2) = calcKekkaList(1, 2)
        '非課税取引額
        calcKekkaList(insertIndex, 3) = calcKekkaList(1, 3)
        '課税資産の譲渡等の対価の額
        calcKekkaList(insertIndex, 4) = calcKekkaList(1, 4)
        '課税売上高（税抜き）
        calcKekkaList(insertIndex, 5) = calcKekkaList(1, 5)
        'うち免税売上額
        calcKekkaList(insertIndex, 6) = calcKekkaList(1, 6)
        '課税売上にかかる対価の返還等の金額
        calcKekkaList(insertIndex, 7) = calcKekkaList(1, 7)
        '控除対象仕入税額
        calcKekkaList(insertIndex, 8) = calcKekkaList(0, 8)


        '差引税額及び上乗せ割合・譲渡割額の算定分

        '控除対象仕入税額に加算する税額
        Dim kazeiHyojunShohizeiKingakuList = New Dictionary(Of String, Decimal)

        'T_ShzConfigInfo.KoujoZeigakuCalc
        '  ＝2：「一括比例配分方式」連携
        If "2".Equals(shinkokuDr.Item("KoujoZeigakuCalc")) Then

            '控除対象仕入税額に加算する税額
            calcKekkaList(insertIndex, 9) = NullReplace.NDec(shinkokuDr.Item("IppanKingaku4"))
            '控除対象仕入税額の計算の特例計算による金額
            '①課税売上割合
            kazeiHyojunShohizeiKingakuList("1") = NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku26A")) - NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku27A"))
            ' Taken only when KoujoZeigakuCalc is the string "2", so for any one flag value at
            ' most one of the two methods uses stored form amounts. Each key gets column 26 minus
            ' column 27, as in the 個別 method.
            kazeiHyojunShohizeiKingakuList("2") = NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku26B")) - NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku27B"))
            kazeiHyojunShohizeiKingakuList("3") = NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku26C")) - NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku27C"))
            kazeiHyojunShohizeiKingakuList("4") = NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku26D")) - NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku27D"))
            kazeiHyojunShohizeiKingakuList("5") = NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku26E")) - NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku27E"))
        Else
            '②一括比例配分方式（旧方式）
            '調整対象固定資産に係る課税売上割合

            '分母
            Dim branchValue1 As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17)
            ' Same ratio and the same guards as in the 個別 method, built from row 0 columns 15–18.
            Dim branchValue2 As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17) + calcKekkaList(0, 18)

            Dim m_Z10RitsuKazeiUriagewariai As Decimal
            'ゼロ除算は0とする
            If branchValue1 <= 0 Then
                m_Z10RitsuKazeiUriagewariai = 0
                '上の条件にあれば1
            ElseIf branchValue2 <= 0 Then
                m_Z10RitsuKazeiUriagewariai = 1
                '正常処理
            Else
                m_Z10RitsuKazeiUriagewariai = branchValue1 / branchValue2
                '1を超えたら１にする
                If 1 < m_Z10RitsuKazeiUriagewariai Then
                    m_Z10RitsuKazeiUriagewariai = 1
                End If
            End If


            ' 顧問先情報より取得した準ずる割合が0の場合
            If komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai = 0 Then
                'T_ShzVR051Fhyo2_2Ippan:Fhyo2_2Kingaku17A～C
                '端数処理：切り捨て
                kazeiHyojunShohizeiKingakuList("1") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku17A")) * m_Z10RitsuKazeiUriagewariai, 0)
                ' Unlike the 個別 method there is no full A part: each rate gets only its column 17
                ' amount times the ratio, rounded down; e.g. 5,000 at 0.8 gives 4,000.
                kazeiHyojunShohizeiKingakuList("2") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku17B")) * m_Z10RitsuKazeiUriagewariai, 0)
                kazeiHyojunShohizeiKingakuList("3") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku17C")) * m_Z10RitsuKazeiUriagewariai, 0)
                'T_ShzVR051Fhyo2_1Ippan:Fhyo2_1Kingaku17D、E
                '端数処理：切り捨て
                kazeiHyojunShohizeiKingakuList("4") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku17D")) * m_Z10RitsuKazeiUriagewariai, 0)
                kazeiHyojunShohizeiKingakuList("5") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku17E")) * m_Z10RitsuKazeiUriagewariai, 0)
            Else
                'T_ShzVR051Fhyo2_2Ippan:Fhyo2_2Kingaku17A～C
                '端数処理：切り捨て
                kazeiHyojunShohizeiKingakuList("1") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku17A")) * (komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai / 100), 0)
                ' A nonzero JunzuruWariai replaces the ratio as a percentage; 5,000 at 33 gives
                ' 1,650.
                kazeiHyojunShohizeiKingakuList("2") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku17B")) * (komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai / 100), 0)
                kazeiHyojunShohizeiKingakuList("3") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo22Dr.Item("Fhyo2_2Kingaku17C")) * (komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai / 100), 0)
                'T_ShzVR051Fhyo2_1Ippan:Fhyo2_1Kingaku17D、E
                '端数処理：切り捨て
                kazeiHyojunShohizeiKingakuList("4") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku17D")) * (komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai / 100), 0)
                kazeiHyojunShohizeiKingakuList("5") = Framework.Library.Math.RoundDown(NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku17E")) * (komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai / 100), 0)
            End If

            ' Adds the list over zeiritsuKbnListVR051 onto column 9 as it stood on entry. All five
            ' keys are set above, so only codes outside "1"–"5" would throw, and a repeated code
            ' adds twice.
            For Each kbn As String In zeiritsuKbnListVR051
                calcKekkaList(insertIndex, 9) = calcKekkaList(insertIndex, 9) + kazeiHyojunShohizeiKingakuList(kbn)
            Next
        End If

        'その他の加算額
        calcKekkaList(insertIndex, 10) = calcKekkaList(1, 10)

        '売上げの返還の金額
        calcKekkaList(insertIndex, 11) = calcKekkaList(0, 11)

        '差引税額及び上乗せ割合・譲渡割額の算定分

        'T_ShzConfigInfo.KoujoZeigakuCalc
        '  ＝2：「一括比例配分方式」連携
        If "2".Equals(shinkokuDr.Item("KoujoZeigakuCalc")) Then

            '差引税額
            calcKekkaList(insertIndex, 12) = NullReplace.NDec(shinkokuDr.Item("IppanKingaku9")) - NullReplace.NDec(shinkokuDr.Item("IppanKingaku8"))
            '上乗せ割合
            calcKekkaList(insertIndex, 13) = NullReplace.NDec(shinkokuDr.Item("IppanKingaku20")) - NullReplace.NDec(shinkokuDr.Item("IppanKingaku19"))
        Else
            '計算方法ごとに異なる計算

            Dim reCalcKekkaList = ReCalcR05Y10MShohizei(shohizeiCalcInfoData.ShzVR051Fuhyo21Ds,
                                                        shohizeiCalcInfoData.ShzVR051Fuhyo22Ds,
                                                        kazeiHyojunShohizei("2"),
                                                        kazeiHyojunShohizeiKingakuList)

            '差引税額
            calcKekkaList(insertIndex, 12) =
                PlusKingaku100UnderRoundDown(reCalcKekkaList(ReCalcR05Y10MShohizeiKey.SashihikiZeigakuF))
            '上乗せ割合
            calcKekkaList(insertIndex, 13) =
                PlusKingaku100UnderRoundDown(reCalcKekkaList(ReCalcR05Y10MShohizeiKey.JotoWarigakuF))
        End If

        '譲渡割額
        calcKekkaList(insertIndex, 14) = calcKekkaList(insertIndex, 12) + calcKekkaList(insertIndex, 13)

        '占有割合等の割合の取得
        calcKekkaList(insertIndex, 15) = calcKekkaList(0, 15)
        calcKekkaList(insertIndex, 16) = calcKekkaList(0, 16)
        calcKekkaList(insertIndex, 17) = calcKekkaList(0, 17)
        calcKekkaList(insertIndex, 18) = calcKekkaList(0, 18)

        calcKekkaList(insertIndex, 19) = calcKekkaList(0, 19)
        ' Same negative-column-9 handling as in row 1, but here it overwrites the column 2 that
        ' was copied from row 1.
        If calcKekkaList(insertIndex, 9) < 0 Then
            calcKekkaList(insertIndex, 2) = calcKekkaList(insertIndex, 9) * -1 + NullReplace.NDec(fuhyo21Dr.Item("Fhyo2_1Kingaku28F"))
            calcKekkaList(insertIndex, 9) = 0
        End If

        ' Returns the caller's array with row 2 filled; rows 0 and 1 are read here but never
        ' written.
        Return calcKekkaList
    End Function


#End Region

End Class
