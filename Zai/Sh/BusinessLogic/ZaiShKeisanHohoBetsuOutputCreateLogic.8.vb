' Builds row 1 of a two-dimensional Decimal result grid from row 0, replacing column 9 with an
' amount computed per rate class from voucher totals. It then recomputes columns 12 to 14 from
' that result. For each rate class, amounts are summed by tax classification through
' SumTotalShohizeiDenpyoKingaku and converted to tax according to the client's calculation method.
' The common portion is then apportioned by the taxable-sales ratio or by a fixed percentage. When
' the return's KoujoZeigakuCalc flag is "1", entered return amounts replace the computed ones. The
' method reads state held on the class (shohizeiCalcInfoData, basicInfoDs, komonsakiInfoDs,
' zeiritsuKbnList and the rate arrays), which must already be loaded, and it modifies the grid
' passed in and returns it.
Imports System.Collections.Generic
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits BusinessLogicBase


#Region "定数"
    '20150901 add start
    '20150901 add end

#Region "定数"

    '40:課税仕入(課税売上)
    '41:対価の返還等に係る課税仕入(課税売上)
    '42:課税売上に係る特定課税仕入
    '43:課税売上に係る特定課税仕入の返還等対価に係る調整額
    '44:課税売上に係る電気通信利用役務の提供
    '45:課税売上に係る課税仕入(貨物)
    '46:課税売上に係る課税仕入(貨物)及び特定課税仕入の消費税額
    '52:控除対象外仕入に係る特定課税仕入
    '53:控除対象外仕入に係る特定課税仕入の返還等対価に係る調整額

    '60:課税売上に係る課税仕入(共通)
    '61:対価の返還等に係る課税仕入(共通)
    '62:共通(課税売上・非課税売上)に係る特定課税仕入
    '63:共通(課税売上・非課税売上)に係る特定課税仕入の返還等対価に係る調整額
    '64:共通(課税売上・非課税売上)に係る電気通信利用役務の提供
    '65:共通(課税売上・非課税売上)に係る課税仕入(貨物)
    '66:共通(課税売上・非課税売上)に係る課税仕入(貨物)及び特定課税仕入の消費税額

    '70				:課税売上げに係る貸倒引当金控除額又は貸倒損失額

    '74:棚卸資産の取得に係る課税資産の譲渡等の対価の額

    '76:棚卸資産の取得に係る非課税資産の譲渡等の対価の額

#End Region

