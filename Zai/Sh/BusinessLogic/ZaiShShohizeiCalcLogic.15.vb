' Copies consumption-tax calculation results into the single output row of a transfer table for
' the simplified-taxation return forms: one method fills the six-category return, and two fill the
' attachment-4 layouts. Each method takes row 0 of the target table and first sets a group of Kbn
' flag columns to False. It then fills amount columns from totals that TotalShohizeiDenpyoCalc and
' TotalShohizeiDenpyoCalcAll return for the A, B, C and F column groups named in
' shukeiColumnNames. Per-rate figures come from scaling those totals by 100, or by a rate percent,
' over a per-rate divisor and passing the result through RoundDown. The formula used depends on
' IsUriageShohizeiSanshutsuTsumiageKeisanHosiki for the calculation-method code and, in the return
' method, on IsUseKyuZeiritsuTekiyoTorihikiFuhyo for the attachment-layout code.
Imports System.Collections.Specialized
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library.App
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.String
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.BusinessLogic.ZaiShShohizei

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "定数"

#End Region

#Region "変数"

#End Region

#Region "Pravate Sub"

    ''' <summary>
    ''' 消費税計算データを簡易課税様式データへ転記する（6種類の場合）
    ''' </summary>
    ''' <param name="targetTable">転記先項目移送テーブル</param>
    ''' <param name="sourceDtTotalShohizei">元となる消費税計算結果データセット</param>
    ''' <param name="sourceDtKazeikikankei">元となる事業分類計算結果2変換結果データセット</param>
    ''' <param name="sourceDtFuhyo4">元となる付表４簡易計算結果2データセット</param>
    ''' <param name="shohizeiSanshutsuHohoKubun">消費税算出方法区分</param>
    ''' <param name="isUseJigyobunrui">事業分類を計算処理に使用するかどうか (使用時：True)</param>
    ''' <param name="fuhyoYoshikiKubun">付表４様式区分</param>
    ''' <param name="shinkokushoKubun">申告書区分</param>
    ''' <remarks></remarks>
    Private Sub TransferCalcDataTo6ShuShinkokushoKanni(ByVal targetTable As DataTable, _
                                                       ByVal sourceDtTotalShohizei As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                                       ByVal sourceDtKazeikikankei As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2DataTable, _
                                                       ByVal sourceDtFuhyo4 As DataTable, _
                                                       ByVal shohizeiSanshutsuHohoKubun As String, _
                                                       ByVal isUseJigyobunrui As Boolean, _
                                                       ByVal fuhyoYoshikiKubun As String, _
                                                       ByVal shinkokushoKubun As Integer, _
                                                       ByVal zenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData)

        ' Only the first row is written, so the transfer table must already hold at least one row.
        ' The six-category return method likewise reads only row 0 of sourceDtFuhyo4, which must
        ' also be non-empty.
        Dim targetRow As DataRow = targetTable.Rows(0)

        '項目移送テーブルに対し、使用する列ごとの「行項目区分：Kbn」「項目値：Value」を設定する
        SetColumnValues(targetRow, _
                        New String() _
                            {"KaniKingaku1Kbn", _
                            "KaniKingaku3Kbn", _
                            "KaniKingaku4Kbn", _
                            "KaniKingaku5Kbn", _
                            "KaniKingaku6Kbn", _
                            "KaniKingaku15Kbn", _
                            "KaniKingaku17Kbn", _
                            "KaniKingaku18Kbn", _
                            "KazeiUriage1KingakuKbn", _
                            "KazeiUriage1RateKbn", _
                            "KazeiUriage2KingakuKbn", _
                            "KazeiUriage2RateKbn", _
                            "KazeiUriage3KingakuKbn", _
                            "KazeiUriage3RateKbn", _
                            "KazeiUriage4KingakuKbn", _
                            "KazeiUriage4RateKbn", _
                            "KazeiUriage5KingakuKbn", _
                            "KazeiUriage5RateKbn", _
                            "KazeiUriage6KingakuKbn", _
                            "KazeiUriage6RateKbn", _
                            "KazeiHyojun3PKingakuKbn", _
                            "KazeiHyojun4PKingakuKbn", _
                            "KazeiHyojun6_3PKingakuKbn", _
                            "Shohizei3PKingakuKbn", _
                            "Shohizei4PKingakuKbn", _
                            "Shohizei6_3PKingakuKbn", _
                            "ChihoShohizei4PKingakuKbn", _
                            "ChihoShohizei6_3PKingakuKbn"}, _
                        New Boolean() {False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False, _
                                       False})

        ' The value -1 means "leave ShinkokushoKbn as it is"; any other value overwrites it.
        If shinkokushoKubun <> -1 Then
            targetRow.Item("ShinkokushoKbn") = shinkokushoKubun
        End If

        If IsUseKyuZeiritsuTekiyoTorihikiFuhyo(fuhyoYoshikiKubun) Then

            '課税売上にかかる消費税額
            targetRow.Item("KaniKingaku1") = NDec(sourceDtFuhyo4.Rows(0).Item("Fhyo4Kingaku1A")) + NDec(sourceDtFuhyo4.Rows(0).Item("Fhyo4Kingaku1B")) + NDec(sourceDtFuhyo4.Rows(0).Item("Fhyo4Kingaku1C"))

            '貸倒回収に係る消費税額
            targetRow.Item("KaniKingaku2") = NDec(sourceDtFuhyo4.Rows(0).Item("Fhyo4Kingaku2A")) + NDec(sourceDtFuhyo4.Rows(0).Item("Fhyo4Kingaku2B")) + NDec(sourceDtFuhyo4.Rows(0).Item("Fhyo4Kingaku2C"))
        Else
            '課税売上にかかる消費税額
            targetRow.Item("KaniKingaku1") = NDec(sourceDtFuhyo4.Rows(0).Item("Fhyo4Kingaku1C"))

            '貸倒回収に係る消費税額
            targetRow.Item("KaniKingaku2") = NDec(sourceDtFuhyo4.Rows(0).Item("Fhyo4Kingaku2C"))
        End If

        ' KaniKingaku2Kbn is True only in one case: the layout is not the older-rate attachment
        ' and the build-up calculation method is selected. Every other combination stores False.
        If Not IsUseKyuZeiritsuTekiyoTorihikiFuhyo(fuhyoYoshikiKubun) Then
            If IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun) = True Then
                ' This case is reached only for the newer layout combined with the build-up
                ' method.
                targetRow.Item("KaniKingaku2Kbn") = True
            Else
                ' This case is the newer layout with the non-build-up method.
                targetRow.Item("KaniKingaku2Kbn") = False
            End If
        Else
            ' The older-rate layout always clears this flag, whatever the calculation method is.
            targetRow.Item("KaniKingaku2Kbn") = False
        End If

        '中間納付税額
        targetRow.Item("KaniKingaku10") = TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, _
                                                                     shukeiColumnNames("F"), _
                                                                     KazeiKubunChukanNofuZeigaku)

        '前期・前々期課税売上高・輸出売上高
        If 0 < zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count Then
            ' The sum of taxable sales and export sales is taken from the first row only. If the
            ' table has no rows, KaniKingaku16 keeps whatever value the target row already held.
            targetRow.Item("KaniKingaku16") = zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka + _
                     zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka
        End If

        '中間納付譲渡割額
        targetRow.Item("KaniKingaku21") = TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, _
                                                                     shukeiColumnNames("F"), _
                                                                     KazeiKubunChukanNofuJotowarigaku)

        If Not IsUseKyuZeiritsuTekiyoTorihikiFuhyo(fuhyoYoshikiKubun) Then
            ' Holds the bad-debt loss totals of the A, B and C column groups for that single rate.
            ' Those totals are combined before any scaling is applied.
            Dim fuhyoShohizeigaku As Decimal = 0D
            fuhyoShohizeigaku = TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), KashidaoreSonshitsuKazeiKbn, ZeiritsuKubunList(2)) + _
                                TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), KashidaoreSonshitsuKazeiKbn, ZeiritsuKubunList(2)) + _
                                TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), KashidaoreSonshitsuKazeiKbn, ZeiritsuKubunList(2))
            ' The combined total is multiplied by the index-2 rate percent and divided by the
            ' index-2 divisor before RoundDown with 0 digits is applied. Because the total is
            ' rounded once, the three column groups are never rounded separately.
            targetRow.Item("KaniKingaku6") = RoundDown(fuhyoShohizeigaku * ZeiritsuPercentKokuzei(2) / ZeirigakuKeisanBunboKokuzei(2), 0)
        End If

        ' KaniKingaku15 is built the same way in both branches. For each of rate indexes 0, 1 and
        ' 2, it takes the taxable-sales base and subtracts the sales-return base. It then adds the
        ' F-group total for kazei kubun "30" and subtracts the F-group total for "31".
        If IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun) = True Then

            '適用開始時期の改正に関する経過措置
            targetRow.Item("TokureiYuko") = True
            ' TokureiYuko and TokureiMuko are always written as a complementary pair, so exactly
            ' one of them is True after this block.
            targetRow.Item("TokureiMuko") = False
            ' Build-up branch: for each rate, only the A total is scaled by 100 over the divisor
            ' and rounded down, and the B total is added unscaled; C sales are not included. For
            ' example, with A = 1,080,500 and divisor 108, the A term is 1,000,462.96… before
            ' RoundDown. Sales returns still use A+B+C, scaled and rounded as a single sum.
            targetRow.Item("KaniKingaku15") = _
             RoundDown( _
                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(0)) * 100 / ZeirigakuKeisanBunboKokuzei(0), 0) + _
             TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(0)) - _
              RoundDown( _
                     (TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(0)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(0)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(0))) * 100 / ZeirigakuKeisanBunboKokuzei(0), 0) + _
             (RoundDown( _
                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(1)) * 100 / ZeirigakuKeisanBunboKokuzei(1), 0) + _
             TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(1))) - _
              RoundDown( _
                     (TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(1)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(1)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(1))) * 100 / ZeirigakuKeisanBunboKokuzei(1), 0) + _
             (RoundDown( _
                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(2)) * 100 / ZeirigakuKeisanBunboKokuzei(2), 0) + _
             TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(2))) - _
              RoundDown( _
                     (TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(2)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(2)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(2))) * 100 / ZeirigakuKeisanBunboKokuzei(2), 0) + _
             TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames("F"), "30") - _
             TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames("F"), "31")
        Else
            '税率が異なる場合の課税標準額,税額の計算の特例を選択する場合

            '適用開始時期の改正に関する経過措置
            targetRow.Item("TokureiYuko") = False
            ' This branch is the non-build-up method, so the flags are inverted relative to the
            ' other branch.
            targetRow.Item("TokureiMuko") = True
            ' Non-build-up branch: for each rate, the A, B and C taxable-sales totals are added
            ' first, then scaled by 100 over the divisor and rounded down once. The sales-return
            ' base is computed the same way and subtracted.
            targetRow.Item("KaniKingaku15") = _
             RoundDown( _
                    (TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(0)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(0)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(0))) * 100 / ZeirigakuKeisanBunboKokuzei(0), 0) - _
             RoundDown( _
                    (TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(0)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(0)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(0))) * 100 / ZeirigakuKeisanBunboKokuzei(0), 0) + _
             RoundDown( _
                    (TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(1)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(1)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(1))) * 100 / ZeirigakuKeisanBunboKokuzei(1), 0) - _
             RoundDown( _
                    (TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(1)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(1)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(1))) * 100 / ZeirigakuKeisanBunboKokuzei(1), 0) + _
             RoundDown( _
                    (TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(2)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(2)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), KazeiUriageKazeiKbn6Shu, ZeiritsuKubunList(2))) * 100 / ZeirigakuKeisanBunboKokuzei(2), 0) - _
             RoundDown( _
                    (TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("A"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(2)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("B"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(2)) + _
                      TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames("C"), TaikaHenkanKazeiKbn6Shu, ZeiritsuKubunList(2))) * 100 / ZeirigakuKeisanBunboKokuzei(2), 0) + _
             TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames("F"), "30") - _
             TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames("F"), "31")
        End If

        ' The per-category taxable sales amounts are copied from the business-category result only
        ' when that result is not used for the calculation itself. When it is used, the six
        ' KazeiUriage amounts are left unchanged.
        If isUseJigyobunrui = False Then
            '事業分類計算を使用しない場合

            Dim strWhere As String
            ' This array receives the rows of the business-category result that match the rate
            ' filter chosen just below.
            Dim kazeiKankeiRowList() As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row
            ' The filter picks the ZeiritsuKbn '3' rows for the newer layout and the ZeiritsuKbn
            ' '0' rows for the older-rate layout.
            If IsUseKyuZeiritsuTekiyoTorihikiFuhyo(fuhyoYoshikiKubun) = False Then
                '国税
                strWhere = "ZeiritsuKbn = '3'"
            Else
                '地方
                strWhere = "ZeiritsuKbn = '0'"
            End If
            ' DataTable.Select returns every matching row, but only the first match is read
            ' afterwards.
            kazeiKankeiRowList = sourceDtKazeikikankei.Select(strWhere)

            ' If no row matches, all six KazeiUriage amounts keep their existing values.
            If 0 < kazeiKankeiRowList.Length Then
                ' Each category amount is divided by 1000 before ToHalfAjust with 0 digits is
                ' applied, so the form holds the figures in thousands. For example, 2,500,400
                ' becomes 2500.4 before rounding.
                targetRow.Item("KazeiUriage1Kingaku") = ToHalfAjust(kazeiKankeiRowList(0).KazeiUriage1 / 1000, 0)
                targetRow.Item("KazeiUriage2Kingaku") = ToHalfAjust(kazeiKankeiRowList(0).KazeiUriage2 / 1000, 0)
                targetRow.Item("KazeiUriage3Kingaku") = ToHalfAjust(kazeiKankeiRowList(0).KazeiUriage3 / 1000, 0)
                targetRow.Item("KazeiUriage4Kingaku") = ToHalfAjust(kazeiKankeiRowList(0).KazeiUriage4 / 1000, 0)
                targetRow.Item("KazeiUriage5Kingaku") = ToHalfAjust(kazeiKankeiRowList(0).KazeiUriage5 / 1000, 0)
                targetRow.Item("KazeiUriage6Kingaku") = ToHalfAjust(kazeiKankeiRowList(0).KazeiUriage6 / 1000, 0)
            End If
        End If

        '事業分類計算結果2変換結果の売上対価の返還等に係る税額の控除対象課税仕入区分をチェックする
        Dim isTokureitekiyoYuko As Boolean = False
        ' Holds the current row's deduction-category code while the rows are scanned.
        Dim tekiyoKojoTaishoShiireZeigakuKbn As String = String.Empty

        ' The scan covers every row of the business-category result, regardless of rate. It stops
        ' at the first row whose code is "2" or "3". An empty table leaves isTokureitekiyoYuko
        ' False.
        For Each row As CZaiJigyoBunruiCalcKekkaInfo2Data.C_ZaiJigyoBunruiCalcKekkaInfo2Row In sourceDtKazeikikankei.Rows
            tekiyoKojoTaishoShiireZeigakuKbn = row.TekiyoKojoTaishoShiireZeigakuKbn

            ' The literal is placed on the left, so a Nothing code simply compares as unequal.
            If "2".Equals(tekiyoKojoTaishoShiireZeigakuKbn) OrElse _
               "3".Equals(tekiyoKojoTaishoShiireZeigakuKbn) Then
                ' A single qualifying row is enough to mark the special provision as applicable.
                isTokureitekiyoYuko = True
                ' No further rows are inspected once a match is found, because the result cannot
                ' change.
                Exit For
            End If
        Next
        '表示のみをコントロールする

        If isUseJigyobunrui = True AndAlso isTokureitekiyoYuko Then
            ' Both conditions must hold for this case: the business-category calculation is in
            ' use, and at least one row carries code "2" or "3".
            targetRow.Item("TokureitekiyoYuko") = True
            targetRow.Item("TokureitekiyoMuko") = False
        Else
            ' In every other case, including the case where qualifying rows exist but the
            ' business-category calculation is not used, the flags show the provision as not
            ' applicable.
            targetRow.Item("TokureitekiyoYuko") = False
            targetRow.Item("TokureitekiyoMuko") = True
        End If

    End Sub

    ''' <summary>
    ''' 消費税計算データを簡易課税様式データへ転記する（付表４（２）の場合）
    ''' </summary>
    ''' <param name="targetTable">転記先項目移送テーブル</param>
    ''' <param name="sourceDs">元となる消費税計算結果データセット</param>
    ''' <param name="shohizeiSanshutsuHohoKubun">消費税算出方法区分</param>
    ''' <remarks></remarks>
    Private Sub TransferCalcDataTo10PerFuhyo4x2(ByVal targetTable As DataTable, _
                                                    ByVal sourceDs As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                                     ByVal shohizeiSanshutsuHohoKubun As String)

        ' The attachment-4(2) columns are written to row 0 only. Column names are formed by
        ' appending the per-rate postfix to a fixed prefix.
        Dim targetRow As DataRow = targetTable.Rows(0)

        ' 付表4（2）様式３
        SetColumnBoolValuesAll(targetRow, New String() _
                                          {"Fhyo4_2Kingaku1AKbn", "Fhyo4_2Kingaku1BKbn", "Fhyo4_2Kingaku1CKbn", _
                                           "Fhyo4_2Kingaku4AKbn", "Fhyo4_2Kingaku4BKbn", "Fhyo4_2Kingaku4CKbn", _
                                           "Fhyo4_2Kingaku5AKbn", "Fhyo4_2Kingaku5BKbn", "Fhyo4_2Kingaku5CKbn", _
                                            "Fhyo4_2Kingaku11BKbn", "Fhyo4_2Kingaku11CKbn", _
                                            "Fhyo4_2Kingaku12BKbn", "Fhyo4_2Kingaku12CKbn"}, False)

        ' The method check runs once before the loop, because its result is the same for every
        ' rate.
        Dim isUseKazeiUriageShohizeiSanshutsuTsumiageKeisanHoshiki As Boolean = IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun)

        '消費税計算　課税標準額に対する消費税額の計算の金額集計

        For i As Integer = 0 To ZeiritsuKubunList.Length - 1
            ' The four class-level lists are indexed in parallel by i. Each of them must have at
            ' least as many entries as ZeiritsuKubunList, otherwise the loop fails with an index
            ' error.
            Dim zeiritsuKubun As String = ZeiritsuKubunList(i)
            ' The postfix selects which column set this rate writes, such as the A, B or C columns
            ' of the attachment.
            Dim postFix As String = ColumnZeiritsuPostFixList(i)
            ' The divisor converts a tax-inclusive total back to a base amount through the product
            ' with 100.
            Dim bunbo As Decimal = ZeirigakuKeisanBunboKokuzei(i)
            ' The percent is used only for the bad-debt tax amount, together with the same
            ' divisor.
            Dim percent As Decimal = ZeiritsuPercentKokuzei(i)

            '課税標準額に対する消費税額（消費税）(a)

            '売上税額*100を除数で除算
            Dim uriageZeigaku As Decimal = 0D

            '一旦丸めたものを計算に使う

            If isUseKazeiUriageShohizeiSanshutsuTsumiageKeisanHoshiki = True Then
                '④に積上げ計算する場合

                uriageZeigaku = RoundDown( _
                                            TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun) * 100 / bunbo, 0) + _
                                TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun)

            Else
                '④に積上げ計算しない場合

                uriageZeigaku = RoundDown( _
                                            (TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun) + _
                                             TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun) + _
                                             TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("C"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun)) * 100 / bunbo, 0)

            End If

            targetRow.Item(String.Format("Fhyo4_2Kingaku1{0}", postFix)) = RoundDownUnder1000(uriageZeigaku)
            ' This is the figure before RoundDownUnder1000, exactly as computed by the selected
            ' branch above.
            targetRow.Item(String.Format("Fhyo4_2Kingaku1_1{0}", postFix)) = uriageZeigaku

            '６.貸倒れに係る消費税額

            targetRow.Item(String.Format("Fhyo4_2Kingaku6{0}", postFix)) = _
                    RoundDown(( _
                            TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), KashidaoreSonshitsuKazeiKbn, zeiritsuKubun) + _
                             TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), KashidaoreSonshitsuKazeiKbn, zeiritsuKubun) + _
                             TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("C"), KashidaoreSonshitsuKazeiKbn, zeiritsuKubun) _
                          ) * percent / bunbo, 0)

        Next

        ' AcceptChanges marks the row as Unchanged, so these assignments no longer appear as
        ' pending modifications to GetChanges or a data adapter.
        targetRow.AcceptChanges()
        ' This clears only the local reference; the row itself stays in targetTable.
        targetRow = Nothing
    End Sub

    ''' <summary>
    ''' 消費税計算データを簡易課税様式データへ転記する（付表４（１）の場合）
    ''' </summary>
    ''' <param name="targetTable">転記先項目移送テーブル</param>
    ''' <param name="sourceDs">元となる消費税計算結果データセット</param>
    ''' <param name="shohizeiSanshutsuHohoKubun">消費税算出方法区分</param>
    ''' <remarks></remarks>
    Private Sub TransferCalcDataTo10PerFuhyo4x1(ByVal targetTable As DataTable, _
                                                ByVal sourceDs As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                                ByVal shohizeiSanshutsuHohoKubun As String)

        ' The attachment-4(1) variant follows the same steps as the 4(2) method, but it uses its
        ' own local rate lists and the Fhyo4_1 column prefix.
        Dim targetRow As DataRow = targetTable.Rows(0)

        ' 付表4（1）様式3

        SetColumnBoolValuesAll(targetRow, New String() _
                                          {"Fhyo4_1Kingaku1DKbn", "Fhyo4_1Kingaku1EKbn", _
                                            "Fhyo4_1Kingaku1_1DKbn", "Fhyo4_1Kingaku1_1EKbn", _
                                           "Fhyo4_1Kingaku4DKbn", "Fhyo4_1Kingaku4EKbn", _
                                           "Fhyo4_1Kingaku5DKbn", "Fhyo4_1Kingaku5EKbn", _
                                                "Fhyo4_1Kingaku11EKbn", _
                                                "Fhyo4_1Kingaku12EKbn"}, False)

        ' Only two rate codes are processed here, "4" and "5", paired by position with the
        ' postfix, divisor and percent lists that follow.
        Dim zeiritsuKbnList() As String = New String() {"4", "5"}
        ' Rate "4" writes to the columns ending in D, and rate "5" writes to the columns ending in
        ' E.
        Dim postfixList() As String = New String() {"D", "E"}
        ' With a divisor of 108, an A+B+C total of 1,080,000 gives 1,080,000 × 100 / 108 =
        ' 1,000,000 before RoundDown.
        Dim bunboList() As Decimal = New Decimal() {108D, 110D}
        ' The bad-debt amount uses these percents: a total of 10,800 gives 10,800 × 6.24 / 108 =
        ' 624, and a total of 11,000 gives 11,000 × 7.8 / 110 = 780.
        Dim percentList() As Decimal = New Decimal() {6.24D, 7.8D}

        ' As in the 4(2) method, the choice between the build-up and non-build-up formulas is made
        ' once and applies to both rates.
        Dim isUseKazeiUriageShohizeiSanshutsuTsumiageKeisanHoshiki As Boolean = IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun)

        '消費税計算　課税標準額に対する消費税額の計算の金額集計

        For i As Integer = 0 To zeiritsuKbnList.Length - 1

            ' All four locals are read with the same index, so the four local arrays must stay the
            ' same length and in the same order.
            Dim zeiritsuKubun As String = zeiritsuKbnList(i)
            Dim postFix As String = postfixList(i)
            Dim bunbo As Decimal = bunboList(i)
            Dim percent As Decimal = percentList(i)

            '課税標準額に対する消費税額（消費税）(a)

            '売上税額*100を除数で除算
            Dim uriageZeigaku As Decimal = 0D

            '一旦丸めたものを計算に使う

            If isUseKazeiUriageShohizeiSanshutsuTsumiageKeisanHoshiki = True Then
                '④に積上げ計算する場合

                uriageZeigaku = RoundDown( _
                                            TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun) * 100 / bunbo, 0) + _
                                TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun)

            Else
                '④に積上げ計算しない場合

                uriageZeigaku = RoundDown( _
                                            (TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun) + _
                                             TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun) + _
                                             TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("C"), KazeiUriageKazeiKbn6Shu, zeiritsuKubun)) * 100 / bunbo, 0)

            End If

            targetRow.Item(String.Format("Fhyo4_1Kingaku1{0}", postFix)) = RoundDownUnder1000(uriageZeigaku)
            targetRow.Item(String.Format("Fhyo4_1Kingaku1_1{0}", postFix)) = uriageZeigaku

            '６.貸倒れに係る消費税額
            targetRow.Item(String.Format("Fhyo4_1Kingaku6{0}", postFix)) = _
                         RoundDown(( _
                                                        TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("A"), KashidaoreSonshitsuKazeiKbn, zeiritsuKubun) + _
                                                         TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("B"), KashidaoreSonshitsuKazeiKbn, zeiritsuKubun) + _
                                                         TotalShohizeiDenpyoCalc(sourceDs, shukeiColumnNames("C"), KashidaoreSonshitsuKazeiKbn, zeiritsuKubun)) * percent / bunbo, 0)

        Next
        ' After this call the row is in the Unchanged state, matching the 4(2) method.
        targetRow.AcceptChanges()
        ' Releasing the local variable has no effect on the table's contents.
        targetRow = Nothing
    End Sub

#End Region

End Class
