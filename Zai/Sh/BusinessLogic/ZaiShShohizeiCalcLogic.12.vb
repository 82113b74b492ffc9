' Fills the first row of a target DataTable with amounts and flags for a simplified-taxation
' consumption-tax calculation sheet. Its sources are summed tax-slip totals, a per-rate source
' table, business-classification calculation rows and prior-period sales. The one routine here
' first resets a fixed list of Kbn flag columns through SetColumnValues, then writes each amount
' column, then sets paired Yuko/Muko flags so that exactly one of each pair is True. Most amounts
' come from TotalShohizeiDenpyoCalc and TotalShohizeiDenpyoCalcAll, keyed by a shukeiColumnNames
' entry, a tax-class code and, for the former, a ZeiritsuKubunList entry. Several branches depend
' on whether IsUseKyuZeiritsuTekiyoTorihikiFuhyo accepts the form-style code, which chooses
' between one-column and three-column summing of the per-rate source.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region " 定数 "
    'V4.3.5 2016/01/20 ADD Start
    'V4.3.5 2016/01/20 ADD End

#End Region

#Region "簡易課税用消費税額計算書(付表4)DataTable作成"
    ''' <summary>
    ''' Writes only into row 0 of targetTable, and row 0 is the only row read from sourceDtFuhyo4,
    ''' so both tables must already hold at least one row or the first Rows(0) access throws.
    ''' Columns that no branch reaches keep whatever value row 0 already held. KaniKingaku6 is
    ''' written only on the one-column form, KaniKingaku16 only when prior-period data exists, and
    ''' the KazeiUriage amounts only when isUseJigyobunrui is False and a matching row exists. The
    ''' flag reset passes an all-False array alongside the column-name list.
    ''' </summary>
    Private Sub TransferCalcData2ShinkokushoKanni(ByVal targetTable As DataTable, _
                                          ByVal sourceDtTotalShohizei As CZaiTotalShohizeiDenpyoKekkaInfoData, _
                                          ByVal sourceDtKazeikikankei As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoDataTable, _
                                          ByVal sourceDtFuhyo4 As DataTable, _
                                          ByVal shohizeiSanshutsuHohoKubun As String, _
                                          ByVal isUseJigyobunrui As Boolean, _
                                          ByVal fuhyoYoshikiKubun As String, _
                                          ByVal shinkokushoKubun As Integer, _
                                          ByVal zenkiZenzenkiShohizeigakuData As ZaiZenkiZenzenkiShohizeigakuData _
                                          )
        '列名の配列
        With targetTable.Rows(0)
            'V2.0.0.N 2025/01/09 UPD Start
            Me.SetColumnValues(targetTable.Rows(0), New String() {"KaniKingaku1Kbn" _
                                                                 , "KaniKingaku3Kbn" _
                                                                 , "KaniKingaku4Kbn" _
                                                                 , "KaniKingaku5Kbn" _
                                                                 , "KaniKingaku6Kbn" _
                                                                 , "KaniKingaku15Kbn" _
                                                                 , "KaniKingaku17Kbn" _
                                                                 , "KaniKingaku18Kbn" _
                                                                 , "KazeiUriage1KingakuKbn" _
                                                                 , "KazeiUriage1RateKbn" _
                                                                 , "KazeiUriage2KingakuKbn" _
                                                                 , "KazeiUriage2RateKbn" _
                                                                 , "KazeiUriage3KingakuKbn" _
                                                                 , "KazeiUriage3RateKbn" _
                                                                 , "KazeiUriage4KingakuKbn" _
                                                                 , "KazeiUriage4RateKbn" _
                                                                 , "KazeiUriage5KingakuKbn" _
                                                                 , "KazeiUriage5RateKbn" _
                                                                 , "KazeiUriagekeiKbn" _
                                                                 , "KazeiHyojun3PKingakuKbn" _
                                                                 , "KazeiHyojun4PKingakuKbn" _
                                                                 , "KazeiHyojun6_3PKingakuKbn" _
                                                                 , "Shohizei3PKingakuKbn" _
                                                                 , "Shohizei4PKingakuKbn" _
                                                                 , "Shohizei6_3PKingakuKbn" _
                                                                 , "ChihoShohizei4PKingakuKbn" _
                                                                 , "ChihoShohizei6_3PKingakuKbn" _
                                                                 }, _
                                      New Boolean() {False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   , False _
                                                   }
                                     )
            'V2.0.0.N 2025/01/09 UPD End
        End With

        ' V3.10.06 2022/1 ADD st
        ' 届出書区分書き込み
        If shinkokushoKubun <> -1 Then
            ' -1 means no value: ShinkokushoKbn is then left as row 0 already held it, while any
            ' other integer, including 0, is written.
            targetTable.Rows(0).Item("ShinkokushoKbn") = shinkokushoKubun
        End If
        ' V3.10.06 2022/1 ADD ed

        '簡易課税制度に係る消費税額の計算の付表4 V3.10.05 2021/07/01 ADD Ed
        ' 63(グラフィックスタイル2) UPD ST 19/11/06
        If IsUseKyuZeiritsuTekiyoTorihikiFuhyo(fuhyoYoshikiKubun) = False Then
            '売上があった日の適用税率
            targetTable.Rows(0)("KaniKingaku1") = NullReplace.NDec(sourceDtFuhyo4.Rows(0)("Fhyo4Kingaku1C"))
            '売上があった日の適用税率（軽減税率）
            targetTable.Rows(0)("KaniKingaku2") = NullReplace.NDec(sourceDtFuhyo4.Rows(0)("Fhyo4Kingaku2C"))

        Else
            '売上があった日の適用税率
            targetTable.Rows(0)("KaniKingaku1") = NullReplace.NDec(sourceDtFuhyo4.Rows(0)("Fhyo4Kingaku1A")) + _
                                                  NullReplace.NDec(sourceDtFuhyo4.Rows(0)("Fhyo4Kingaku1B")) + _
                                                  NullReplace.NDec(sourceDtFuhyo4.Rows(0)("Fhyo4Kingaku1C"))
            '売上があった日の適用税率（軽減税率）
            targetTable.Rows(0)("KaniKingaku2") = NullReplace.NDec(sourceDtFuhyo4.Rows(0)("Fhyo4Kingaku2A")) + _
                                                  NullReplace.NDec(sourceDtFuhyo4.Rows(0)("Fhyo4Kingaku2B")) + _
                                                  NullReplace.NDec(sourceDtFuhyo4.Rows(0)("Fhyo4Kingaku2C"))
        End If
        ' 63(グラフィックスタイル2) UPD ED 19/11/06
        If IsUseKyuZeiritsuTekiyoTorihikiFuhyo(fuhyoYoshikiKubun) = False Then
            ' KaniKingaku2Kbn ends True only when the form is the one-column style and the
            ' calculation-method code is accepted by
            ' IsUriageShohizeiSanshutsuTsumiageKeisanHosiki; every other combination writes False.
            ' The same method test later picks the KaniKingaku15 formula and the TokureiYuko/Muko
            ' pair, so these stay consistent with one another.
            If IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun) Then
                'V3.10.11 2021/10/28 UPD st	売上対価の返還等７８％
                targetTable.Rows(0)("KaniKingaku2Kbn") = True
                'V3.10.11 2021/10/28 UPD ed	売上対価の返還等７８％
            Else
                'V3.10.11 2021/10/28 UPD st	売上対価の返還等７８％
                targetTable.Rows(0)("KaniKingaku2Kbn") = False
                'V3.10.11 2021/10/28 UPD ed	売上対価の返還等７８％
            End If
            '63 UPD ST 19/11/06
        Else
            ' On the three-column form the flag is False whatever the calculation method, unlike
            ' the test just above.
            targetTable.Rows(0)("KaniKingaku2Kbn") = False
        End If
        '63 UPD ED 19/11/06

        '99 <フォーマット対応>[中間納付消費税額] 
        targetTable.Rows(0)("KaniKingaku10") = TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames.Item("F"), KazeiKubunChukanNofuZeigaku)

        '16 UPD ST 19/11/05
        If zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku.Count > 0 Then
            ' Only the first prior-period row is read, and its two sales amounts are added
            ' unrounded; with no rows KaniKingaku16 is not touched, so it keeps any earlier value
            ' rather than becoming zero.
            targetTable.Rows(0)("KaniKingaku16") = zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).KazeiUriagedaka + zenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigaku(0).YushutuUriagedaka
        End If
        '16 UPD ED 19/11/05
        '差引地方消費税の(○9)欄へ転記 
        '18 <フォーマット対応>［中間納付譲渡割額］
        targetTable.Rows(0)("KaniKingaku21") = TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames.Item("F"), KazeiKubunChukanNofuJotowarigaku)
        '6.3%適用分消費税額（合計）
        If IsUseKyuZeiritsuTekiyoTorihikiFuhyo(fuhyoYoshikiKubun) = False Then
            'V4.3.5 2016/01/20 ADD Start
            targetTable.Rows(0)("KaniKingaku6") = Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), KashidaoreSonshitsuKazeiKbn, ZeiritsuKubunList(2)) + _
                                                                 TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), KashidaoreSonshitsuKazeiKbn, ZeiritsuKubunList(2)) + _
                                                                 TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), KashidaoreSonshitsuKazeiKbn, ZeiritsuKubunList(2))) * _
                                                                 ZeiritsuPercentKokuzei(2) / _
                                                                 ZeirigakuKeisanBunboKokuzei(2), 0)
            'V4.3.5 2016/01/20 ADD End
        End If

        '99 <フォーマット対応>売上対価の返還等がある場合（法37③又は37の2③）
        If IsUriageShohizeiSanshutsuTsumiageKeisanHosiki(shohizeiSanshutsuHohoKubun) Then
            ' This pair is always set opposite to each other, here with Yuko True; the Else branch
            ' reverses both, so no path leaves both True or both False.
            targetTable.Rows(0)("TokureiYuko") = True
            targetTable.Rows(0)("TokureiMuko") = False
            ' For each of the three ZeiritsuKubunList entries, only the column-A sales total is
            ' scaled by 100 over that entry's ZeirigakuKeisanBunboKokuzei and rounded down, while
            ' the column-B sales total is added as it stands and column-C sales are not used. The
            ' A+B+C total for TaikaHenkanKazeiKbn is scaled and rounded down the same way and
            ' subtracted, each rate rounded separately. Example: A=1000 with a divisor of 108
            ' gives 925.9, kept as 925, plus B=50 makes 975. Column-F totals for codes 30 and 31,
            ' passed as strings, are then added and subtracted.
            targetTable.Rows(0)("KaniKingaku15") = Math.RoundDown(TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), _
                                                            KazeiUriageKazeiKbn, ZeiritsuKubunList(0)) * 100 / ZeirigakuKeisanBunboKokuzei(0), 0) + _
                                                            TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), KazeiUriageKazeiKbn, ZeiritsuKubunList(0)) - _
                                                            Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(0)) + _
                                                            TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(0)) + _
                                                            TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(0))) * 100 / ZeirigakuKeisanBunboKokuzei(0), 0) + _
                                                             (Math.RoundDown(TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), _
                                                            KazeiUriageKazeiKbn, ZeiritsuKubunList(1)) * 100 / ZeirigakuKeisanBunboKokuzei(1), 0) + _
                                                            TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), KazeiUriageKazeiKbn, ZeiritsuKubunList(1))) - _
                                                            Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(1)) + _
                                                            TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(1)) + _
                                                            TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(1))) * 100 / ZeirigakuKeisanBunboKokuzei(1), 0) + _
                                                              (Math.RoundDown(TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), _
                                                            KazeiUriageKazeiKbn, ZeiritsuKubunList(2)) * 100 / ZeirigakuKeisanBunboKokuzei(2), 0) + _
                                                            TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), KazeiUriageKazeiKbn, ZeiritsuKubunList(2))) - _
                                                            Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(2)) + _
                                                            TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(2)) + _
                                                            TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(2))) * 100 / ZeirigakuKeisanBunboKokuzei(2), 0) + _
                                                                       TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames.Item("F"), _
                                                                       CType(30, String)) - _
                                                                       TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames.Item("F"), _
                                                                       CType(31, String))
        Else
            '売上対価の返還等がない場合（法37③又は37の2③に該当する場合を除く）(=8と表記)
            targetTable.Rows(0)("TokureiYuko") = False
            ' Mirror of the branch above: TokureiMuko True, TokureiYuko False.
            targetTable.Rows(0)("TokureiMuko") = True
            ' Unlike the branch above, for each rate the A, B and C sales totals are summed first,
            ' and the whole sum is scaled by 100 over that rate's divisor and rounded down, so
            ' column B is converted here too. Example: A=1000, B=50, C=0 with a divisor of 108
            ' give 1050*100/108=972.2, kept as 972, against 975 in the other branch. The
            ' TaikaHenkanKazeiKbn subtraction and the column-F adjustment for codes 30 and 31 are
            ' identical in both branches.
            targetTable.Rows(0)("KaniKingaku15") = Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), KazeiUriageKazeiKbn, ZeiritsuKubunList(0)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), KazeiUriageKazeiKbn, ZeiritsuKubunList(0)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), KazeiUriageKazeiKbn, ZeiritsuKubunList(0))) * 100 / ZeirigakuKeisanBunboKokuzei(0), 0) - _
                                                     Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(0)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(0)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(0))) * 100 / ZeirigakuKeisanBunboKokuzei(0), 0) + _
                                                     Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), KazeiUriageKazeiKbn, ZeiritsuKubunList(1)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), KazeiUriageKazeiKbn, ZeiritsuKubunList(1)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), KazeiUriageKazeiKbn, ZeiritsuKubunList(1))) * 100 / ZeirigakuKeisanBunboKokuzei(1), 0) - _
                                                     Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(1)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(1)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(1))) * 100 / ZeirigakuKeisanBunboKokuzei(1), 0) + _
                                                     Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), KazeiUriageKazeiKbn, ZeiritsuKubunList(2)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), KazeiUriageKazeiKbn, ZeiritsuKubunList(2)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), KazeiUriageKazeiKbn, ZeiritsuKubunList(2))) * 100 / ZeirigakuKeisanBunboKokuzei(2), 0) - _
                                                     Math.RoundDown((TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("A"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(2)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("B"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(2)) + _
                                                     TotalShohizeiDenpyoCalc(sourceDtTotalShohizei, shukeiColumnNames.Item("C"), TaikaHenkanKazeiKbn, ZeiritsuKubunList(2))) * 100 / ZeirigakuKeisanBunboKokuzei(2), 0) + _
                                                     TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames.Item("F"), _
                                                     CType(30, String)) - _
                                                     TotalShohizeiDenpyoCalcAll(sourceDtTotalShohizei, shukeiColumnNames.Item("F"), _
                                                     CType(31, String))
        End If

        '事業分類を使うにチェックがされていない場合以下処理を行う
        If isUseJigyobunrui = False Then
            ' 63(グラフィックスタイル2) UPD ST 19/11/06
            Dim seikyuList As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow()
            ' Filter text for DataTable.Select on the ZeiritsuKbn column; the value is quoted, so
            ' the column is compared as text.
            Dim selectFilter As String

            '消費税率が４％の課税売上
            If IsUseKyuZeiritsuTekiyoTorihikiFuhyo(fuhyoYoshikiKubun) = False Then
                ' On the one-column form only rows with ZeiritsuKbn '3' are considered; rows with
                ' any other code are never read by this block.
                selectFilter = "ZeiritsuKbn = '3'"
            Else
                ' On the three-column form only rows with ZeiritsuKbn '0' are considered instead.
                selectFilter = "ZeiritsuKbn = '0'"
            End If
            ' Select returns plain DataRow objects; the cast to the typed row array works because
            ' rows of a typed table are created as its typed row class, and with no sort
            ' expression the order is whatever Select yields.
            seikyuList = CType(sourceDtKazeikikankei.Select(selectFilter), CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow())

            ' When several rows match only the first is used; when none match, the KazeiUriage
            ' columns are left as they were. Each amount is divided by 1000 and rounded by
            ' ToHalfAjust to 0 digits, so 1,234,567 becomes 1234.567 and then 1235. The total is
            ' converted from GokeiKazeiUriage on its own rather than summed from the five
            ' converted figures, so it can differ from their sum by rounding.
            If seikyuList.Length > 0 Then
                '課税売上額（その他の売上）10%
                targetTable.Rows(0)("KazeiUriage1Kingaku") = Math.ToHalfAjust(seikyuList(0).KazeiUriage1 / 1000, 0)
                '課税売上額（その他の売上）6.3%
                targetTable.Rows(0)("KazeiUriage2Kingaku") = Math.ToHalfAjust(seikyuList(0).KazeiUriage2 / 1000, 0)
                '課税売上額（その他の売上）6.24%
                targetTable.Rows(0)("KazeiUriage3Kingaku") = Math.ToHalfAjust(seikyuList(0).KazeiUriage3 / 1000, 0)
                '課税売上額（その他の売上）6.3%（軽）
                targetTable.Rows(0)("KazeiUriage4Kingaku") = Math.ToHalfAjust(seikyuList(0).KazeiUriage4 / 1000, 0)
                '課税売上額（その他の売上）6.24%（軽）
                targetTable.Rows(0)("KazeiUriage5Kingaku") = Math.ToHalfAjust(seikyuList(0).KazeiUriage5 / 1000, 0)
                '課税売上額合計
                targetTable.Rows(0)("KazeiUriagekei") = Math.ToHalfAjust(seikyuList(0).GokeiKazeiUriage / 1000, 0)
                ' 63(グラフィックスタイル2) UPD ED 19/11/06
            End If
        End If

        '2020-02-06 add start 複数行返るケースがあったため全行を確認
        Dim flg_tokuteiYuko As Boolean = False
        ' tk holds the code of the row being checked and is only used inside the loop.
        Dim tk As String = String.Empty
        ' Every row of sourceDtKazeikikankei is checked, not just the first, and the loop stops at
        ' the first row whose code is '2' or '3'; an empty table leaves the flag False. The scan
        ' runs whether or not isUseJigyobunrui is set, but its result only matters when it is.
        For Each kazeikankeimae As CZaiJigyoBunruiCalcKekkaInfoData.C_ZaiJigyoBunruiCalcKekkaInfoRow In sourceDtKazeikikankei.Rows
            tk = kazeikankeimae.TekiyoKojoTaishoShiireZeigakuKbn
            ' '2' and '3' are the only accepted codes, compared by exact string equality with no
            ' trimming.
            If tk = "2" OrElse tk = "3" Then
                ' Once one qualifying row is found the remaining rows cannot change the result, so
                ' leaving early only saves work.
                flg_tokuteiYuko = True
                Exit For
            End If
        Next
        '2020-02-06 add end

        '特定収入にかかる仕入対価の返還等の適用有無 
        '20200203 modify if文に'課税売上用の場合に特定収入への適用を有効にする'を追加
        If isUseJigyobunrui = True AndAlso flg_tokuteiYuko = True Then
            ' TokureitekiyoYuko becomes True only when business classification is in use and the
            ' scan found a '2' or '3' row; with isUseJigyobunrui False the Muko flag is set even
            ' if such rows exist.
            targetTable.Rows(0)("TokureitekiyoYuko") = True
            targetTable.Rows(0)("TokureitekiyoMuko") = False
        Else
            ' This fallback covers an empty sourceDtKazeikikankei as well as rows with other
            ' codes; the pair is again set opposite.
            targetTable.Rows(0)("TokureitekiyoYuko") = False
            targetTable.Rows(0)("TokureitekiyoMuko") = True
        End If

    End Sub
#End Region

End Class