#End Region

    ''' <summary>
    ''' Row 0 of calcKekkaList must already hold the base results, and row 1 is rewritten from it;
    ''' columns 15 to 19 of row 0 are read as sales totals and a ratio. The same array object is
    ''' returned, so the caller's grid changes even if the return value is ignored.
    ''' </summary>
    Private Function CalcH27Y10MYoshikiHonsokuKobetsu(ByVal calcKekkaList(,) As Decimal) As Decimal(,)
        Dim fhyo1Ds As DataSet
        ' The output row is fixed at index 1; row 0 is only read.
        Dim kekkaIdx As Integer = 1
        Dim kazeiShiireA, kazeiShiireB, kazeiShiireC, taikaHenkanA, taikaHenkanB, taikaHenkanC, tokuteiShiire, tokuteiShiireHenkan, denkiTsushinA, denkiTsushinB, denkiTsushinC, kamotsuA, kamotsuC, kamotsuKokuzeiC, hiKazeiTokuteiShiire, hiKazeiTokuteiShiireHenkan, kyotsuShiireA, kyotsuShiireB, kyotsuShiireC, kyotsuTaikaHenkanA, kyotsuTaikaHenkanB, kyotsuTaikaHenkanC, kyotsuTokuteiShiire, kyotsuTokuteiShiireHenkan, kyotsuDenkiTsushinA, kyotsuDenkiTsushinB, kyotsuDenkiTsushinC, kyotsuKamotsuA, kyotsuKamotsuC, kyotsuKamotsuKokuzeiC, kashiDaoreA, kashiDaoreB, kashiDaoreC, tanaoroshiA, tanaoroshiB, tanaoroshiC, tanaoroshiHikazeiA, tanaoroshiHikazeiB, tanaoroshiHikazeiC As Decimal
        Dim fhyo22Row As DataRow
        ' Row 0 of each table is taken unconditionally, so each of these datasets needs at least
        ' one row or the indexing fails.
        Dim shinkokushoRow As DataRow = shohizeiCalcInfoData.ShzV272ShinkokushoIppanDs.Tables(TableNameV272ShinkokushoIppan).Rows(0)
        fhyo22Row = shohizeiCalcInfoData.ShzV272Fhyo22Ds.Tables(TableNameV272Fhyo22Ippan).Rows(0)
        ' The writes of the per-rate amounts and the recalculation below act on this copy, so the
        ' shared Fhyo1 dataset keeps its values.
        fhyo1Ds = shohizeiCalcInfoData.ShzV272Fhyo1Ds.Copy()
        Dim tableName As String = TableNameV272Fhyo1Ippan
        ' These amounts are assigned only on some branches, so they start at zero; the other
        ' per-classification sums are set on every loop pass.
        tokuteiShiire = 0
        tokuteiShiireHenkan = 0
        denkiTsushinA = 0
        denkiTsushinB = 0
        denkiTsushinC = 0
        hiKazeiTokuteiShiire = 0
        hiKazeiTokuteiShiireHenkan = 0
        kyotsuTokuteiShiire = 0
        kyotsuTokuteiShiireHenkan = 0
        kyotsuDenkiTsushinA = 0
        kyotsuDenkiTsushinB = 0
        kyotsuDenkiTsushinC = 0
        ' Columns 0 to 8 start as copies of row 0. Columns 0, 1 and 7 may be raised later when
        ' column 19 of row 0 is under 95.
        calcKekkaList(kekkaIdx, 0) = calcKekkaList(0, 0)
        calcKekkaList(kekkaIdx, 1) = calcKekkaList(0, 1)
        calcKekkaList(kekkaIdx, 2) = calcKekkaList(0, 2)
        calcKekkaList(kekkaIdx, 3) = calcKekkaList(0, 3)
        calcKekkaList(kekkaIdx, 4) = calcKekkaList(0, 4)
        calcKekkaList(kekkaIdx, 5) = calcKekkaList(0, 5)
        calcKekkaList(kekkaIdx, 6) = calcKekkaList(0, 6)
        calcKekkaList(kekkaIdx, 7) = calcKekkaList(0, 7)
        calcKekkaList(kekkaIdx, 8) = calcKekkaList(0, 8)
        Dim kazeiUriageWariai As Decimal, kazeiZeigaku As Decimal = 0, kyotsuZeigaku As Decimal = 0, uriageGokei, kazeiUriageGokei, tokuteiZeigaku As Decimal
        tokuteiZeigaku = 0
        Dim kyotsuTokuteiZeigaku As Decimal
        kyotsuTokuteiZeigaku = 0
        ' There is one slot per rate class. The non-flag branch later writes slots 0, 1 and 2 into
        ' the Fhyo1 copy, so that branch needs at least three rate classes.
        Dim koujoZeigaku(zeiritsuKbnList.Length - 1) As Decimal
        ' With flag "1", column 9 takes the entered return amount and the per-rate loop is
        ' skipped, so every koujoZeigaku slot stays zero.
        If "1".Equals(shinkokushoRow("KoujoZeigakuCalc")) Then
            calcKekkaList(kekkaIdx, 9) = NullReplace.NDec(shinkokushoRow("IppanKingaku4"))
        Else
            ' Each pass sums columns A, B and C per classification for one rate class and adds
            ' that class's amount onto column 9 of row 1. Column 9 is not reset first, so the
            ' total builds on whatever row 1 held there on entry.
            For i As Integer = 0 To zeiritsuKbnList.Length - 1
                kazeiShiireA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(i))
                kazeiShiireB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(i))
                kazeiShiireC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiUriageShiire, zeiritsuKbnList(i))
                taikaHenkanA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(i))
                taikaHenkanB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(i))
                taikaHenkanC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiUriageShiire, zeiritsuKbnList(i))
                kamotsuA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(i))
                kamotsuC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiUriageShiire, zeiritsuKbnList(i))
                kamotsuKokuzeiC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKazeiKamotsuKokuzei, zeiritsuKbnList(i))
                kyotsuShiireA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(i))
                kyotsuShiireB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(i))
                kyotsuShiireC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage, zeiritsuKbnList(i))
                kyotsuTaikaHenkanA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(i))
                kyotsuTaikaHenkanB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(i))
                kyotsuTaikaHenkanC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage, zeiritsuKbnList(i))
                kyotsuKamotsuA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(i))
                kyotsuKamotsuC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, zeiritsuKbnList(i))
                kyotsuKamotsuKokuzeiC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiHikazeiKyotsuKamotsuKokuzei, zeiritsuKbnList(i))
                kashiDaoreA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(i))
                kashiDaoreB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(i))
                kashiDaoreC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKashiDaoreSonshitsu, zeiritsuKbnList(i))
                tanaoroshiA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(i))
                tanaoroshiB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(i))
                tanaoroshiC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazei, zeiritsuKbnList(i))
                tanaoroshiHikazeiA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(i))
                tanaoroshiHikazeiB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(i))
                tanaoroshiHikazeiC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazeiHikazei, zeiritsuKbnList(i))
                ' The telecom classifications are summed only for rate class "3". The variables
                ' are not reset afterwards, so passes after the rate-"3" pass still carry those
                ' sums into the formulas, while earlier passes use zero.
                If "3".Equals(zeiritsuKbnList(i)) Then
                    denkiTsushinA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiUriageDenkiTsushinEkimu, "3")
                    denkiTsushinB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiUriageDenkiTsushinEkimu, "3")
                    denkiTsushinC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageDenkiTsushinEkimu, "3")
                    kyotsuDenkiTsushinA = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, "3")
                    kyotsuDenkiTsushinB = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, "3")
                    kyotsuDenkiTsushinC = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiHikazeiKyotsuDenkiTsushinEkimu, "3")
                End If
                ' Methods "0" and "3" convert column A with the zeiritsuCalc1/zeiritsuCalc2 ratio
                ' and column C with the zeiritsuCalc3 factor, rounding each part separately, and
                ' leave column B out. A method value matching neither branch leaves kazeiZeigaku
                ' and kyotsuZeigaku at the previous pass's values, which are zero on the first
                ' pass.
                If "0".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse "3".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    kazeiZeigaku = Math.RoundDown((kazeiShiireA + denkiTsushinA) * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) + Math.RoundDown((kazeiShiireC + denkiTsushinC) * zeiritsuCalc3(i), 0) -
                        (Math.RoundDown(taikaHenkanA * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) + Math.RoundDown(taikaHenkanC * zeiritsuCalc3(i), 0)) +
                        (Math.RoundDown(kamotsuA * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) + Math.RoundDown(kamotsuC * zeiritsuCalc3(i), 0) + kamotsuKokuzeiC) +
                        (Math.RoundDown(tanaoroshiA * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) + Math.RoundDown(tanaoroshiC * zeiritsuCalc3(i), 0))
                    ' Follows the same structure as kazeiZeigaku for the classifications common to
                    ' taxable and non-taxable sales, with the non-taxable inventory amounts in
                    ' place of the taxable ones.
                    kyotsuZeigaku = Math.RoundDown((kyotsuShiireA + kyotsuDenkiTsushinA) * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) + Math.RoundDown((kyotsuShiireC + kyotsuDenkiTsushinC) * zeiritsuCalc3(i), 0) -
                        (Math.RoundDown(kyotsuTaikaHenkanA * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) + Math.RoundDown(kyotsuTaikaHenkanC * zeiritsuCalc3(i), 0)) +
                        (Math.RoundDown(kyotsuKamotsuA * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) + Math.RoundDown(kyotsuKamotsuC * zeiritsuCalc3(i), 0) + kyotsuKamotsuKokuzeiC) +
                        (Math.RoundDown(tanaoroshiHikazeiA * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) + Math.RoundDown(tanaoroshiHikazeiC * zeiritsuCalc3(i), 0))
                ElseIf "1".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse "2".Equals(basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                    ' Methods "1" and "2" add columns A, B and C before a single ratio conversion.
                    ' Goods are the exception: column A uses the ratio, column C uses the
                    ' zeiritsuCalc3 factor, and kamotsuKokuzeiC is added unconverted.
                    kazeiZeigaku = Math.RoundDown((kazeiShiireA + kazeiShiireB + kazeiShiireC + denkiTsushinA + denkiTsushinB + denkiTsushinC) * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) -
                        Math.RoundDown((taikaHenkanA + taikaHenkanB + taikaHenkanC) * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) +
                        Math.RoundDown(kamotsuA * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) +
                        Math.RoundDown(kamotsuC * zeiritsuCalc3(i), 0) +
                        kamotsuKokuzeiC +
                        Math.RoundDown((tanaoroshiA + tanaoroshiB + tanaoroshiC) * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0)
                    kyotsuZeigaku = Math.RoundDown((kyotsuShiireA + kyotsuShiireB + kyotsuShiireC + kyotsuDenkiTsushinA + kyotsuDenkiTsushinB + kyotsuDenkiTsushinC) * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) -
                        Math.RoundDown((kyotsuTaikaHenkanA + kyotsuTaikaHenkanB + kyotsuTaikaHenkanC) * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) +
                        Math.RoundDown(kyotsuKamotsuA * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0) +
                        Math.RoundDown(kyotsuKamotsuC * zeiritsuCalc3(i), 0) +
                        kyotsuKamotsuKokuzeiC +
                        Math.RoundDown((tanaoroshiHikazeiA + tanaoroshiHikazeiB + tanaoroshiHikazeiC) * zeiritsuCalc1(i) / zeiritsuCalc2(i), 0)
                End If
                ' Taxable sales are columns 15 to 17 of row 0, and total sales adds column 18.
                ' None of these change inside the loop, so every pass gets the same ratio.
                kazeiUriageGokei = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17)
                uriageGokei = calcKekkaList(0, 15) + calcKekkaList(0, 16) + calcKekkaList(0, 17) + calcKekkaList(0, 18)
                ' If taxable sales are not positive, the ratio is 0. If taxable sales are positive
                ' but the total is not, the ratio is 1. Otherwise it is the quotient, capped at 1;
                ' for example, 800 + 0 + 0 taxable with 200 in column 18 gives 800 / 1000 = 0.8.
                If kazeiUriageGokei <= 0 Then
                    kazeiUriageWariai = 0
                ElseIf 0 < kazeiUriageGokei AndAlso uriageGokei <= 0 Then
                    kazeiUriageWariai = 1
                Else
                    kazeiUriageWariai = kazeiUriageGokei / uriageGokei
                    If 1 < kazeiUriageWariai Then
                        kazeiUriageWariai = 1
                    End If
                End If
                ' Only on the rate-"3" pass and with a ratio under 0.95, amounts from column F are
                ' taxed at a fixed 6.3 percent, net of returns; 100000 purchased and 1000 returned
                ' give 6300 - 63 = 6237. Once set, tokuteiZeigaku and kyotsuTokuteiZeigaku also
                ' carry into later passes.
                If "3".Equals(zeiritsuKbnList(i)) AndAlso kazeiUriageWariai < 0.95D Then
                    tokuteiShiire = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiire, "3")
                    tokuteiShiireHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiireHenkan, "3")
                    kyotsuTokuteiShiire = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiire, "3")
                    kyotsuTokuteiShiireHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiireHenkan, "3")
                    tokuteiZeigaku = Math.RoundDown(tokuteiShiire * 6.3D / 100, 0) - Math.RoundDown(tokuteiShiireHenkan * 6.3D / 100, 0)
                    kyotsuTokuteiZeigaku = Math.RoundDown(kyotsuTokuteiShiire * 6.3D / 100, 0) - Math.RoundDown(kyotsuTokuteiShiireHenkan * 6.3D / 100, 0)
                End If
                ' A JunzuruWariai of zero apportions the common tax by the sales ratio; any other
                ' value is used as a percentage. With 10000 of common tax, a ratio of 0.8 gives
                ' 8000, while a JunzuruWariai of 75 gives 7500.
                If komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai = 0 Then
                    koujoZeigaku(i) = kazeiZeigaku + tokuteiZeigaku + Math.RoundDown((kyotsuZeigaku + kyotsuTokuteiZeigaku) * kazeiUriageWariai, 0)
                Else
                    koujoZeigaku(i) = kazeiZeigaku + tokuteiZeigaku + Math.RoundDown((kyotsuZeigaku + kyotsuTokuteiZeigaku) * komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai / 100, 0)
                End If
                calcKekkaList(kekkaIdx, 9) += koujoZeigaku(i)
            Next
        End If
        calcKekkaList(kekkaIdx, 10) = calcKekkaList(0, 10)
        ' Column 19 of row 0 is compared with 95 rather than 0.95, so it is on a percentage scale
        ' here. Below 95, the F-column purchases of all three kinds, including those tied to
        ' non-taxable sales, are added to column 0 and taxed at 6.3 percent into column 1, and
        ' their returns go into columns 7 and 10 in the same way.
        If calcKekkaList(0, 19) < 95 Then
            tokuteiShiire = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiire, "3")
            tokuteiShiireHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiUriageTokuteiKazeiShiireHenkan, "3")
            hiKazeiTokuteiShiire = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiire, "3")
            hiKazeiTokuteiShiireHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnHiKazeiUriageTokuteiKazeiShiireHenkan, "3")
            kyotsuTokuteiShiire = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiire, "3")
            kyotsuTokuteiShiireHenkan = SumTotalShohizeiDenpyoKingaku(ColumnNameF, KazeiKbnKazeiHikazeiKyotsuTokuteiKazeiShiireHenkan, "3")
            ' Column 0 is passed to RoundDown with -3 digits, unlike the 0 digits used for the tax
            ' amounts.
            calcKekkaList(kekkaIdx, 0) = Math.RoundDown(calcKekkaList(kekkaIdx, 0) + tokuteiShiire + hiKazeiTokuteiShiire + kyotsuTokuteiShiire, -3)
            calcKekkaList(kekkaIdx, 1) += Math.RoundDown((tokuteiShiire + hiKazeiTokuteiShiire + kyotsuTokuteiShiire) * 6.3D / 100, 0)
            calcKekkaList(kekkaIdx, 7) += tokuteiShiireHenkan + hiKazeiTokuteiShiireHenkan + kyotsuTokuteiShiireHenkan
            calcKekkaList(kekkaIdx, 10) += Math.RoundDown((tokuteiShiireHenkan + hiKazeiTokuteiShiireHenkan + kyotsuTokuteiShiireHenkan) * 6.3D / 100, 0)
        End If
        calcKekkaList(kekkaIdx, 11) = calcKekkaList(0, 11)
        ' With flag "1", column 12 and the derived column 13 come from entered return amounts.
        ' Otherwise both come from recalculating the Fhyo1 copy with the per-rate results.
        If "1".Equals(shinkokushoRow("KoujoZeigakuCalc")) Then
            calcKekkaList(kekkaIdx, 12) = NullReplace.NDec(shinkokushoRow("IppanKingaku9")) - NullReplace.NDec(shinkokushoRow("IppanKingaku8"))
            ' When isTaxHonsoku holds neither "1" nor "2", column 13 is derived from column 12
            ' with the rate pair at index 3, but only if chihoShohizeiReCalc1 has more than three
            ' entries. Otherwise column 13 keeps whatever row 1 held on entry.
            If Not isTaxHonsoku.Contains("1") AndAlso Not isTaxHonsoku.Contains("2") Then
                If 3 < chihoShohizeiReCalc1.Length Then
                    calcKekkaList(kekkaIdx, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(kekkaIdx, 12) * chihoShohizeiReCalc1(3) / chihoShohizeiReCalc2(3))
                End If
            Else
                calcKekkaList(kekkaIdx, 13) = NullReplace.NDec(shinkokushoRow("IppanKingaku20")) - NullReplace.NDec(shinkokushoRow("IppanKingaku19"))
            End If
        Else
            ' Slots 0, 1 and 2 fill the A, B and C columns of item 4 before
            ' ReCalcH27Y10MFhyo1Ippan recomputes the form. The returned dataset replaces the copy,
            ' and items 10D and 16D are read from it.
            fhyo1Ds.Tables(tableName).Rows(0)("Fhyo1Kingaku4A") = koujoZeigaku(0)
            fhyo1Ds.Tables(tableName).Rows(0)("Fhyo1Kingaku4B") = koujoZeigaku(1)
            fhyo1Ds.Tables(tableName).Rows(0)("Fhyo1Kingaku4C") = koujoZeigaku(2)
            fhyo1Ds = ReCalcH27Y10MFhyo1Ippan(fhyo1Ds)
            calcKekkaList(kekkaIdx, 12) = PlusKingaku100UnderRoundDown(NullReplace.NDec(fhyo1Ds.Tables(tableName).Rows(0)("Fhyo1Kingaku10D")))
            If Not isTaxHonsoku.Contains("1") AndAlso Not isTaxHonsoku.Contains("2") Then
                If 3 < chihoShohizeiReCalc1.Length Then
                    calcKekkaList(kekkaIdx, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(kekkaIdx, 12) * chihoShohizeiReCalc1(3) / chihoShohizeiReCalc2(3))
                End If
            Else
                calcKekkaList(kekkaIdx, 13) = NullReplace.NDec(fhyo1Ds.Tables(tableName).Rows(0)("Fhyo1Kingaku16D"))
            End If
        End If
        ' Columns 12 and 13 pass through PlusKingaku100UnderRoundDown here on every path, so the
        ' flag-"1" differences are rounded as well before column 14 adds the two.
        calcKekkaList(kekkaIdx, 12) = PlusKingaku100UnderRoundDown(calcKekkaList(kekkaIdx, 12))
        calcKekkaList(kekkaIdx, 13) = PlusKingaku100UnderRoundDown(calcKekkaList(kekkaIdx, 13))
        calcKekkaList(kekkaIdx, 14) = calcKekkaList(kekkaIdx, 12) + calcKekkaList(kekkaIdx, 13)
        ' The sales totals and the ratio are carried over unchanged from row 0.
        calcKekkaList(kekkaIdx, 15) = calcKekkaList(0, 15)
        calcKekkaList(kekkaIdx, 16) = calcKekkaList(0, 16)
        calcKekkaList(kekkaIdx, 17) = calcKekkaList(0, 17)
        calcKekkaList(kekkaIdx, 18) = calcKekkaList(0, 18)
        calcKekkaList(kekkaIdx, 19) = calcKekkaList(0, 19)
        ' A negative column 9 is moved to column 2 as a positive amount plus item 24D of Fhyo2_2,
        ' and column 9 is set to zero. For example, -5000 with an item of 1000 sets column 2 to
        ' 6000, replacing the value copied from row 0.
        If calcKekkaList(kekkaIdx, 9) < 0 Then
            calcKekkaList(kekkaIdx, 2) = calcKekkaList(kekkaIdx, 9) * -1 + NullReplace.NDec(fhyo22Row("Fhyo2_2Kingaku24D"))
            calcKekkaList(kekkaIdx, 9) = 0
        End If
        Return calcKekkaList
    End Function

End Class
