' Fills row 1 of the result array, the individual detail line of the No. 28 form, mostly by
' copying or reworking totals that an earlier step left in row 0 of the same array. The deductible
' purchase tax in column 9 comes either from the first rows of the return and Fhyo2_1/Fhyo2_2
' tables, when KoujoZeigakuCalc is "1", or from per-rate slip sums taken through
' SumTotalShohizeiDenpyoKingaku and apportioned by the taxable sales ratio or a substitute ratio.
' When row 0 column 19 is under 95, columns 0, 1, 3 to 7 and 10 are rebuilt per rate from six-type
' sales and specific taxable purchases, and the per-rate tax written into kazeiHyojunShohizei("1")
' feeds ReCalcR01Y10MShohizei together with the per-rate deductible amounts. The method reads
' class state (tax calc datasets, basic info, client info, rate tables) and adds to the class
' field m_ZeigakuListHenkantoTaikaR01October.
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "R01.10 method"
    ''' <summary>
    ''' 個別明細用二十八号様式計算行取得処理
    ''' </summary>
    ''' <param name="calcKekkaList">計算結果リスト</param>
    ''' <param name="kazeiHyojunShohizei">課税標準額に対する消費税額等・控除可否集約情報</param>
    ''' <returns>結果リスト</returns>
    Private Function CalcR01Y10MYoshikiHonsokuKobetsu(ByVal calcKekkaList As Decimal(,), _
                                                 ByVal kazeiHyojunShohizei As Dictionary(Of String, Dictionary(Of String, Decimal))) As Decimal(,)

        ' k is the only row written; row 0 must already hold the totals, so the array needs at
        ' least two rows and columns 0 to 19. Elements are changed in place, since arrays are
        ' reference types even when passed ByVal.
        Dim k As Integer = 1

        Dim wkShinkokusho As DataRow
        Dim wkFhyo21 As DataRow
        Dim wkFhyo22 As DataRow

        ' Only the first row of each of the three tables is read; an empty table makes Rows(0)
        ' throw.
        wkShinkokusho = shohizeiCalcInfoData.Shz10PerShinkokushoIppanDs.Tables(TableName10PerShinkokushoIppan).Rows(0)
        wkFhyo21 = shohizeiCalcInfoData.Shz10PerFuhyo21Ds.Tables(TableName10PerFhyo21Ippan).Rows(0)
        wkFhyo22 = shohizeiCalcInfoData.Shz10PerFuhyo22Ds.Tables(TableName10PerFhyo22Ippan).Rows(0)

        '***** 合計と同じ計算を行っているため、合計計算時の結果を流用する
        calcKekkaList(k, 0) = calcKekkaList(0, 0)        '課税売上・引取額（非課税取引があるときは、その対価額を控除した金額）
        ' Columns 0 to 8 start as copies of the totals; columns 0, 1 and 3 to 7 can be cleared or
        ' added to in the under-95 branch, and column 2 is replaced at the end when column 9 is
        ' negative.
        calcKekkaList(k, 1) = calcKekkaList(0, 1)        '消費税額等に係る課税売上額（軽減対象資産の譲渡等に係るものを除く）
        calcKekkaList(k, 2) = calcKekkaList(0, 2)        '（Cのうち）適用税率５％分
        calcKekkaList(k, 3) = calcKekkaList(0, 3)        '課税売上額（税込、消費税額等及び地方消費税額を含む額）（軽減対象資産の譲渡等に係るものを除く）
        calcKekkaList(k, 4) = calcKekkaList(0, 4)        '（１のＥのうち）軽減対象資産に係る売上額（税込）
        calcKekkaList(k, 5) = calcKekkaList(0, 5)        '（４のＤのうち）軽減対象資産に係る売上額（税込）
        calcKekkaList(k, 6) = calcKekkaList(0, 6)        '返還等に係る消費税額
        calcKekkaList(k, 7) = calcKekkaList(0, 7)        '貸倒れに係る消費税額
        calcKekkaList(k, 8) = calcKekkaList(0, 8)        '控除過大調整税額

        '課税標準額に対する消費税額等・控除可否集約情報と計算処理の消費税額等集約情報をマージ
        For Each item In kazeiHyojunShohizei("3")
            ' Entries of group "3" overwrite or add to those of group "1" with the same key, so
            ' group "1" is what is carried forward; both outer keys must exist or the indexer
            ' throws. Group "1" is later passed to ReCalcR01Y10MShohizei, so this merge must run
            ' before that call.
            kazeiHyojunShohizei("1")(item.Key) = item.Value
        Next

        '税率区分ごとの控除対象仕入税額
        Dim zeiritsuKbnList As New Dictionary(Of String, Decimal)             '消費税率と計算結果のKeyValue
        For Each zeiritsuKbn As String In zeiritsuKbnList10Per
            zeiritsuKbnList.Add(zeiritsuKbn, 0D)             '消費税率のDictionaryを作成
        Next

        ' String.Equals(Object) is true only when the column holds the string "1"; DBNull or any
        ' other value takes the slip recomputation branch. The same test later selects how columns
        ' 12 and 13 are filled.
        If "1".Equals(wkShinkokusho.Item("KoujoZeigakuCalc")) Then
            '***** 上部集約から計算
            calcKekkaList(k, 9) = NDec(wkShinkokusho.Item("IppanKingaku4"))             '控除対象仕入税額
            ' Each code gets the difference of the paired 23 and 24 amounts: codes "1" to "3" from
            ' the Fhyo2_2 row, columns A to C; codes "4" and "5" from the Fhyo2_1 row, columns D
            ' and E. The indexer setter adds a code that zeiritsuKbnList10Per lacked.
            zeiritsuKbnList.Item("1") = NDec(wkFhyo22.Item("Fhyo2_2Kingaku23A")) - NDec(wkFhyo22.Item("Fhyo2_2Kingaku24A"))
            zeiritsuKbnList.Item("2") = NDec(wkFhyo22.Item("Fhyo2_2Kingaku23B")) - NDec(wkFhyo22.Item("Fhyo2_2Kingaku24B"))
            zeiritsuKbnList.Item("3") = NDec(wkFhyo22.Item("Fhyo2_2Kingaku23C")) - NDec(wkFhyo22.Item("Fhyo2_2Kingaku24C"))
            zeiritsuKbnList.Item("4") = NDec(wkFhyo21.Item("Fhyo2_1Kingaku23D")) - NDec(wkFhyo21.Item("Fhyo2_1Kingaku24D"))
            zeiritsuKbnList.Item("5") = NDec(wkFhyo21.Item("Fhyo2_1Kingaku23E")) - NDec(wkFhyo21.Item("Fhyo2_1Kingaku24E"))

        Else
            ' One pass per rate code; i also indexes the parallel zeiritsuCalc10Per1 to
            ' zeiritsuCalc10Per4 arrays, which must be at least as long as zeiritsuKbnList10Per.
            For i As Integer = 0 To zeiritsuKbnList10Per.Length - 1

                ' Each sum is for one slip column (ColumnNameA general, B common, C inventory,
                ' going by the trailing comments) and one tax category, filtered to the current
                ' rate code.
                Dim kazeiUriageIppan As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList10Per(i))            '課税売上額（内税）　【一般】
                Dim kazeiUriageKyotsu As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList10Per(i))            '課税売上額（内税）　【共通】
                Dim kazeiUriageTanaoroshi As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList10Per(i))            '課税売上額（内税）　【棚卸】
                Dim kazeiUriageHenkanIppan As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList10Per(i))        '課税売上額（内税）　返還等【一般】
                Dim kazeiUriageHenkanKyotsu As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList10Per(i))        '課税売上額（内税）　返還等【共通】
                Dim kazeiUriageHenkanTanaoroshi As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList10Per(i))    '課税売上額（内税）　返還等【棚卸】
                Dim kazeiHikazeiUriage5PIppan As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList10Per(i))    '課税売上額（外税）　【一般】
                Dim kazeiHikazeiUriage5PKyotsu As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList10Per(i))    '課税売上額（外税）　【共通】
                Dim kazeiHikazeiUriage5PTanaoroshi As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList10Per(i))    '課税売上額（外税）　【棚卸】
                Dim kazeiHikazeiUriageHenkanIppan As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList10Per(i))	'課税売上額（外税）　返品・値引き・戻り【一般】
                Dim kazeiHikazeiUriageHenkanKyotsu As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList10Per(i))	'課税売上額（外税）　返品・値引き・戻り【共通】
                Dim kazeiHikazeiUriageHenkanTanaoroshi As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList10Per(i))	'課税売上額（外税）　返品・値引き・戻り【棚卸】
                Dim tanaoroshiKazeiIppan As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazei, zeiritsuKbnList10Per(i))          '棚卸課税額（内税）【一般】
                Dim tanaoroshiKazeiKyotsu As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazei, zeiritsuKbnList10Per(i))          '棚卸課税額（内税）【共通】
                Dim tanaoroshiKazeiTanaoroshi As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazei, zeiritsuKbnList10Per(i))      '棚卸課税額（内税）【棚卸】
                Dim tanaoroshiKazeiHikazeiIppan As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList10Per(i))      '棚卸課税額（外税）【一般】
                Dim tanaoroshiKazeiHikazeiKyotsu As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList10Per(i))      '棚卸課税額（外税）【共通】
                Dim tanaoroshiKazeiHikazeiTanaoroshi As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList10Per(i))      '棚卸課税額（外税）【棚卸】

                ' Telecom service amounts are summed only for codes "3" and "5"; other codes leave
                ' them at zero so the formulas below can add them unconditionally.
                Dim kazeiUriageDenkiTsushinEkimuIppan As Decimal                                                                               '課税売上額（内税）　【一般】（電気通信利用役務）
                Dim kazeiUriageDenkiTsushinEkimuKyotsu As Decimal                                                                              '課税売上額（内税）　【共通】（電気通信利用役務）
                Dim kazeiUriageDenkiTsushinEkimuTanaoroshi As Decimal                                                                          '課税売上額（内税）　【棚卸】（電気通信利用役務）
                Dim kazeiHikazeiUriageDenkiTsushinEkimuIppan As Decimal                                                                        '課税売上額（外税）　【一般】（電気通信利用役務）
                Dim kazeiHikazeiUriageDenkiTsushinEkimuKyotsu As Decimal                                                                       '課税売上額（外税）　【共通】（電気通信利用役務）
                Dim kazeiHikazeiUriageDenkiTsushinEkimuTanaoroshi As Decimal                                                                   '課税売上額（外税）　【棚卸】（電気通信利用役務）

                If "3".Equals(zeiritsuKbnList10Per(i)) OrElse _
                   "5".Equals(zeiritsuKbnList10Per(i)) Then
                    '課税売上額（内税）　【一般】
                    kazeiUriageDenkiTsushinEkimuIppan = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
                    '課税売上額（内税）　【共通】
                    kazeiUriageDenkiTsushinEkimuKyotsu = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
                    '課税売上額（内税）　【棚卸】
                    kazeiUriageDenkiTsushinEkimuTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
                    '課税売上額（外税）　【一般】
                    kazeiHikazeiUriageDenkiTsushinEkimuIppan = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
                    '課税売上額（外税）　【共通】
                    kazeiHikazeiUriageDenkiTsushinEkimuKyotsu = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
                    '課税売上額（外税）　【棚卸】
                    kazeiHikazeiUriageDenkiTsushinEkimuTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, zeiritsuKbnList10Per(i))
                Else
                    kazeiUriageDenkiTsushinEkimuIppan = 0D
                    kazeiUriageDenkiTsushinEkimuKyotsu = 0D
                    kazeiUriageDenkiTsushinEkimuTanaoroshi = 0D
                    kazeiHikazeiUriageDenkiTsushinEkimuIppan = 0D
                    kazeiHikazeiUriageDenkiTsushinEkimuKyotsu = 0D
                    kazeiHikazeiUriageDenkiTsushinEkimuTanaoroshi = 0D
                End If

                ' Cargo import amounts are summed only for codes "3", "4" and "5". The two Kokuzei
                ' sums are later added as they are, with no rate conversion or truncation.
                Dim kamotsuKazeiUriageShiireIppan As Decimal                                                                                   '貨物課税売上に係る消費税額（内税）【一般】
                Dim kamotsuKazeiUriageShiireTanaoroshi As Decimal                                                                              '貨物課税売上に係る消費税額（内税）【棚卸】
                Dim kazeiUriageKazeiKamotsuKokuzei As Decimal                                                                                  '課税売上額（外税） 貨物の輸入に係る消費税額
                Dim kamotsuKazeiHikazeiUriageIppan As Decimal                                                                                  '貨物課税売上に係る消費税額（外税）【一般】
                Dim kamotsuKazeiHikazeiUriageTanaoroshi As Decimal                                                                             '貨物課税売上に係る消費税額（外税）【棚卸】
                Dim kazeiHikazeiKyotsuKamotsuKokuzei As Decimal                                                                                '課税売上額（外税）貨物の輸入に係る消費税額

                ' Contains here is the LINQ extension on a String array, an exact, case-sensitive
                ' match of the code string.
                Dim kamotsuZeiritsuKbn As String() = {"3", "4", "5"}
                If kamotsuZeiritsuKbn.Contains(zeiritsuKbnList10Per(i)) Then

                    '貨物課税売上に係る消費税額（内税）【一般】
                    kamotsuKazeiUriageShiireIppan = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList10Per(i))
                    '貨物課税売上に係る消費税額（内税）【棚卸】
                    kamotsuKazeiUriageShiireTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList10Per(i))
                    '課税売上額（外税） 貨物の輸入に係る消費税額
                    kazeiUriageKazeiKamotsuKokuzei = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKazeiKamotsuKokuzei, zeiritsuKbnList10Per(i))
                    '貨物課税売上に係る消費税額（外税）【一般】
                    kamotsuKazeiHikazeiUriageIppan = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
                    '貨物課税売上に係る消費税額（外税）【棚卸】
                    kamotsuKazeiHikazeiUriageTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList10Per(i))
                    '課税売上額（外税）貨物の輸入に係る消費税額
                    kazeiHikazeiKyotsuKamotsuKokuzei = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiHikazeiKyotsuKamotsuKokuzei, zeiritsuKbnList10Per(i))
                Else

                    '貨物課税売上に係る消費税額（内税）【一般】
                    kamotsuKazeiUriageShiireIppan = 0D
                    '貨物課税売上に係る消費税額（内税）【棚卸】
                    kamotsuKazeiUriageShiireTanaoroshi = 0D
                    '課税売上額（外税） 貨物の輸入に係る消費税額
                    kazeiUriageKazeiKamotsuKokuzei = 0D
                    '貨物課税売上に係る消費税額（外税）【一般】
                    kamotsuKazeiHikazeiUriageIppan = 0D
                    '貨物課税売上に係る消費税額（外税）【棚卸】
                    kamotsuKazeiHikazeiUriageTanaoroshi = 0D
                    '課税売上額（外税）貨物の輸入に係る消費税額
                    kazeiHikazeiKyotsuKamotsuKokuzei = 0D
                End If


                '集計した各金額の計算****************************************************************************************

                Dim uriageshiireIppanKyotsu As Decimal
                ' uriageshiireIppanKyotsu is later deducted in full and henkanIppanKyotsu only
                ' after apportioning; both stay zero when ShohizeiCalcMethodKbn is none of "0" to
                ' "3", leaving only specific purchase tax in the result.
                Dim henkanIppanKyotsu As Decimal

                ' ShohizeiCalcMethodKbn comes from the first basic info row and is re-read for
                ' every rate code.
                If "0".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
                   "3".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    ' Methods "0" and "3": column A amounts are converted with Per1 / Per2 and
                    ' column C amounts with Per3, each term truncated on its own; column B
                    ' (common) amounts do not enter this branch. Returns are subtracted, cargo and
                    ' inventory amounts added.
                    uriageshiireIppanKyotsu = RoundDown((kazeiUriageIppan + kazeiUriageDenkiTsushinEkimuIppan) * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) + RoundDown((kazeiUriageTanaoroshi + kazeiUriageDenkiTsushinEkimuTanaoroshi) * zeiritsuCalc10Per3(i), 0) _
                                            - (RoundDown(kazeiUriageHenkanIppan * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) + RoundDown(kazeiUriageHenkanTanaoroshi * zeiritsuCalc10Per3(i), 0)) _
                                            + (RoundDown(kamotsuKazeiUriageShiireIppan * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) + RoundDown(kamotsuKazeiUriageShiireTanaoroshi * zeiritsuCalc10Per3(i), 0) + kazeiUriageKazeiKamotsuKokuzei) _
                                            + (RoundDown(tanaoroshiKazeiIppan * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) + RoundDown(tanaoroshiKazeiTanaoroshi * zeiritsuCalc10Per3(i), 0))
                    henkanIppanKyotsu = RoundDown((kazeiHikazeiUriage5PIppan + kazeiHikazeiUriageDenkiTsushinEkimuIppan) * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) + RoundDown((kazeiHikazeiUriage5PTanaoroshi + kazeiHikazeiUriageDenkiTsushinEkimuTanaoroshi) * zeiritsuCalc10Per3(i), 0) _
                                      - (RoundDown(kazeiHikazeiUriageHenkanIppan * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) + RoundDown(kazeiHikazeiUriageHenkanTanaoroshi * zeiritsuCalc10Per3(i), 0)) _
                                      + (RoundDown(kamotsuKazeiHikazeiUriageIppan * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) + RoundDown(kamotsuKazeiHikazeiUriageTanaoroshi * zeiritsuCalc10Per3(i), 0) + kazeiHikazeiKyotsuKamotsuKokuzei) _
                                      + (RoundDown(tanaoroshiKazeiHikazeiIppan * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) + RoundDown(tanaoroshiKazeiHikazeiTanaoroshi * zeiritsuCalc10Per3(i), 0))

                ElseIf "1".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
                       "2".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    ' Methods "1" and "2": columns A, B and C are added before one Per1 / Per2
                    ' conversion and one truncation per group, except cargo column C, which still
                    ' uses Per3, so the result can differ from the other branch on the same data.
                    uriageshiireIppanKyotsu = RoundDown((kazeiUriageIppan + kazeiUriageKyotsu + kazeiUriageTanaoroshi + kazeiUriageDenkiTsushinEkimuIppan + kazeiUriageDenkiTsushinEkimuKyotsu + kazeiUriageDenkiTsushinEkimuTanaoroshi) * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) _
                                            - RoundDown((kazeiUriageHenkanIppan + kazeiUriageHenkanKyotsu + kazeiUriageHenkanTanaoroshi) * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) _
                                            + RoundDown(kamotsuKazeiUriageShiireIppan * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) _
                                            + RoundDown(kamotsuKazeiUriageShiireTanaoroshi * zeiritsuCalc10Per3(i), 0) _
                                            + kazeiUriageKazeiKamotsuKokuzei _
                                            + RoundDown((tanaoroshiKazeiIppan + tanaoroshiKazeiKyotsu + tanaoroshiKazeiTanaoroshi) * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0)
                    henkanIppanKyotsu = RoundDown((kazeiHikazeiUriage5PIppan + kazeiHikazeiUriage5PKyotsu + kazeiHikazeiUriage5PTanaoroshi + kazeiHikazeiUriageDenkiTsushinEkimuIppan + kazeiHikazeiUriageDenkiTsushinEkimuKyotsu + kazeiHikazeiUriageDenkiTsushinEkimuTanaoroshi) * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) _
                                      - RoundDown((kazeiHikazeiUriageHenkanIppan + kazeiHikazeiUriageHenkanKyotsu + kazeiHikazeiUriageHenkanTanaoroshi) * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) _
                                      + RoundDown(kamotsuKazeiHikazeiUriageIppan * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0) _
                                      + RoundDown(kamotsuKazeiHikazeiUriageTanaoroshi * zeiritsuCalc10Per3(i), 0) _
                                      + kazeiHikazeiKyotsuKamotsuKokuzei _
                                      + RoundDown((tanaoroshiKazeiHikazeiIppan + tanaoroshiKazeiHikazeiKyotsu + tanaoroshiKazeiHikazeiTanaoroshi) * zeiritsuCalc10Per1(i) / zeiritsuCalc10Per2(i), 0)
                End If

                '***** 課税売上割合
                Dim kazeiUriageGaku As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17)
                ' The ratio uses row 0 columns 15 to 17 over columns 15 to 18 and is the same on
                ' every pass. Example: 900 over 900 + 100 gives 0.9.
                Dim uriageSogaku As Decimal = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17) + calcKekkaList(0, 18)
                Dim kazeiUriageWariai As Decimal
                ' Zero or negative taxable sales give 0; otherwise a non-positive total gives 1,
                ' and a quotient above 1 is capped, so the ratio always lies from 0 to 1.
                If kazeiUriageGaku <= 0 Then
                    kazeiUriageWariai = 0D
                ElseIf uriageSogaku <= 0 Then
                    kazeiUriageWariai = 1D
                Else
                    kazeiUriageWariai = kazeiUriageGaku / uriageSogaku
                    If 1D < kazeiUriageWariai Then
                        kazeiUriageWariai = 1D
                    End If
                End If

                '***** 特定課税仕入れ（課税売上割合が95%未満の場合のみ）
                Dim kazeiUriageTokutei As Decimal
                Dim kazeiUriageTokuteiHenkan As Decimal
                Dim kyotsuUriageTokutei As Decimal
                Dim kyotsuUriageTokuteiHenkan As Decimal
                Dim tokuteiKazeiShiireZeigaku As Decimal
                Dim tokuteiKyotsuShiireZeigaku As Decimal
                ' Specific purchase tax is computed only when the ratio is below 0.95 and the code
                ' is "3" or "5"; otherwise all six values are zero.
                If kazeiUriageWariai < 0.95D AndAlso _
                   ("3".Equals(zeiritsuKbnList10Per(i)) OrElse "5".Equals(zeiritsuKbnList10Per(i))) Then
                    kazeiUriageTokutei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiire, zeiritsuKbnList10Per(i))
                    kazeiUriageTokuteiHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiireHenkan, zeiritsuKbnList10Per(i))
                    kyotsuUriageTokutei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiire, zeiritsuKbnList10Per(i))
                    kyotsuUriageTokuteiHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiireHenkan, zeiritsuKbnList10Per(i))
                    ' Each side is RoundDown(amount × Per4) minus RoundDown(returns × Per4),
                    ' truncated separately; Per4 applies to the amount directly, not through Per1
                    ' / Per2.
                    tokuteiKazeiShiireZeigaku = RoundDown(kazeiUriageTokutei * zeiritsuCalc10Per4(i), 0) - RoundDown(kazeiUriageTokuteiHenkan * zeiritsuCalc10Per4(i), 0)
                    tokuteiKyotsuShiireZeigaku = RoundDown(kyotsuUriageTokutei * zeiritsuCalc10Per4(i), 0) - RoundDown(kyotsuUriageTokuteiHenkan * zeiritsuCalc10Per4(i), 0)
                Else
                    kazeiUriageTokutei = 0D
                    kazeiUriageTokuteiHenkan = 0D
                    kyotsuUriageTokutei = 0D
                    kyotsuUriageTokuteiHenkan = 0D
                    tokuteiKazeiShiireZeigaku = 0D
                    tokuteiKyotsuShiireZeigaku = 0D
                End If

                Dim kojoTaishoShiireZeigaku As Decimal                                        '控除対象仕入税額

                ' Zero selects the taxable sales ratio; any other value is read as a percentage.
                ' Example: 1000 deducted in full, no specific purchases, 500 to apportion: ratio
                ' 0.9 gives 1000 + 450 = 1450, JunzuruWariai 80 gives 1000 + 400 = 1400.
                If komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai = 0 Then
                    '***** 課税売上割合で按分
                    kojoTaishoShiireZeigaku = uriageshiireIppanKyotsu + tokuteiKazeiShiireZeigaku + RoundDown((henkanIppanKyotsu + tokuteiKyotsuShiireZeigaku) * kazeiUriageWariai, 0)

                Else
                    '***** 課税売上割合に準ずる割合で按分
                    kojoTaishoShiireZeigaku = uriageshiireIppanKyotsu + tokuteiKazeiShiireZeigaku + RoundDown((henkanIppanKyotsu + tokuteiKyotsuShiireZeigaku) * komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai / 100, 0)
                End If

                ' The per-code amount is kept for ReCalcR01Y10MShohizei and added to column 9,
                ' which is added to rather than reset, so it starts from whatever row 1 held on
                ' entry.
                zeiritsuKbnList.Item(zeiritsuKbnList10Per(i)) = kojoTaishoShiireZeigaku

                calcKekkaList(k, 9) += kojoTaishoShiireZeigaku
            Next
        End If

        calcKekkaList(k, 10) = calcKekkaList(0, 10)        '附則○に関する経過措置の適用を受ける課税資産の譲渡等稼得対価の額

        ' Under this threshold on row 0 column 19, columns 0 and 1 are cleared and rebuilt per
        ' code, columns 3 to 7 and 10 get per-code additions on top of the copied totals, and
        ' group "1" of kazeiHyojunShohizei is overwritten per code. At 95 or above all of these
        ' keep the row 0 values and the merged group "1".
        If calcKekkaList(0, 19) < 95 Then

            calcKekkaList(k, 0) = 0D
            calcKekkaList(k, 1) = 0D

            For i As Integer = 0 To zeiritsuKbnList10Per.Length - 1

                ' zeiritsuKbn serves only as the key into m_ZeigakuListHenkantoTaikaR01October;
                ' the other calls index the list directly.
                Dim zeiritsuKbn As String = zeiritsuKbnList10Per(i)

                '課税売上額（内税・６種類の売上）
                Dim kazeiUriage6Shu As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriage6Shu, zeiritsuKbnList10Per(i))           '課税売上額（内税）
                ' kazeiUriage6ShuKyotsu reads column B and kazeiUriage6ShuIppan column C, after
                ' column A for kazeiUriage6Shu.
                Dim kazeiUriage6ShuKyotsu As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriage6Shu, zeiritsuKbnList10Per(i))        '課税売上額（内税）
                Dim kazeiUriage6ShuIppan As Decimal = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriage6Shu, zeiritsuKbnList10Per(i))        '課税売上額（内税）

                '特定課税仕入れ
                Dim kazeiUriageTokutei As Decimal
                Dim kazeiUriageTokuteiHenkan As Decimal
                Dim hikazeiUriageTokutei As Decimal
                Dim hikazeiUriageTokuteiHenkan As Decimal
                Dim kyotsuUriageTokutei As Decimal
                Dim kyotsuUriageTokuteiHenkan As Decimal

                ' Taxable, non-taxable and common specific purchases, each with its returns, come
                ' from column F for codes "3" and "5" only; this loop has no ratio test of its own
                ' and runs only under the column 19 check.
                If "3".Equals(zeiritsuKbnList10Per(i)) OrElse _
                   "5".Equals(zeiritsuKbnList10Per(i)) Then
                    kazeiUriageTokutei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiire, zeiritsuKbnList10Per(i))
                    kazeiUriageTokuteiHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiireHenkan, zeiritsuKbnList10Per(i))
                    hikazeiUriageTokutei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiire, zeiritsuKbnList10Per(i))
                    hikazeiUriageTokuteiHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiireHenkan, zeiritsuKbnList10Per(i))
                    kyotsuUriageTokutei = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiire, zeiritsuKbnList10Per(i))
                    kyotsuUriageTokuteiHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiireHenkan, zeiritsuKbnList10Per(i))
                Else
                    kazeiUriageTokutei = 0D
                    kazeiUriageTokuteiHenkan = 0D
                    hikazeiUriageTokutei = 0D
                    hikazeiUriageTokuteiHenkan = 0D
                    kyotsuUriageTokutei = 0D
                    kyotsuUriageTokuteiHenkan = 0D
                End If


                ' Methods "0" and "1" convert only the column A amount by × 100 / Per2 and add
                ' column B and the specific purchase amounts as they are; methods "2" and "3"
                ' convert A + B + C together. The sum is truncated with -3 digits and added to
                ' column 0; purchase returns are not subtracted here.
                If "0".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
                   "1".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    calcKekkaList(k, 0) += RoundDown(RoundDown(kazeiUriage6Shu * 100 / zeiritsuCalc10Per2(i), 0) _
                                        + kazeiUriage6ShuKyotsu + kazeiUriageTokutei + hikazeiUriageTokutei + kyotsuUriageTokutei, -3)
                ElseIf "2".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
                   "3".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    calcKekkaList(k, 0) += RoundDown(RoundDown((kazeiUriage6Shu + kazeiUriage6ShuKyotsu + kazeiUriage6ShuIppan) * 100 / zeiritsuCalc10Per2(i), 0) _
                                        + kazeiUriageTokutei + hikazeiUriageTokutei + kyotsuUriageTokutei, -3)
                End If

                ' The same truncated base times Per4, truncated to a unit, becomes the code's tax
                ' in group "1", replacing what the merge left. Methods "0" and "1" also add column
                ' C six-type sales times Per3, which is not in the column 0 base. Any other method
                ' code leaves both untouched, and the entry must then already exist for the read
                ' just below.
                If "0".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
                   "1".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    kazeiHyojunShohizei("1")(zeiritsuKbnList10Per(i)) = RoundDown(RoundDown(RoundDown(kazeiUriage6Shu * 100 / zeiritsuCalc10Per2(i), 0) _
                                + kazeiUriage6ShuKyotsu + kazeiUriageTokutei + hikazeiUriageTokutei + kyotsuUriageTokutei, -3) _
                            * zeiritsuCalc10Per4(i), 0) _
                        + RoundDown(kazeiUriage6ShuIppan * zeiritsuCalc10Per3(i), 0)
                ElseIf "2".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
                   "3".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    kazeiHyojunShohizei("1")(zeiritsuKbnList10Per(i)) = RoundDown(RoundDown(RoundDown((kazeiUriage6Shu + kazeiUriage6ShuKyotsu + kazeiUriage6ShuIppan) * 100 / zeiritsuCalc10Per2(i), 0) _
                                + kazeiUriageTokutei + hikazeiUriageTokutei + kyotsuUriageTokutei, -3) _
                            * zeiritsuCalc10Per4(i), 0)
                End If

                Dim kazeiUriageShiireShotoku As Decimal
                ' Column 1 accumulates each stored per-code tax, so after the loop it is the sum
                ' of the group "1" entries for the listed codes.
                calcKekkaList(k, 1) += kazeiHyojunShohizei("1")(zeiritsuKbnList10Per(i))

                ' Columns 3 to 5 take net specific purchases for the taxable, non-taxable and
                ' common sides, column 6 their total, and column 7 only the returns.
                calcKekkaList(k, 3) += kazeiUriageTokutei - kazeiUriageTokuteiHenkan
                calcKekkaList(k, 4) += hikazeiUriageTokutei - hikazeiUriageTokuteiHenkan
                calcKekkaList(k, 5) += kyotsuUriageTokutei - kyotsuUriageTokuteiHenkan
                calcKekkaList(k, 6) += kazeiUriageTokutei - kazeiUriageTokuteiHenkan + hikazeiUriageTokutei - hikazeiUriageTokuteiHenkan + kyotsuUriageTokutei - kyotsuUriageTokuteiHenkan
                calcKekkaList(k, 7) += kazeiUriageTokuteiHenkan + hikazeiUriageTokuteiHenkan + kyotsuUriageTokuteiHenkan
                ' Tax on the combined returns is truncated once, then added to column 10 and to
                ' the class field for this code; since the field is added to rather than set, it
                ' keeps whatever it held before this call.
                kazeiUriageShiireShotoku = RoundDown((kazeiUriageTokuteiHenkan + hikazeiUriageTokuteiHenkan + kyotsuUriageTokuteiHenkan) * zeiritsuCalc10Per4(i), 0)
                calcKekkaList(k, 10) += kazeiUriageShiireShotoku

                m_ZeigakuListHenkantoTaikaR01October(zeiritsuKbn) += kazeiUriageShiireShotoku


            Next i

        End If
        calcKekkaList(k, 11) = calcKekkaList(0, 11)        '附則○に関する経過措置の適用を受ける課税仕入れ等の額

        ' Same KoujoZeigakuCalc test as for column 9: with "1" both columns are differences of
        ' return row amounts, otherwise they are recomputed.
        If "1".Equals(wkShinkokusho.Item("KoujoZeigakuCalc")) Then
            calcKekkaList(k, 12) = NDec(wkShinkokusho.Item("IppanKingaku9")) - NDec(wkShinkokusho.Item("IppanKingaku8"))
            '課税売上げ返還等に係る控除税額
            calcKekkaList(k, 13) = NDec(wkShinkokusho.Item("IppanKingaku20")) - NDec(wkShinkokusho.Item("IppanKingaku19"))
        Else
            Dim k6pData As Dictionary(Of ZaiShKeisanHohoBetsuOutputCreateLogic.ReCalcR01Y10MShohizeiKey, Decimal)

            ' Must follow the merge, the per-code overwrite of group "1" and the filling of
            ' zeiritsuKbnList, since it receives their results; the returned dictionary must hold
            ' both keys read below.
            k6pData = ReCalcR01Y10MShohizei(shohizeiCalcInfoData.Shz10PerFuhyo21Ds, shohizeiCalcInfoData.Shz10PerFuhyo22Ds, kazeiHyojunShohizei("1"), zeiritsuKbnList)

            ' Both values pass through PlusKingaku100UnderRoundDown before storing, and column 14
            ' is their sum in either branch.
            calcKekkaList(k, 12) = PlusKingaku100UnderRoundDown(k6pData(ReCalcR01Y10MShohizeiKey.SashihikiZeigakuF))            '④-A
            calcKekkaList(k, 13) = PlusKingaku100UnderRoundDown(k6pData(ReCalcR01Y10MShohizeiKey.JotoWarigakuF))               '⑦-A
        End If
        calcKekkaList(k, 14) = calcKekkaList(k, 12) + calcKekkaList(k, 13)                      '④-A+⑦-A

        ' Columns 15 to 19 are copied last; the threshold test above read row 0 column 19, not row
        ' 1.
        calcKekkaList(k, 15) = calcKekkaList(0, 15)
        calcKekkaList(k, 16) = calcKekkaList(0, 16)
        calcKekkaList(k, 17) = calcKekkaList(0, 17)
        calcKekkaList(k, 18) = calcKekkaList(0, 18)
        calcKekkaList(k, 19) = calcKekkaList(0, 19)

        ' A negative deductible amount moves to column 2 as a positive value plus the Fhyo2_1 25F
        ' amount, replacing the copied column 2, and column 9 becomes zero. Example: column 9 =
        ' -300 and 25F = 50 give column 2 = 350, column 9 = 0.
        If calcKekkaList(k, 9) < 0 Then
            calcKekkaList(k, 2) = calcKekkaList(k, 9) * -1 + NDec(wkFhyo21.Item("Fhyo2_1Kingaku25F"))           '控除不足分を加算（－Ｆ）
            calcKekkaList(k, 9) = 0
        End If

        ' The same array instance is returned; only row 1 was written, so row 0 is unchanged.
        Return calcKekkaList
    End Function
#End Region

End Class
