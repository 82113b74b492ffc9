' Fills rows 1, 2 and 3 of a two-dimensional Decimal result grid for a consumption-tax summary,
' one row for each of CalcKyuYoshikiHonsokuKobetsu, CalcKyuYoshikiHonsokuIkkatsu and
' CalcKyuYoshikiKani. Each of these copies shared figures from row 0 and then works out its own
' tax columns, so row 0 must already be filled before any of them runs. They write into the array
' they are given and return that same instance. Their tax inputs come from the first row of the
' form tables in shohizeiCalcInfoData, from the basic-info and advisee-info datasets and, for row
' 1, from voucher sums by tax category. CalcShinYoshikiData allocates a fresh grid sized by the
' two index enums and passes it through four further calculation methods in turn.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data.DaoFactory
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Common2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

''' <summary>
''' 消費税集計表作成
''' </summary>
Partial Public Class ZaiShKeisanHohoBetsuOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 旧様式_本則・個別対応方式の計算ロジック
    ''' </summary>
    ''' <param name="calcKekkaList">計算結果</param>
    ''' <returns>計算結果</returns>
    Private Function CalcKyuYoshikiHonsokuKobetsu(ByVal calcKekkaList As Decimal(,)) As Decimal(,)
        ' Row 1 is the only row this method writes; every other grid read is from row 0.
        Dim row As Integer = 1
        ' Rows(0) needs the form table to hold at least one row; only the first row is used.
        Dim shinkokushoIppanDr As DataRow = Me.shohizeiCalcInfoData.ShinkokushoIppanDs.Tables(ZaiShShohizeiCalcInfoData.TableName.T_ShzShinkokushoIppan).Rows(0)
        Dim zeisuryoKaiteiKityuuKurikoshi As Decimal
        Dim zeisuryoKaiteiKityuuKurikoshi2 As Decimal
        Dim zeisuryoKaiteiKityuuKurikoshi3 As Decimal
        Dim zeisuryoKaiteiTaikaHenkanShutoku As Decimal
        Dim zeisuryoKaiteiTaikaHenkanShutoku2 As Decimal
        Dim zeisuryoKaiteiTaikaHenkanShutoku3 As Decimal
        Dim zeisuryoKaiteiKoteiShisan As Decimal
        Dim zeisuryoKaiteiKoteiShisan3 As Decimal
        Dim zeisuryoKaiteiUriageKamotsuKokuzei3 As Decimal
        Dim zeisuryoHikazeiIppanShiireKinsetsuShiire As Decimal
        Dim zeisuryoHikazeiIppanShiireKinsetsuShiire2 As Decimal
        Dim zeisuryoHikazeiIppanShiireKinsetsuShiire3 As Decimal
        Dim zeisuryoHikazeiIppanTaikaHenkanShutoku As Decimal
        Dim zeisuryoHikazeiIppanTaikaHenkanShutoku2 As Decimal
        Dim zeisuryoHikazeiIppanTaikaHenkanShutoku3 As Decimal
        Dim zeisuryoHikazeiIppanKoteiShisan As Decimal
        Dim zeisuryoHikazeiIppanKoteiShisan3 As Decimal
        Dim zeisuryoHikazeiIppanUriageKamotsuKokuzei3 As Decimal
        Dim zeisuryoKaiteiTanaoroshi As Decimal
        Dim zeisuryoKaiteiTanaoroshi2 As Decimal
        Dim zeisuryoKaiteiTanaoroshi3 As Decimal
        Dim zeisuryoHikazeiTanaoroshi As Decimal
        Dim zeisuryoHikazeiTanaoroshi2 As Decimal
        Dim zeisuryoHikazeiTanaoroshi3 As Decimal

        ' Each sum takes a column (A, B or C) and a tax category, always with "2" as the last
        ' argument. The fixed-asset categories are summed for A and C only, and the two
        ' goods-related categories for C only, because the formulas below use no other columns for
        ' them.
        zeisuryoKaiteiKityuuKurikoshi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiUriageShiire, "2")
        zeisuryoKaiteiKityuuKurikoshi2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiUriageShiire, "2")
        zeisuryoKaiteiKityuuKurikoshi3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiUriageShiire, "2")
        zeisuryoKaiteiTaikaHenkanShutoku = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiUriageShiire, "2")
        zeisuryoKaiteiTaikaHenkanShutoku2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiUriageShiire, "2")
        zeisuryoKaiteiTaikaHenkanShutoku3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiUriageShiire, "2")
        zeisuryoKaiteiKoteiShisan = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiUriageShiire, "2")
        zeisuryoKaiteiKoteiShisan3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiUriageShiire, "2")
        zeisuryoKaiteiUriageKamotsuKokuzei3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiUriageKazeiKamotsuKokuzei, "2")
        zeisuryoHikazeiIppanShiireKinsetsuShiire = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiShiireKazeiHikazeiUriage, "2")
        zeisuryoHikazeiIppanShiireKinsetsuShiire2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnKazeiShiireKazeiHikazeiUriage, "2")
        zeisuryoHikazeiIppanShiireKinsetsuShiire3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiShiireKazeiHikazeiUriage, "2")
        zeisuryoHikazeiIppanTaikaHenkanShutoku = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTaikaHenkanKazeiHikazeiUriage, "2")
        zeisuryoHikazeiIppanTaikaHenkanShutoku2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTaikaHenkanKazeiHikazeiUriage, "2")
        zeisuryoHikazeiIppanTaikaHenkanShutoku3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTaikaHenkanKazeiHikazeiUriage, "2")
        zeisuryoHikazeiIppanKoteiShisan = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, "2")
        zeisuryoHikazeiIppanKoteiShisan3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiKamotsuKazeiHikazeiUriage, "2")
        zeisuryoHikazeiIppanUriageKamotsuKokuzei3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnKazeiHikazeiKyotsuKamotsuKokuzei, "2")
        zeisuryoKaiteiTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazei, "2")
        zeisuryoKaiteiTanaoroshi2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazei, "2")
        zeisuryoKaiteiTanaoroshi3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazei, "2")
        zeisuryoHikazeiTanaoroshi = SumTotalShohizeiDenpyoKingaku(ColumnNameA, KazeiKbnTanaoroshiKazeiHikazei, "2")
        zeisuryoHikazeiTanaoroshi2 = SumTotalShohizeiDenpyoKingaku(ColumnNameB, KazeiKbnTanaoroshiKazeiHikazei, "2")
        zeisuryoHikazeiTanaoroshi3 = SumTotalShohizeiDenpyoKingaku(ColumnNameC, KazeiKbnTanaoroshiKazeiHikazei, "2")

        ' These columns are copied unchanged from row 0, so row 1 shows the same base figures as
        ' row 0.
        calcKekkaList(row, CalcKekkaIndex2.Uriage) = calcKekkaList(0, CalcKekkaIndex2.Uriage)

        calcKekkaList(row, CalcKekkaIndex2.HachuGaku) = calcKekkaList(0, CalcKekkaIndex2.HachuGaku)

        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagi) = calcKekkaList(0, CalcKekkaIndex2.ShiireSaiagi)

        calcKekkaList(row, CalcKekkaIndex2.TaikaHenkanGaku) = calcKekkaList(0, CalcKekkaIndex2.TaikaHenkanGaku)

        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiTaikaHenkan) = calcKekkaList(0, CalcKekkaIndex2.ShiireSaiagiTaikaHenkan)

        calcKekkaList(row, CalcKekkaIndex2.ShukeiUriage) = calcKekkaList(0, CalcKekkaIndex2.ShukeiUriage)

        calcKekkaList(row, CalcKekkaIndex2.ShukeiShiire) = calcKekkaList(0, CalcKekkaIndex2.ShukeiShiire)

        calcKekkaList(row, CalcKekkaIndex2.HanteiWariai) = calcKekkaList(0, CalcKekkaIndex2.HanteiWariai)

        calcKekkaList(row, CalcKekkaIndex2.KazeiUriage) = calcKekkaList(0, CalcKekkaIndex2.KazeiUriage)

        Dim zeigakuKingakuTotal As Decimal
        Dim zeinukiKingakuKingakuTotal As Decimal

        '課税売上に係る消費税
        If "1".Equals(shinkokushoIppanDr("KoujoZeigakuCalc")) Then
            ' String.Equals(Object) is true only for a String equal to "1". DBNull or any other
            ' value takes the Else branch and computes the figure from the voucher sums.
            calcKekkaList(row, CalcKekkaIndex2.UriageShohizei) _
            = NullReplace.NDec(shinkokushoIppanDr("IppanKingaku4"))
        Else


            ' For method codes "0" and "3", each column is rounded on its own. Column A takes
            ' 4/105 and column C takes 80 percent, and column B is not used at all. For example, A
            ' = 5250 gives 200 and C = 2100 gives 1680. The C-only goods amount is added without
            ' rounding.
            If "0".Equals(Me.basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
               "3".Equals(Me.basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                '(40,41,45,46+60,61,65,66+74,76)
                zeigakuKingakuTotal = _
                    (Math.RoundDown(((zeisuryoKaiteiKityuuKurikoshi * 4) / 105), 0) + _
                     Math.RoundDown(zeisuryoKaiteiKityuuKurikoshi3 * 0.8D, 0) _
                     ) - _
                    (Math.RoundDown(((zeisuryoKaiteiTaikaHenkanShutoku * 4) / 105), 0) + _
                     Math.RoundDown(zeisuryoKaiteiTaikaHenkanShutoku3 * 0.8D, 0) _
                     ) + _
                    (Math.RoundDown(((zeisuryoKaiteiKoteiShisan * 4) / 105), 0) + _
                     Math.RoundDown(zeisuryoKaiteiKoteiShisan3 * 0.8D, 0) + _
                     zeisuryoKaiteiUriageKamotsuKokuzei3 _
                     ) + _
                    (Math.RoundDown(((zeisuryoKaiteiTanaoroshi * 4) / 105), 0) + _
                     Math.RoundDown(zeisuryoKaiteiTanaoroshi3 * 0.8D, 0))

                ' This total has the same shape as zeigakuKingakuTotal but uses the matching
                ' non-taxable categories. It is later scaled by a ratio, whereas
                ' zeigakuKingakuTotal is added in full.
                zeinukiKingakuKingakuTotal = _
                    (Math.RoundDown(((zeisuryoHikazeiIppanShiireKinsetsuShiire * 4) / 105), 0) + _
                         Math.RoundDown(zeisuryoHikazeiIppanShiireKinsetsuShiire3 * 0.8D, 0) _
                         ) - _
                         (Math.RoundDown(((zeisuryoHikazeiIppanTaikaHenkanShutoku * 4) / 105), 0) + _
                         Math.RoundDown(zeisuryoHikazeiIppanTaikaHenkanShutoku3 * 0.8D, 0) _
                         ) + _
                         (Math.RoundDown(((zeisuryoHikazeiIppanKoteiShisan * 4) / 105), 0) + _
                         Math.RoundDown(zeisuryoHikazeiIppanKoteiShisan3 * 0.8D, 0) + _
                         zeisuryoHikazeiIppanUriageKamotsuKokuzei3 _
                         ) + _
                         (Math.RoundDown(((zeisuryoHikazeiTanaoroshi * 4) / 105), 0) + _
                         Math.RoundDown(zeisuryoHikazeiTanaoroshi3 * 0.8D, 0))

            ElseIf "1".Equals(Me.basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse _
                  "2".Equals(Me.basicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                '((40,41,45,46+60,61,65,66+74,76)
                zeigakuKingakuTotal = _
               Math.RoundDown(((zeisuryoKaiteiKityuuKurikoshi + zeisuryoKaiteiKityuuKurikoshi2 + zeisuryoKaiteiKityuuKurikoshi3) * 4) / 105, 0) - _
               Math.RoundDown(((zeisuryoKaiteiTaikaHenkanShutoku + zeisuryoKaiteiTaikaHenkanShutoku2 + zeisuryoKaiteiTaikaHenkanShutoku3) * 4) / 105, 0) + _
               Math.RoundDown(((zeisuryoKaiteiKoteiShisan * 4) / 105), 0) + _
                Math.RoundDown(zeisuryoKaiteiKoteiShisan3 * 0.8D, 0) + _
               zeisuryoKaiteiUriageKamotsuKokuzei3 + _
               Math.RoundDown(((zeisuryoKaiteiTanaoroshi + zeisuryoKaiteiTanaoroshi2 + zeisuryoKaiteiTanaoroshi3) * 4) / 105, 0)

                ' For codes "1" and "2", columns A, B and C are added before a single 4/105 step,
                ' e.g. 5250 + 3150 + 2100 = 10500 gives 400. The fixed-asset items keep the
                ' separate A and C treatment. For any code other than "0" to "3", both totals stay
                ' at their default 0, so the amount becomes 0.
                zeinukiKingakuKingakuTotal = _
                    Math.RoundDown(((zeisuryoHikazeiIppanShiireKinsetsuShiire + zeisuryoHikazeiIppanShiireKinsetsuShiire2 + zeisuryoHikazeiIppanShiireKinsetsuShiire3) * 4) / 105, 0) - _
                     Math.RoundDown(((zeisuryoHikazeiIppanTaikaHenkanShutoku + zeisuryoHikazeiIppanTaikaHenkanShutoku2 + zeisuryoHikazeiIppanTaikaHenkanShutoku3) * 4) / 105, 0) + _
                     Math.RoundDown(((zeisuryoHikazeiIppanKoteiShisan * 4) / 105), 0) + _
                     Math.RoundDown(((zeisuryoHikazeiIppanKoteiShisan3) * 0.8D), 0) + _
                     zeisuryoHikazeiIppanUriageKamotsuKokuzei3 + _
                     Math.RoundDown(((zeisuryoHikazeiTanaoroshi + zeisuryoHikazeiTanaoroshi2 + zeisuryoHikazeiTanaoroshi3) * 4) / 105, 0)

            End If

            '旧様式_本則・個別対応方式の場合
            If komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai = 0 Then

                '課税売上割合を計算
                Dim rate As Decimal
                ' Both parts of the ratio come from row 0, so row 0 must already hold these sales
                ' columns. The denominator is the numerator plus HikazeiUriage.
                Dim bunshi As Decimal = calcKekkaList(0, CalcKekkaIndex2.KazeiTsuuka) _
                                      + calcKekkaList(0, CalcKekkaIndex2.KazeiCard) _
                                      + calcKekkaList(0, CalcKekkaIndex2.UriageGoukeiZougen)
                Dim bumbo As Decimal = calcKekkaList(0, CalcKekkaIndex2.KazeiTsuuka) _
                                     + calcKekkaList(0, CalcKekkaIndex2.KazeiCard) _
                                     + calcKekkaList(0, CalcKekkaIndex2.UriageGoukeiZougen) _
                                     + calcKekkaList(0, CalcKekkaIndex2.HikazeiUriage)

                ' A numerator of zero or less gives 0. A positive numerator with a denominator of
                ' zero or less gives 1, which avoids dividing by zero.
                If bunshi <= 0 Then
                    rate = 0
                ElseIf 0 < bunshi AndAlso bumbo <= 0 Then
                    rate = 1
                Else
                    ' The quotient is capped at 1, so a negative HikazeiUriage that makes bumbo
                    ' smaller than bunshi still yields at most 1.
                    rate = bunshi / bumbo
                    If 1 < rate Then
                        rate = 1
                    End If
                End If

                ' For example, zeigaku 400, zeinuki 1234 and rate 0.9 give 400 + RoundDown(1110.6)
                ' = 1510.
                calcKekkaList(row, CalcKekkaIndex2.UriageShohizei) = _
                    zeigakuKingakuTotal + _
                    Math.RoundDown(zeinukiKingakuKingakuTotal * rate, 0)

            Else

                ' A non-zero JunzuruWariai replaces the computed ratio and is read as a
                ' percentage. For example, 75 with zeinuki 1000 adds 750.
                calcKekkaList(row, CalcKekkaIndex2.UriageShohizei) = _
                    zeigakuKingakuTotal + _
                    Math.RoundDown((zeinukiKingakuKingakuTotal * komonsakiInfoDs.M_CmmKomonsakiInfo(0).JunzuruWariai) / 100, 0)

            End If


        End If

        ' These two totals are copied from row 0 and not recomputed for row 1.
        calcKekkaList(row, CalcKekkaIndex2.UriageShohizeiGoukei) = calcKekkaList(0, CalcKekkaIndex2.UriageShohizeiGoukei)

        calcKekkaList(row, CalcKekkaIndex2.ShiireShoheizeeGoukei) = calcKekkaList(0, CalcKekkaIndex2.ShiireShoheizeeGoukei)

        '課税売上にかかる消費税（Ａ）
        If "1".Equals(shinkokushoIppanDr("KoujoZeigakuCalc")) Then
            ' With the direct-figure flag "1", the amount is the difference between two form
            ' amounts, and UriageShohizei is not used.
            calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) _
                = NullReplace.NDec(shinkokushoIppanDr("IppanKingaku9")) - NullReplace.NDec(shinkokushoIppanDr("IppanKingaku8"))
        Else
            ' This reads the UriageShohizei just written to row 1, so it must stay after the block
            ' above. Moving it earlier would subtract the default 0.
            calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) = _
                NullReplace.NDec(shinkokushoIppanDr("IppanKingaku2")) + NullReplace.NDec(shinkokushoIppanDr("IppanKingaku3")) _
                 - NullReplace.NDec(shinkokushoIppanDr("IppanKingaku7")) _
                 - calcKekkaList(row, CalcKekkaIndex2.UriageShohizei) _
                 + NullReplace.NDec(shinkokushoIppanDr("IppanKingaku4"))
        End If

        ' The value is passed through PlusKingaku100UnderRoundDown before the 25 percent step
        ' below uses it.
        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) _
            = PlusKingaku100UnderRoundDown(calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei))

        ' The amount is 25 percent of the adjusted total with fractions dropped, e.g. 10000 gives
        ' 2500. It is then passed through the same helper.
        calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku) = Math.RoundDown(calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) * 0.25D, 0)

        calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku) _
            = PlusKingaku100UnderRoundDown(calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku))

        '課税売上にかかる消費税計（15+16）
        calcKekkaList(row, CalcKekkaIndex2.UriageShohiezeiKei) = _
            calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) _
            + calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku)

        ' The sales columns used for the ratio, plus SosaiBaikyaku, are copied from row 0 so that
        ' row 1 shows them alongside its own results.
        calcKekkaList(row, CalcKekkaIndex2.KazeiTsuuka) = calcKekkaList(0, CalcKekkaIndex2.KazeiTsuuka)

        calcKekkaList(row, CalcKekkaIndex2.KazeiCard) = calcKekkaList(0, CalcKekkaIndex2.KazeiCard)

        calcKekkaList(row, CalcKekkaIndex2.UriageGoukeiZougen) = calcKekkaList(0, CalcKekkaIndex2.UriageGoukeiZougen)

        calcKekkaList(row, CalcKekkaIndex2.HikazeiUriage) = calcKekkaList(0, CalcKekkaIndex2.HikazeiUriage)

        calcKekkaList(row, CalcKekkaIndex2.SosaiBaikyaku) = calcKekkaList(0, CalcKekkaIndex2.SosaiBaikyaku)

        ' This is the same array instance that was passed in, because arrays are reference types
        ' even when passed ByVal.
        Return calcKekkaList

    End Function

    ''' <summary>
    ''' 旧様式_本則一括方式の計算ロジック
    ''' </summary>
    ''' <param name="calcKekkaList">計算結果</param>
    ''' <returns>計算結果</returns>
    Private Function CalcKyuYoshikiHonsokuIkkatsu(ByVal calcKekkaList As Decimal(,)) As Decimal(,)
        ' Row 2 is this method's output row; it also reads row 0 for the copied columns and the
        ' ratio.
        Dim row As Integer = 2
        Dim shinkokushoIppanDr As DataRow = Me.shohizeiCalcInfoData.ShinkokushoIppanDs.Tables(ZaiShShohizeiCalcInfoData.TableName.T_ShzShinkokushoIppan).Rows(0)
        ' This also needs at least one row in the Fhyo2 table, because its first row supplies the
        ' amount scaled below.
        Dim fhyo2IppanDr As DataRow = Me.shohizeiCalcInfoData.Fhyo2IppanDs.Tables(ZaiShShohizeiCalcInfoData.TableName.T_ShzFhyo2Ippan).Rows(0)

        calcKekkaList(row, CalcKekkaIndex2.Uriage) = calcKekkaList(0, CalcKekkaIndex2.Uriage)

        calcKekkaList(row, CalcKekkaIndex2.HachuGaku) = calcKekkaList(0, CalcKekkaIndex2.HachuGaku)

        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagi) = calcKekkaList(0, CalcKekkaIndex2.ShiireSaiagi)

        calcKekkaList(row, CalcKekkaIndex2.TaikaHenkanGaku) = calcKekkaList(0, CalcKekkaIndex2.TaikaHenkanGaku)

        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiTaikaHenkan) = calcKekkaList(0, CalcKekkaIndex2.ShiireSaiagiTaikaHenkan)

        calcKekkaList(row, CalcKekkaIndex2.ShukeiUriage) = calcKekkaList(0, CalcKekkaIndex2.ShukeiUriage)

        calcKekkaList(row, CalcKekkaIndex2.ShukeiShiire) = calcKekkaList(0, CalcKekkaIndex2.ShukeiShiire)

        calcKekkaList(row, CalcKekkaIndex2.HanteiWariai) = calcKekkaList(0, CalcKekkaIndex2.HanteiWariai)

        calcKekkaList(row, CalcKekkaIndex2.KazeiUriage) = calcKekkaList(0, CalcKekkaIndex2.KazeiUriage)

        '課税売上に係る消費税
        If "2".Equals(shinkokushoIppanDr("KoujoZeigakuCalc")) Then
            ' This method tests the flag for "2", whereas CalcKyuYoshikiHonsokuKobetsu tests for
            ' "1". Any other value, including DBNull, computes the amount from the ratio.
            calcKekkaList(row, CalcKekkaIndex2.UriageShohizei) _
            = NullReplace.NDec(shinkokushoIppanDr("IppanKingaku4"))
        Else

            '旧様式_本則一括比例配分方式の場合
            Dim shohizeiMenzeiCalcWari As Decimal
            Dim bumbo As Decimal
            ' The ratio is built and clamped the same way as in CalcKyuYoshikiHonsokuKobetsu, but
            ' JunzuruWariai is never consulted here.
            Dim bunshi As Decimal = calcKekkaList(0, CalcKekkaIndex2.KazeiTsuuka) _
                                  + calcKekkaList(0, CalcKekkaIndex2.KazeiCard) _
                                  + calcKekkaList(0, CalcKekkaIndex2.UriageGoukeiZougen)
            bumbo = calcKekkaList(0, CalcKekkaIndex2.KazeiTsuuka) _
                  + calcKekkaList(0, CalcKekkaIndex2.KazeiCard) _
                  + calcKekkaList(0, CalcKekkaIndex2.UriageGoukeiZougen) _
                  + calcKekkaList(0, CalcKekkaIndex2.HikazeiUriage)

            ' A numerator of zero or less gives 0. A positive numerator with a denominator of zero
            ' or less gives 1. Otherwise the quotient is used, capped at 1.
            If bunshi <= 0 Then
                shohizeiMenzeiCalcWari = 0
            ElseIf 0 < bunshi AndAlso bumbo <= 0 Then
                shohizeiMenzeiCalcWari = 1
            Else
                shohizeiMenzeiCalcWari = bunshi / bumbo
                If 1 < shohizeiMenzeiCalcWari Then
                    shohizeiMenzeiCalcWari = 1
                End If
            End If

            ' For example, Fhyo2Kingaku12 = 1000 with a ratio of 0.8 gives 800. With a ratio of 0
            ' the amount is 0.
            calcKekkaList(row, CalcKekkaIndex2.UriageShohizei) = Math.RoundDown(NullReplace.NDec(fhyo2IppanDr("Fhyo2Kingaku12")) * shohizeiMenzeiCalcWari, 0)

        End If

        calcKekkaList(row, CalcKekkaIndex2.UriageShohizeiGoukei) = calcKekkaList(0, CalcKekkaIndex2.UriageShohizeiGoukei)

        calcKekkaList(row, CalcKekkaIndex2.ShiireShoheizeeGoukei) = calcKekkaList(0, CalcKekkaIndex2.ShiireShoheizeeGoukei)

        '課税売上にかかる消費税（Ａ）
        If "2".Equals(shinkokushoIppanDr("KoujoZeigakuCalc")) Then
            ' The flag "2" selects the same form-amount difference used for flag "1" in
            ' CalcKyuYoshikiHonsokuKobetsu.
            calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) _
                = NullReplace.NDec(shinkokushoIppanDr("IppanKingaku9")) - NullReplace.NDec(shinkokushoIppanDr("IppanKingaku8"))
        Else
            ' This subtracts the row-2 UriageShohizei set above, so the order of these two blocks
            ' must be kept.
            calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) = _
               NullReplace.NDec(shinkokushoIppanDr("IppanKingaku2")) + NullReplace.NDec(shinkokushoIppanDr("IppanKingaku3")) _
                - NullReplace.NDec(shinkokushoIppanDr("IppanKingaku7")) _
                - calcKekkaList(row, CalcKekkaIndex2.UriageShohizei) _
                + NullReplace.NDec(shinkokushoIppanDr("IppanKingaku4"))
        End If

        ' The value is adjusted by PlusKingaku100UnderRoundDown before being used as the base for
        ' the 25 percent amount.
        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) _
            = PlusKingaku100UnderRoundDown(calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei))

        ' The amount is 25 percent of the adjusted total with fractions dropped, e.g. 8000 gives
        ' 2000.
        calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku) = Math.RoundDown(calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) * 0.25D, 0)

        calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku) _
            = PlusKingaku100UnderRoundDown(calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku))

        '課税売上にかかる消費税計（15+16）
        calcKekkaList(row, CalcKekkaIndex2.UriageShohiezeiKei) = _
            calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) _
            + calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku)

        ' The ratio inputs and SosaiBaikyaku are copied from row 0 so that row 2 carries them as
        ' well.
        calcKekkaList(row, CalcKekkaIndex2.KazeiTsuuka) = calcKekkaList(0, CalcKekkaIndex2.KazeiTsuuka)

        calcKekkaList(row, CalcKekkaIndex2.KazeiCard) = calcKekkaList(0, CalcKekkaIndex2.KazeiCard)

        calcKekkaList(row, CalcKekkaIndex2.UriageGoukeiZougen) = calcKekkaList(0, CalcKekkaIndex2.UriageGoukeiZougen)

        calcKekkaList(row, CalcKekkaIndex2.HikazeiUriage) = calcKekkaList(0, CalcKekkaIndex2.HikazeiUriage)

        calcKekkaList(row, CalcKekkaIndex2.SosaiBaikyaku) = calcKekkaList(0, CalcKekkaIndex2.SosaiBaikyaku)

        Return calcKekkaList

    End Function

    ''' <summary>
    ''' 旧様式_簡易方式の計算ロジック
    ''' </summary>
    ''' <param name="calcKekkaList">計算結果</param>
    ''' <returns>計算結果</returns>
    ''' <remarks></remarks>
    Private Function CalcKyuYoshikiKani(ByVal calcKekkaList As Decimal(,)) As Decimal(,)
        ' Row 3 is this method's output row. Its own figures come only from the first row of the
        ' form table below, with no voucher sums and no ratio.
        Dim row As Integer = 3
        ' Rows(0) requires the form table to contain at least one row.
        Dim shinkokushoKanniDr As DataRow = Me.shohizeiCalcInfoData.ShinkokushoKanniDs.Tables(Zai.Sh.Data.ZaiShShohizeiCalcInfoData.TableName.T_ShzShinkokushoKani).Rows(0)

        calcKekkaList(row, CalcKekkaIndex2.Uriage) = calcKekkaList(0, CalcKekkaIndex2.Uriage)

        calcKekkaList(row, CalcKekkaIndex2.HachuGaku) = calcKekkaList(0, CalcKekkaIndex2.HachuGaku)

        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagi) = calcKekkaList(0, CalcKekkaIndex2.ShiireSaiagi)

        calcKekkaList(row, CalcKekkaIndex2.TaikaHenkanGaku) = calcKekkaList(0, CalcKekkaIndex2.TaikaHenkanGaku)

        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiTaikaHenkan) = calcKekkaList(0, CalcKekkaIndex2.ShiireSaiagiTaikaHenkan)

        calcKekkaList(row, CalcKekkaIndex2.ShukeiUriage) = calcKekkaList(0, CalcKekkaIndex2.ShukeiUriage)

        calcKekkaList(row, CalcKekkaIndex2.ShukeiShiire) = calcKekkaList(0, CalcKekkaIndex2.ShukeiShiire)

        calcKekkaList(row, CalcKekkaIndex2.HanteiWariai) = calcKekkaList(0, CalcKekkaIndex2.HanteiWariai)

        calcKekkaList(row, CalcKekkaIndex2.KazeiUriage) = calcKekkaList(0, CalcKekkaIndex2.KazeiUriage)

        ' The amount is taken straight from the form with no flag check, unlike the other two
        ' methods.
        calcKekkaList(row, CalcKekkaIndex2.UriageShohizei) = _
            NullReplace.NDec(shinkokushoKanniDr("KaniKingaku4"))

        calcKekkaList(row, CalcKekkaIndex2.UriageShohizeiGoukei) = calcKekkaList(0, CalcKekkaIndex2.UriageShohizeiGoukei)

        ' Both goukei columns are copied from row 0 rather than recomputed.
        calcKekkaList(row, CalcKekkaIndex2.ShiireShoheizeeGoukei) = calcKekkaList(0, CalcKekkaIndex2.ShiireShoheizeeGoukei)

        '課税売上にかかる消費税（Ａ）
        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) = _
            NullReplace.NDec(shinkokushoKanniDr("KaniKingaku9")) - NullReplace.NDec(shinkokushoKanniDr("KaniKingaku8"))

        ' The difference between two form amounts goes through the same helper as in the other
        ' rows.
        calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) = _
            PlusKingaku100UnderRoundDown(calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei))

        ' This is another difference of form amounts rather than 25 percent of the value above, so
        ' the two columns do not depend on each other here.
        calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku) = NullReplace.NDec(shinkokushoKanniDr("KaniKingaku20")) - NullReplace.NDec(shinkokushoKanniDr("KaniKingaku19"))

        calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku) _
            = PlusKingaku100UnderRoundDown(calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku))

        '課税売上にかかる消費税計（15+16）
        calcKekkaList(row, CalcKekkaIndex2.UriageShohiezeiKei) = _
            calcKekkaList(row, CalcKekkaIndex2.ShiireSaiagiGoukei) _
            + calcKekkaList(row, CalcKekkaIndex2.KashidaoreZeigaku)

        ' The ratio inputs and SosaiBaikyaku are copied from row 0 for display in row 3.
        calcKekkaList(row, CalcKekkaIndex2.KazeiTsuuka) = calcKekkaList(0, CalcKekkaIndex2.KazeiTsuuka)

        calcKekkaList(row, CalcKekkaIndex2.KazeiCard) = calcKekkaList(0, CalcKekkaIndex2.KazeiCard)

        calcKekkaList(row, CalcKekkaIndex2.UriageGoukeiZougen) = calcKekkaList(0, CalcKekkaIndex2.UriageGoukeiZougen)

        calcKekkaList(row, CalcKekkaIndex2.HikazeiUriage) = calcKekkaList(0, CalcKekkaIndex2.HikazeiUriage)

        calcKekkaList(row, CalcKekkaIndex2.SosaiBaikyaku) = calcKekkaList(0, CalcKekkaIndex2.SosaiBaikyaku)

        ' The method returns the array it was given, with row 3 now filled.
        Return calcKekkaList

    End Function

    ''' <summary>
    ''' 新様式の計算ロジック
    ''' </summary>
    ''' <returns>計算結果</returns>
    Private Function CalcShinYoshikiData() As Decimal(,)
        ' 計算結果領域確保
        Dim calcKekkaList(System.Enum.GetNames(GetType(CalcKekkaIndex1)).Length - 1 _
                          , System.Enum.GetNames(GetType(CalcKekkaIndex2)).Length - 1) As Decimal

        ' 計算結果取得
        calcKekkaList = CalcShinYoshikiHonsokuZengaku(calcKekkaList)
        ' Each call receives the array returned by the previous call, so all four calculations
        ' write into the one grid allocated above, whose dimensions equal the member counts of
        ' CalcKekkaIndex1 and CalcKekkaIndex2.
        calcKekkaList = CalcShinYoshikiHonsokuKobetsu(calcKekkaList)
        calcKekkaList = CalcShinYoshikiHonsokuIkkatsu(calcKekkaList)
        calcKekkaList = CalcShinYoshikiKani(calcKekkaList)

        ' The grid is returned with whatever rows the four calls have filled, and every cell they
        ' did not write is still the default 0.
        Return calcKekkaList

    End Function

End Class
