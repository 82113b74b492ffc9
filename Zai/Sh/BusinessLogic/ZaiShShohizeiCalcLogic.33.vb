' Builds the VR051 breakdown of consumption tax by business category and tax-rate category from
' aggregated voucher results. The single method first picks one of three calculation modes from
' the tax processing method and the period end date. It then walks ZeiritsuKubunListVR051, reading
' the rate, numerator and denominator at the same index from three parallel arrays. For each entry
' it fills a new row from DenpyoCalcMap lookups, which are keyed by comma-separated code lists and
' the row's rate category. After the detail rows it appends a subtotal row "9" and a grand-total
' row "0" that carry only the two Sonota tax columns summed during the loop.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

#Region "VR051のロジック"
#Region "事業区分別事業の消費税額の計算結果"

    ''' <summary> 
    ''' 事業区分別事業の消費税額の計算結果
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="totalShohizeiDenpyoKeKKaInfoData"></param>
    ''' <param name="zaiDivideJudgementData"></param>
    ''' <returns></returns>
    Public Function DivideJigyoBunruiCalcVR051(
    ByVal userContext As UserContextData,
    ByVal totalShohizeiDenpyoKeKKaInfoData As CZaiTotalShohizeiDenpyoKekkaInfoData,
ByVal zaiDivideJudgementData As CZaiDivideJudgementData.C_ZaiDivideJudgementRow
) As CZaiDivideJigyoBunruiCalcVR051Data

        '対象区分
        Dim targetKubun As String = String.Empty
        Dim kazeiKubunShehizeiShori As String = String.Empty

        '消費税処理方法と集計期間から対象区分を判定
        If zaiDivideJudgementData.ShohizeiShoriHoho.Equals("2") _
            OrElse zaiDivideJudgementData.ShohizeiShoriHoho.Equals("3") Then
            ' Tax processing method "2" or "3" selects mode "2" whatever the date, so the date
            ' test below only matters for other methods, such as "1".
            targetKubun = "2"
        ElseIf zaiDivideJudgementData.DateTo < #10/1/2023# Then
            targetKubun = "1"
        Else
            ' Mode "3" covers every remaining case, so targetKubun always ends up as "1", "2" or
            ' "3" and the Select Case below always runs exactly one branch.
            targetKubun = "3"
        End If

        '消費税処理方法と集計期間から課税区分を判定
        If zaiDivideJudgementData.ShohizeiShoriHoho.Equals("1") _
            OrElse zaiDivideJudgementData.ShohizeiShoriHoho.Equals("2") Then
            kazeiKubunShehizeiShori = "5"
        ElseIf zaiDivideJudgementData.DateTo < #10/1/2023# Then
            kazeiKubunShehizeiShori = "4"
        Else
            kazeiKubunShehizeiShori = "6"
        End If

        ' The result table is filled in a fixed order: one detail row per rate category in list
        ' order, then the subtotal row, then the grand-total row.
        Dim vrDivideJigyoBunruiData As New CZaiDivideJigyoBunruiCalcVR051Data
        Dim rowVr04Divide As CZaiDivideJigyoBunruiCalcVR051Data.C_ZaiDivideJigyoBunruiCalcVR051Row
        ' The rate, numerator and denominator are reloaded from the parallel arrays on every pass.
        ' Those arrays must therefore be at least as long as ZeiritsuKubunListVR051, or the index
        ' goes out of range.
        Dim shohizeiKeisanKiteiZeiritsuKokuzei As Decimal = 0 '消費税額計算規定税率(国税)
        Dim shohizeiKeisanBunshiKokuzei As Decimal = 0 '消費税額計算割合(国税消費税額計算割合の分子)
        Dim shohizeiKeisanBunboKokuzei As Decimal = 0 '消費税額計算割合(国税消費税額計算割合の分母)
        ' The grand total sums the two Sonota columns over every detail row, whether or not the
        ' row counts toward the subtotal.
        Dim gokeiSonotaShohizei As Decimal = 0
        Dim gokeiSonotaShohizeiAdd As Decimal = 0
        Dim gokeiRow As CZaiDivideJigyoBunruiCalcVR051Data.C_ZaiDivideJigyoBunruiCalcVR051Row
        ' The subtotal sums the same two columns, but only for rows whose rate category passes
        ' IsShokeiTargetKazeiKubunVR051.
        Dim shokeiSonotaShohizei As Decimal = 0
        Dim shokeiSonotaShohizeiAdd As Decimal = 0
        Dim shokeiRow As CZaiDivideJigyoBunruiCalcVR051Data.C_ZaiDivideJigyoBunruiCalcVR051Row
        Dim kazeiKubun As String = Nothing

        'リスト分ループ
        For i As Integer = 0 To ZeiritsuKubunListVR051.Length - 1

            '国税
            shohizeiKeisanKiteiZeiritsuKokuzei = ZeiritsuPercentKokuzeiVR051(i)
            ' The numerator is used as a direct multiplier on the C-code amounts (and the E-code
            ' amounts in mode "3"). It is never divided by the denominator.
            shohizeiKeisanBunshiKokuzei = ZeirigakuKeisanBunshiKokuzeiVR051(i)
            ' Every branch divides by this denominator, so each rate category's entry must be
            ' nonzero. A Decimal division by zero raises DivideByZeroException and aborts the
            ' whole calculation.
            shohizeiKeisanBunboKokuzei = ZeirigakuKeisanBunboKokuzeiVR051(i)

            '行作成
            rowVr04Divide = vrDivideJigyoBunruiData.C_ZaiDivideJigyoBunruiCalcVR051.NewC_ZaiDivideJigyoBunruiCalcVR051Row
            ' Each row's rate category, ZeiritsuKbn, is set before any amount is computed, because
            ' every DenpyoCalcMap call inside this block reads .ZeiritsuKbn to pick that
            ' category's figures.
            With rowVr04Divide
                '税率区分
                .ZeiritsuKbn = ZeiritsuKubunListVR051(i)

                ' All three modes compute the same columns for business categories 1–6, Gokei and
                ' Sonota. They differ only in which code suffixes are scaled by 100/denominator,
                ' which are taken as they stand, and which feed the separate numerator term.
                Select Case targetKubun
                    ' In mode "1", nA amounts are scaled, nB amounts are added unscaled, and nC
                    ' amounts appear only in the tax columns through the numerator. For every
                    ' column, the return-side codes 2nA/2nB/2nC are scaled and subtracted.
                    Case "1"
                        ' Each term goes through Math.RoundDown separately, so rounding happens
                        ' per term and not on the net result. Example with a denominator of 125:
                        ' 11A=1000 and 11B=50, with no 21x codes, gives 1000*100/125=800, plus 50,
                        ' for 850.
                        .JigyoBunrui_KazeiUriage1 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "11A", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "11B", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "21A,21B,21C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage2 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "12A", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "12B", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "22A,22B,22C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage3 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "13A", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "13B", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "23A,23B,23C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage4 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "14A", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "14B", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "24A,24B,24C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage5 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "15A", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "15B", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "25A,25B,25C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage6 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "16A", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "16B", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "26A,26B,26C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        ' The total sales figure combines categories 10 through 16 in one lookup
                        ' per suffix. It is not built from the six per-category results, so its
                        ' single rounding step can differ from their sum.
                        .JigyoBunrui_GokeiKazeiUriage = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "20A,20B,20C,21A,21B,21C,22A,22B,22C,23A,23B,23C,24A,24B,24C,25A,25B,25C,26A,26B,26C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        ' The Sonota sales figure uses only the code-10 family and the matching
                        ' 20A/20B/20C returns, following the same scale-A, add-B pattern as the
                        ' numbered categories.
                        .JigyoBunrui_SonotaKazeiUriage = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) + DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "20A,20B,20C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)

                        ' The tax for each category is the nA amount times the standard rate over
                        ' the denominator, plus the nC amount times the numerator, minus the
                        ' returns times the same rate over the denominator. Example with a rate of
                        ' 10 and a denominator of 125: 11A=1000 gives 1000*10/125=80.
                        .JigyoBunrui_Shohizei1 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "11A", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "11C", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "21A,21B,21C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei2 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "12A", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "12C", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "22A,22B,22C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei3 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "13A", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "13C", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "23A,23B,23C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei4 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "14A", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "14C", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "24A,24B,24C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei5 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "15A", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "15C", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "25A,25B,25C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei6 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "16A", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "16C", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "26A,26B,26C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_GokeiShouhizei = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) + Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "20A,20B,20C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        ' The scaled sales total for codes 10A–16A goes through RoundDownUnder1000
                        ' first, and the rate is then applied as a percentage via rate*0.01.
                        ' Example: a rate of 10 multiplies the adjusted base by 0.1 before the
                        ' final RoundDown to 0 digits.
                        .JigyoBunrui_SonotaShohizei = Math.RoundDown(RoundDownUnder1000(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,11A,12A,13A,14A,15A,16A", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei) * (shohizeiKeisanKiteiZeiritsuKokuzei * 0.01D), 0)
                        ' In this mode the numerator-based part of the Sonota tax is kept in its
                        ' own column. It is computed once from all the C codes for categories
                        ' 10–16 together, not from the per-category results.
                        .JigyoBunrui_SonotaShohizei_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0)
                    ' In mode "2", suffixes A, B and C are pooled into one lookup and scaled by
                    ' 100/denominator. No term uses the numerator.
                    Case "2"
                        ' Only the pooled amount is scaled, so a B or C figure that mode "1" would
                        ' take unscaled is reduced here. Example with a denominator of 125:
                        ' 11A+11B+11C=1250 gives 1000.
                        .JigyoBunrui_KazeiUriage1 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "11A,11B,11C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "21A,21B,21C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage2 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "12A,12B,12C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "22A,22B,22C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage3 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "13A,13B,13C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "23A,23B,23C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage4 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "14A,14B,14C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "24A,24B,24C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage5 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "15A,15B,15C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "25A,25B,25C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage6 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "16A,16B,16C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "26A,26B,26C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        ' As in mode "1", the total comes from its own pooled lookup over
                        ' categories 10–16 and its returns, not from summing the per-category
                        ' columns.
                        .JigyoBunrui_GokeiKazeiUriage = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "20A,20B,20C,21A,21B,21C,22A,22B,22C,23A,23B,23C,24A,24B,24C,25A,25B,25C,26A,26B,26C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_SonotaKazeiUriage = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "20A,20B,20C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)

                        ' The tax uses the rate over the denominator on the pooled A/B/C amount.
                        ' Example with a rate of 10 and a denominator of 125: a pooled 1250 gives
                        ' 100, before subtracting the scaled returns.
                        .JigyoBunrui_Shohizei1 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "11A,11B,11C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "21A,21B,21C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei2 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "12A,12B,12C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "22A,22B,22C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei3 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "13A,13B,13C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "23A,23B,23C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei4 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "14A,14B,14C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "24A,24B,24C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei5 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "15A,15B,15C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "25A,25B,25C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei6 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "16A,16B,16C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "26A,26B,26C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_GokeiShouhizei = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "20A,20B,20C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        ' Same RoundDownUnder1000-then-percentage path as mode "1", but the base
                        ' is the pooled A/B/C sales for categories 10–16.
                        .JigyoBunrui_SonotaShohizei = Math.RoundDown(RoundDownUnder1000(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10A,10B,10C,11A,11B,11C,12A,12B,12C,13A,13B,13C,14A,14B,14C,15A,15B,15C,16A,16B,16C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei) * (shohizeiKeisanKiteiZeiritsuKokuzei * 0.01D), 0)
                        ' With no numerator term in this mode, the additional Sonota column is
                        ' fixed at zero, so it adds nothing to the subtotal or the grand total.
                        .JigyoBunrui_SonotaShohizei_Add = 0
                    ' In mode "3", the sales columns take the nB and nD amounts as they stand, and
                    ' the tax columns take the nC and nE amounts times the numerator. Only the
                    ' return-side 2nA/2nB/2nC codes are still scaled by the denominator.
                    Case "3"
                        '事業区分別　売上（収入）金額

                        .JigyoBunrui_KazeiUriage1 = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "11B,11D", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "21A,21B,21C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        ' Example with a denominator of 125: 12B+12D=900 and 22A–22C=250 gives
                        ' 900-200=700.
                        .JigyoBunrui_KazeiUriage2 = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "12B,12D", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "22A,22B,22C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage3 = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "13B,13D", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "23A,23B,23C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage4 = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "14B,14D", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "24A,24B,24C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage5 = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "15B,15D", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "25A,25B,25C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_KazeiUriage6 = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "16B,16D", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "26A,26B,26C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        ' The total sales figure pools the B and D codes for categories 10–16, so
                        ' it is independent of the per-category rounding.
                        .JigyoBunrui_GokeiKazeiUriage = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,11B,12B,13B,14B,15B,16B,10D,11D,12D,13D,14D,15D,16D", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "20A,20B,20C,21A,21B,21C,22A,22B,22C,23A,23B,23C,24A,24B,24C,25A,25B,25C,26A,26B,26C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)
                        ' The Sonota sales figure here uses 10B and 10D unscaled, minus the scaled
                        ' 20A/20B/20C returns.
                        .JigyoBunrui_SonotaKazeiUriage = DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10B,10D", .ZeiritsuKbn) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "20A,20B,20C", .ZeiritsuKbn) * 100 / shohizeiKeisanBunboKokuzei, 0)

                        '事業区分別　納付すべき消費税額
                        .JigyoBunrui_Shohizei1 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "11C,11E", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "21A,21B,21C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        ' Example with a numerator of 8 and no 22x returns: 12C+12E=100 gives
                        ' RoundDown(800)=800.
                        .JigyoBunrui_Shohizei2 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "12C,12E", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "22A,22B,22C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei3 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "13C,13E", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "23A,23B,23C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei4 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "14C,14E", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "24A,24B,24C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei5 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "15C,15E", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "25A,25B,25C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_Shohizei6 = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "16C,16E", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "26A,26B,26C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        .JigyoBunrui_GokeiShouhizei = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,10E", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0) _
                                                            - Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "20A,20B,20C", .ZeiritsuKbn) * shohizeiKeisanKiteiZeiritsuKokuzei / shohizeiKeisanBunboKokuzei, 0)
                        ' No RoundDownUnder1000 path runs in this mode. The Sonota tax is carried
                        ' only in the _Add column, so this column adds zero to both running sums.
                        .JigyoBunrui_SonotaShohizei = 0
                        ' This is computed from all C and E codes for categories 10–16 at once, so
                        ' it need not equal the sum of the per-category numerator terms.
                        .JigyoBunrui_SonotaShohizei_Add = Math.RoundDown(DenpyoCalcMap(totalShohizeiDenpyoKeKKaInfoData, "10C,11C,12C,13C,14C,15C,16C,10E,11E,12E,13E,14E,15E,16E", .ZeiritsuKbn) * shohizeiKeisanBunshiKokuzei, 0)
                End Select

                '小計対象の課税区分の場合
                If IsShokeiTargetKazeiKubunVR051(.ZeiritsuKbn) Then
                    ' Both running sums must be updated after the Select Case, because they read
                    ' the Sonota columns that the chosen branch has just assigned.
                    shokeiSonotaShohizei += .JigyoBunrui_SonotaShohizei
                    shokeiSonotaShohizeiAdd += .JigyoBunrui_SonotaShohizei_Add
                End If
                ' The grand total accumulates unconditionally. It therefore always includes the
                ' subtotal rows' share plus the rows that IsShokeiTargetKazeiKubunVR051 rejects.
                gokeiSonotaShohizei += .JigyoBunrui_SonotaShohizei
                gokeiSonotaShohizeiAdd += .JigyoBunrui_SonotaShohizei_Add
            End With

            ' Rows are added in list order, so the position of a detail row in the table matches
            ' its index in ZeiritsuKubunListVR051.
            vrDivideJigyoBunruiData.C_ZaiDivideJigyoBunruiCalcVR051.AddC_ZaiDivideJigyoBunruiCalcVR051Row(rowVr04Divide)
        Next

        '小計行
        shokeiRow = vrDivideJigyoBunruiData.C_ZaiDivideJigyoBunruiCalcVR051.NewC_ZaiDivideJigyoBunruiCalcVR051Row
        ' The summary rows are told apart only by the codes "9" and "0". Their other amount
        ' columns are never assigned here, so readers should use only the two Sonota columns on
        ' these rows.
        shokeiRow.ZeiritsuKbn = "9"
        shokeiRow.JigyoBunrui_SonotaShohizei = shokeiSonotaShohizei
        shokeiRow.JigyoBunrui_SonotaShohizei_Add = shokeiSonotaShohizeiAdd
        ' The subtotal row is added even when ZeiritsuKubunListVR051 is empty or no row qualifies.
        ' In that case both of its Sonota columns are zero.
        vrDivideJigyoBunruiData.C_ZaiDivideJigyoBunruiCalcVR051.AddC_ZaiDivideJigyoBunruiCalcVR051Row(shokeiRow)

        '合計行
        gokeiRow = vrDivideJigyoBunruiData.C_ZaiDivideJigyoBunruiCalcVR051.NewC_ZaiDivideJigyoBunruiCalcVR051Row
        ' The grand-total row is always the last row added, after the subtotal.
        gokeiRow.ZeiritsuKbn = "0"
        gokeiRow.JigyoBunrui_SonotaShohizei = gokeiSonotaShohizei
        gokeiRow.JigyoBunrui_SonotaShohizei_Add = gokeiSonotaShohizeiAdd
        ' Any caller that looks rows up by position relies on this order: detail rows, then "9",
        ' then "0".
        vrDivideJigyoBunruiData.C_ZaiDivideJigyoBunruiCalcVR051.AddC_ZaiDivideJigyoBunruiCalcVR051Row(gokeiRow)

        ' The table holds one row per rate category plus exactly two summary rows. With N
        ' categories there are N+2 rows.
        Return vrDivideJigyoBunruiData
    End Function

#End Region 
#End Region 


End Class
