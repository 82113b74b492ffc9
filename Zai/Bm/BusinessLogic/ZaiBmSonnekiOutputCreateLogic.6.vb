' Fills the header and detail rows of a report output, choosing the amount for each column from
' the flags on ZaiBmSonnekiInputData. HyojiKingaku selects actual or budget figures, ShutsuKingaku
' selects mode 1, 2 or 3, and KessanShiwake selects the regular amounts (1) or the Nashi amounts
' (0). The amount setters write numbered columns addressed by rowCount. The variants for
' order-control rows write only column 1 and pick parent or summary figures by GyoKbn. SetKoseihi
' turns amounts passed in into a percentage, and SetOtherHeader and SetOtherMeisai copy labels,
' era-converted dates, month counts, brackets, space-stripped display names and account codes from
' master rows. Every setter changes the row it receives and returns that same row, while
' GokeiKamokuZandaka keeps only the summary-balance rows that have a non-zero amount for the
' month.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBumonSonnekiOutputMeisaiData
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiBumonSonnekiOutputHeaderData
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiGokeiKamokuZandakaData
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.CZaiTsukisuData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.VZaiChohyoOrderExData

Partial Public Class ZaiBmSonnekiOutputCreateLogic
    Inherits BusinessLogicBase

#Region "変数定義"
#End Region

#Region "内部メソッド"

    ''' <summary>
    ''' 発生金額を算出します。
    ''' </summary>
    ''' <param name="bumonSonnekiOutputMeisaiRow">帳票出力明細データ行</param>
    ''' <param name="bmSonnekiInputData">入力パラメータデータ</param>
    ''' <param name="hasseiGaku">発生額</param>
    ''' <param name="hasseiGakuNashi">発生額（決算修正無し）</param>
    ''' <param name="yosanGaku">予算額</param>
    ''' <param name="rate">率</param>
    ''' <param name="rowCount">行カウント</param>
    Private Function SetHasseiKingaku(ByVal bumonSonnekiOutputMeisaiRow As C_ZaiBumonSonnekiOutputMeisaiRow, _
                                      ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                      ByVal hasseiGaku As Decimal, _
                                      ByVal hasseiGakuNashi As Decimal, _
                                      ByVal yosanGaku As Decimal, _
                                      ByVal rate As Integer, _
                                      ByVal rowCount As Integer _
                                     ) As C_ZaiBumonSonnekiOutputMeisaiRow

        ' Only ShutsuKingaku 3 fills a monthly column here. The column is addressed by name, so
        ' rowCount 2 writes HasseiKingaku2, and that column must exist on the row. With
        ' HyojiKingaku 1, KessanShiwake 1 picks hasseiGaku and 0 picks hasseiGakuNashi.
        If bmSonnekiInputData.HyojiKingaku = 1 AndAlso _
           bmSonnekiInputData.ShutsuKingaku = 3 AndAlso _
           bmSonnekiInputData.KessanShiwake = 1 Then
            ' Example: hasseiGaku 1500 with rate -1 stores -1500, while rate 1 stores the amount
            ' unchanged.
            bumonSonnekiOutputMeisaiRow("HasseiKingaku" & rowCount.ToString) = hasseiGaku * rate

        ElseIf bmSonnekiInputData.HyojiKingaku = 1 AndAlso _
               bmSonnekiInputData.ShutsuKingaku = 3 AndAlso _
               bmSonnekiInputData.KessanShiwake = 0 Then
            bumonSonnekiOutputMeisaiRow("HasseiKingaku" & rowCount) = hasseiGakuNashi * rate

        ElseIf bmSonnekiInputData.HyojiKingaku = 2 AndAlso _
               bmSonnekiInputData.ShutsuKingaku = 3 Then
            ' For HyojiKingaku 2 the budget amount is used whatever KessanShiwake holds.
            bumonSonnekiOutputMeisaiRow("HasseiKingaku" & rowCount) = yosanGaku * rate

        Else
            ' Every other combination clears the column to DBNull rather than leaving an earlier
            ' value. This covers ShutsuKingaku 1 or 2, a HyojiKingaku other than 1 or 2, and a
            ' KessanShiwake outside 0 and 1 under HyojiKingaku 1.
            bumonSonnekiOutputMeisaiRow("HasseiKingaku" & rowCount) = DBNull.Value

        End If

        ' The same row instance is returned, so the result of each setter accumulates on one row
        ' across calls.
        Return bumonSonnekiOutputMeisaiRow

    End Function

    ''' <summary>
    ''' 発生金額を算出します。(全社科目用)
    ''' </summary>
    ''' <param name="bumonSonnekiOutputMeisaiRow">帳票出力明細データ行</param>
    ''' <param name="bmSonnekiInputData">入力パラメータデータ</param>
    ''' <param name="kamokuHassei">親科目の発生額</param>
    ''' <param name="kamokuHasseiNashi">親科目の発生額（決算修正無し）</param>
    ''' <param name="gokeiKamokuHassei">合計科目の発生額</param>
    ''' <param name="gokeiKamokuHasseiNashi">合計科目の発生額（決算修正無し）</param>
    ''' <param name="kamokuYosani">親科目の予算額</param>
    ''' <param name="gokeiKamokYosani">合計科目の予算額</param>
    ''' <param name="rate">率</param>
    ''' <param name="chohyoOrderExRow">帳票出力順位コントロール明細ビューの行（全社科目）</param>
    Private Function SetZenshaHasseiKingaku(ByVal bumonSonnekiOutputMeisaiRow As C_ZaiBumonSonnekiOutputMeisaiRow, _
                                            ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                            ByVal kamokuHassei As Decimal, _
                                            ByVal kamokuHasseiNashi As Decimal, _
                                            ByVal gokeiKamokuHassei As Decimal, _
                                            ByVal gokeiKamokuHasseiNashi As Decimal, _
                                            ByVal kamokuYosani As Decimal, _
                                            ByVal gokeiKamokYosani As Decimal, _
                                            ByVal rate As Integer, _
                                            ByVal chohyoOrderExRow As V_ZaiChohyoOrderExRow _
                                           ) As C_ZaiBumonSonnekiOutputMeisaiRow

        ' Unlike SetHasseiKingaku, this variant writes only HasseiKingaku1. When ShutsuKingaku is
        ' not 3 it leaves the row untouched instead of setting DBNull.
        If bmSonnekiInputData.ShutsuKingaku = 3 Then

            If bmSonnekiInputData.HyojiKingaku = 1 Then

                ' GyoKbn "0" selects the parent-account amounts and "2" the summary-account
                ' amounts. Any other GyoKbn, or a KessanShiwake other than 0 or 1, matches no
                ' branch, and HasseiKingaku1 keeps its prior value.
                If bmSonnekiInputData.KessanShiwake = 1 AndAlso _
                   chohyoOrderExRow.GyoKbn.Equals("0") Then
                    bumonSonnekiOutputMeisaiRow.HasseiKingaku1 = kamokuHassei * rate

                ElseIf bmSonnekiInputData.KessanShiwake = 0 AndAlso _
                       chohyoOrderExRow.GyoKbn.Equals("0") Then
                    bumonSonnekiOutputMeisaiRow.HasseiKingaku1 = kamokuHasseiNashi * rate

                ElseIf bmSonnekiInputData.KessanShiwake = 1 AndAlso _
                       chohyoOrderExRow.GyoKbn.Equals("2") Then
                    bumonSonnekiOutputMeisaiRow.HasseiKingaku1 = gokeiKamokuHassei * rate

                ElseIf bmSonnekiInputData.KessanShiwake = 0 AndAlso _
                       chohyoOrderExRow.GyoKbn.Equals("2") Then
                    bumonSonnekiOutputMeisaiRow.HasseiKingaku1 = gokeiKamokuHasseiNashi * rate

                End If

            Else

                ' Any HyojiKingaku other than 1 reaches this budget branch, where KessanShiwake is
                ' not consulted. For example, GyoKbn "2" with gokeiKamokYosani 800 and rate 1
                ' stores 800.
                If chohyoOrderExRow.GyoKbn.Equals("0") Then
                    bumonSonnekiOutputMeisaiRow.HasseiKingaku1 = kamokuYosani * rate

                ElseIf chohyoOrderExRow.GyoKbn.Equals("2") Then
                    bumonSonnekiOutputMeisaiRow.HasseiKingaku1 = gokeiKamokYosani * rate

                End If

            End If

        End If

        Return bumonSonnekiOutputMeisaiRow

    End Function

    ''' <summary>
    ''' 累計金額を算出します。
    ''' </summary>
    ''' <param name="bumonSonnekiOutputMeisaiRow">帳票出力明細データ行</param>
    ''' <param name="bmSonnekiInputData">入力パラメータデータ</param>
    ''' <param name="hasseiGaku">発生額</param>
    ''' <param name="hasseiGakuNashi">発生額（決算修正無し）</param>
    ''' <param name="zandaka">残高</param>
    ''' <param name="zandakaNashi">残高（決算修正無し）</param>
    ''' <param name="yosanGaku">予算額</param>
    ''' <param name="gokeiYosanGaku">合計行予算</param>
    ''' <param name="nenYosanGaku">年予算額</param>
    ''' <param name="shoriGetsu">処理月</param>
    ''' <param name="rate">率</param>
    ''' <param name="rowCount">行カウント</param>
    Private Function SetRuikeiKingaku(ByVal bumonSonnekiOutputMeisaiRow As C_ZaiBumonSonnekiOutputMeisaiRow, _
                                      ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                      ByVal hasseiGaku As Decimal, _
                                      ByVal hasseiGakuNashi As Decimal, _
                                      ByVal zandaka As Decimal, _
                                      ByVal zandakaNashi As Decimal, _
                                      ByVal yosanGaku As Decimal, _
                                      ByVal gokeiYosanGaku As Decimal, _
                                      ByVal nenYosanGaku As Decimal, _
                                      ByVal shoriGetsu As Decimal, _
                                      ByVal rate As Integer, _
                                      ByVal rowCount As Integer _
                                     ) As C_ZaiBumonSonnekiOutputMeisaiRow

        ' HyojiKingaku 1 uses actual figures: ShutsuKingaku 1 takes the occurrence amounts, while
        ' 2 and 3 both take balances. Each is split by KessanShiwake 1 (regular) or 0 (Nashi).
        ' Unmatched combinations leave the RuikeiKingaku column as it was.
        If bmSonnekiInputData.HyojiKingaku = 1 Then

            If bmSonnekiInputData.ShutsuKingaku = 1 AndAlso _
               bmSonnekiInputData.KessanShiwake = 1 Then
                bumonSonnekiOutputMeisaiRow("RuikeiKingaku" & rowCount.ToString) = hasseiGaku * rate

            ElseIf bmSonnekiInputData.ShutsuKingaku = 1 AndAlso _
                   bmSonnekiInputData.KessanShiwake = 0 Then
                bumonSonnekiOutputMeisaiRow("RuikeiKingaku" & rowCount.ToString) = hasseiGakuNashi * rate

            ElseIf (bmSonnekiInputData.ShutsuKingaku = 2 OrElse _
                    bmSonnekiInputData.ShutsuKingaku = 3) AndAlso _
                   bmSonnekiInputData.KessanShiwake = 1 Then
                ' Modes 2 and 3 share the balance amounts, so in mode 3 the cumulative column
                ' holds a balance while SetHasseiKingaku supplies the occurrence figure.
                bumonSonnekiOutputMeisaiRow("RuikeiKingaku" & rowCount.ToString) = zandaka * rate

            ElseIf (bmSonnekiInputData.ShutsuKingaku = 2 OrElse _
                    bmSonnekiInputData.ShutsuKingaku = 3) AndAlso _
                   bmSonnekiInputData.KessanShiwake = 0 Then
                bumonSonnekiOutputMeisaiRow("RuikeiKingaku" & rowCount.ToString) = zandakaNashi * rate

            End If

        Else

            ' On the budget side with ShutsuKingaku 1, the choice depends on the column index. The
            ' column for rowCount 13 receives the annual figure nenYosanGaku, and every other
            ' column receives yosanGaku.
            If bmSonnekiInputData.ShutsuKingaku = 1 Then
                If rowCount <> 13 Then
                    bumonSonnekiOutputMeisaiRow("RuikeiKingaku" & rowCount.ToString) = yosanGaku * rate
                Else
                    bumonSonnekiOutputMeisaiRow("RuikeiKingaku" & rowCount.ToString) = nenYosanGaku * rate
                End If

            Else
                ' For ShutsuKingaku other than 1 the test is on shoriGetsu, not rowCount.
                ' shoriGetsu 13 stores nenYosanGaku and any other value stores gokeiYosanGaku; for
                ' example, shoriGetsu 6, rowCount 4, gokeiYosanGaku 900 and rate 1 give
                ' RuikeiKingaku4 = 900.
                If shoriGetsu <> 13 Then
                    bumonSonnekiOutputMeisaiRow("RuikeiKingaku" & rowCount.ToString) = gokeiYosanGaku * rate
                Else
                    bumonSonnekiOutputMeisaiRow("RuikeiKingaku" & rowCount.ToString) = nenYosanGaku * rate
                End If

            End If

        End If

        Return bumonSonnekiOutputMeisaiRow

    End Function

    ''' <summary>
    ''' 累計金額を算出します。(全社科目用)
    ''' </summary>
    ''' <param name="bumonSonnekiOutputMeisaiRow">帳票出力明細データ行</param>
    ''' <param name="bmSonnekiInputData">入力パラメータデータ</param>
    ''' <param name="kamokuHassei">親科目の発生額</param>
    ''' <param name="kamokuHasseiNashi">親科目の発生額（決算修正無し）</param>
    ''' <param name="gokeiKamokuHassei">合計科目の発生額</param>
    ''' <param name="gokeiKamokuHasseiNashi">合計科目の発生額（決算修正無し）</param>
    ''' <param name="kamokuZandakaAri">親科目の残高額</param>
    ''' <param name="kamokuZandakaNashi">親科目の残高額（決算修正無し）</param>
    ''' <param name="gokeiKamokuZandakaAri">合計科目の残高額</param>
    ''' <param name="gokeiKamokuZandakaNashi">合計科目の残高額（決算修正無し）</param>
    ''' <param name="kamokuYosani">親科目の予算額</param>
    ''' <param name="gokeiKamokYosani">合計行予算</param>
    ''' <param name="kamokuYosani2">親科目の予算額2</param>
    ''' <param name="gokeiKamokYosani2">合計科目の予算額2</param>
    ''' <param name="nenYosanGaku2">年度予算額2</param>
    ''' <param name="nenYosanGaku3">年度予算額3</param>
    ''' <param name="shoriGetsu">処理月</param>
    ''' <param name="rate">率</param>
    ''' <param name="chohyoOrderExRow">帳票出力順位コントロール明細ビューの行（全社科目）</param>
    Private Function SetZenshaRuikeiKingaku(ByVal bumonSonnekiOutputMeisaiRow As C_ZaiBumonSonnekiOutputMeisaiRow, _
                                            ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                            ByVal kamokuHassei As Decimal, _
                                            ByVal kamokuHasseiNashi As Decimal, _
                                            ByVal gokeiKamokuHassei As Decimal, _
                                            ByVal gokeiKamokuHasseiNashi As Decimal, _
                                            ByVal kamokuZandakaAri As Decimal, _
                                            ByVal kamokuZandakaNashi As Decimal, _
                                            ByVal gokeiKamokuZandakaAri As Decimal, _
                                            ByVal gokeiKamokuZandakaNashi As Decimal, _
                                            ByVal kamokuYosani As Decimal, _
                                            ByVal gokeiKamokYosani As Decimal, _
                                            ByVal kamokuYosani2 As Decimal, _
                                            ByVal gokeiKamokYosani2 As Decimal, _
                                            ByVal nenYosanGaku2 As Decimal, _
                                            ByVal nenYosanGaku3 As Decimal, _
                                            ByVal shoriGetsu As Integer, _
                                            ByVal rate As Integer, _
                                            ByVal chohyoOrderExRow As V_ZaiChohyoOrderExRow _
                                           ) As C_ZaiBumonSonnekiOutputMeisaiRow

        ' Writes only RuikeiKingaku1. On the actual side, ShutsuKingaku 1 picks occurrence amounts
        ' and any other ShutsuKingaku picks balances. Each is split by KessanShiwake and by GyoKbn
        ' "0" (parent) or "2" (summary), and other GyoKbn values leave the column unchanged.
        If bmSonnekiInputData.HyojiKingaku = 1 Then

            If bmSonnekiInputData.ShutsuKingaku = 1 Then

                If bmSonnekiInputData.KessanShiwake = 1 AndAlso _
                   chohyoOrderExRow.GyoKbn.Equals("0") Then
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = kamokuHassei * rate

                ElseIf bmSonnekiInputData.KessanShiwake = 0 AndAlso _
                       chohyoOrderExRow.GyoKbn.Equals("0") Then
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = kamokuHasseiNashi * rate

                ElseIf bmSonnekiInputData.KessanShiwake = 1 AndAlso _
                       chohyoOrderExRow.GyoKbn.Equals("2") Then
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = gokeiKamokuHassei * rate

                ElseIf bmSonnekiInputData.KessanShiwake = 0 AndAlso _
                       chohyoOrderExRow.GyoKbn.Equals("2") Then
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = gokeiKamokuHasseiNashi * rate

                End If

            Else

                If bmSonnekiInputData.KessanShiwake = 1 AndAlso _
                   chohyoOrderExRow.GyoKbn.Equals("0") Then
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = kamokuZandakaAri * rate

                ElseIf bmSonnekiInputData.KessanShiwake = 0 AndAlso _
                       chohyoOrderExRow.GyoKbn.Equals("0") Then
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = kamokuZandakaNashi * rate

                ElseIf bmSonnekiInputData.KessanShiwake = 1 AndAlso _
                       chohyoOrderExRow.GyoKbn.Equals("2") Then
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = gokeiKamokuZandakaAri * rate

                ElseIf bmSonnekiInputData.KessanShiwake = 0 AndAlso _
                       chohyoOrderExRow.GyoKbn.Equals("2") Then
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = gokeiKamokuZandakaNashi * rate

                End If

            End If

        Else

            ' On the budget side the GyoKbn test is looser: "0" takes the parent figure, and every
            ' other GyoKbn, not only "2", takes the summary figure.
            If bmSonnekiInputData.ShutsuKingaku = 1 Then
                If chohyoOrderExRow.GyoKbn.Equals("0") Then
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = kamokuYosani * rate
                Else
                    bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = gokeiKamokYosani * rate
                End If

            Else
                ' For ShutsuKingaku other than 1, shoriGetsu 13 switches to the annual figures:
                ' nenYosanGaku2 for parent rows and nenYosanGaku3 for the rest. For example,
                ' shoriGetsu 13, GyoKbn "2", nenYosanGaku3 12000 and rate 1 store 12000.
                If chohyoOrderExRow.GyoKbn.Equals("0") Then
                    If shoriGetsu <> 13 Then
                        bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = kamokuYosani2 * rate
                    Else
                        bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = nenYosanGaku2 * rate
                    End If
                Else
                    If shoriGetsu <> 13 Then
                        bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = gokeiKamokYosani2 * rate
                    Else
                        bumonSonnekiOutputMeisaiRow.RuikeiKingaku1 = nenYosanGaku3 * rate
                    End If

                End If

            End If

        End If

        Return bumonSonnekiOutputMeisaiRow

    End Function

    ''' <summary>
    ''' 構成比を算出します。
    ''' </summary>
    ''' <param name="bumonSonnekiOutputMeisaiRow">帳票出力明細データ行</param>
    ''' <param name="bmSonnekiInputData">入力パラメータデータ</param>
    ''' <param name="zandakaKoseihi">残高構成比</param>
    ''' <param name="ruikeiKingaku1">累計額１</param>
    ''' <param name="ruikeiKingaku2">累計額２</param>
    ''' <param name="hasseiKingaku1">発生額１</param>
    ''' <param name="hasseiKingaku2">発生額２</param>
    ''' <param name="rowCount">行カウント</param>
    Private Function SetKoseihi(ByVal bumonSonnekiOutputMeisaiRow As C_ZaiBumonSonnekiOutputMeisaiRow, _
                                ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                ByVal zandakaKoseihi As Decimal, _
                                ByVal ruikeiKingaku1 As Decimal, _
                                ByVal ruikeiKingaku2 As Decimal, _
                                ByVal hasseiKingaku1 As Decimal, _
                                ByVal hasseiKingaku2 As Decimal, _
                                ByVal rowCount As Integer _
                               ) As C_ZaiBumonSonnekiOutputMeisaiRow

        ' ShutsuKingaku 3 with ShutsuHiritsuComp 1 divides the occurrence amounts, which matches
        ' the header's 発生 label for that combination; all other cases divide the cumulative
        ' amounts. ShutsuHiritsu 1 divides by the first amount, and any other value divides by
        ' zandakaKoseihi.
        If bmSonnekiInputData.ShutsuKingaku = 3 AndAlso _
           bmSonnekiInputData.ShutsuHiritsuComp = 1 Then

            If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                ' A zero divisor stores 0 instead of letting Decimal division raise a
                ' DivideByZeroException.
                If hasseiKingaku1 = Decimal.Zero Then
                    bumonSonnekiOutputMeisaiRow("Koseihi" & rowCount.ToString) = 0
                Else
                    ' Example: hasseiKingaku2 250 over hasseiKingaku1 1000 is 0.25, which times
                    ' 100 gives 25. That value is passed to Math.RoundDown with 2 digits before it
                    ' is stored in the Koseihi column for rowCount.
                    bumonSonnekiOutputMeisaiRow("Koseihi" & rowCount.ToString) = Math.RoundDown((hasseiKingaku2 / hasseiKingaku1) * 100, 2)
                End If
            Else
                If zandakaKoseihi = Decimal.Zero Then
                    bumonSonnekiOutputMeisaiRow("Koseihi" & rowCount.ToString) = 0
                Else
                    bumonSonnekiOutputMeisaiRow("Koseihi" & rowCount.ToString) = Math.RoundDown((hasseiKingaku2 / zandakaKoseihi) * 100, 2)
                End If
            End If

        Else

            ' Same pattern using the cumulative amounts, with its own zero guard on each possible
            ' divisor.
            If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                If ruikeiKingaku1 = Decimal.Zero Then
                    bumonSonnekiOutputMeisaiRow("Koseihi" & rowCount.ToString) = 0
                Else
                    bumonSonnekiOutputMeisaiRow("Koseihi" & rowCount.ToString) = Math.RoundDown((ruikeiKingaku2 / ruikeiKingaku1) * 100, 2)
                End If
            Else
                If zandakaKoseihi = Decimal.Zero Then
                    bumonSonnekiOutputMeisaiRow("Koseihi" & rowCount.ToString) = 0
                Else
                    bumonSonnekiOutputMeisaiRow("Koseihi" & rowCount.ToString) = Math.RoundDown((ruikeiKingaku2 / zandakaKoseihi) * 100, 2)
                End If
            End If

        End If

        Return bumonSonnekiOutputMeisaiRow

    End Function

    ''' <summary>
    ''' ヘッダデータのその他の項目をセットします。
    ''' </summary>
    ''' <param name="bumonSonnekiOutputHeaderRow">帳票出力ヘッダデータの行</param>
    ''' <param name="bmSonnekiInputData">入力パラメータデータ</param>
    ''' <param name="tsukisuData">月数マスタデータ</param>
    ''' <param name="nendoData">次年度マスタデータ</param>
    ''' <param name="kesuCount">処理カウント</param>
    ''' <returns>セットしたデーター</returns>
    Private Function SetOtherHeader(ByVal bumonSonnekiOutputHeaderRow As C_ZaiBumonSonnekiOutputHeaderRow, _
                                    ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                    ByVal tsukisuData As CZaiTsukisuData, _
                                    ByVal nendoData As ZaiFw6JigyoNendoData(), _
                                    ByVal kesuCount As Integer _
                                   ) As C_ZaiBumonSonnekiOutputHeaderRow

        ' 11) 月数マスタデータテーブル
        With tsukisuData.C_ZaiTsukisu

            Dim tsukisuRow As C_ZaiTsukisuRow()
            ' KiKbn and kesuCount are concatenated into the filter without quotes. Only rows with
            ' YukoKbn TRUE are considered, unlike the lookup in SetOtherMeisai.
            tsukisuRow = .Select("KiKbn = " & bmSonnekiInputData.KiKbn & _
                                 " AND Tsukisu = " & kesuCount & _
                                " AND YukoKbn = TRUE")

            ' DataTable.Select gives an empty array when nothing matches, and then Tsukisu keeps
            ' its prior value; otherwise the first match is used.
            If Not tsukisuRow Is Nothing AndAlso tsukisuRow.Length <> 0 Then
                bumonSonnekiOutputHeaderRow.Tsukisu = tsukisuRow(0).Tsukisu
            End If

            ' The header's TitleKbn is fixed at 1 whatever the input.
            bumonSonnekiOutputHeaderRow.TitleKbn = 1

            '次年度マスタ
            Dim wJigyoNendoData As ZaiFw6JigyoNendoData = Nothing
            Dim nendoRows As ZaiFw6JigyoNendoData

            ' 9) 会計期間マスタデータテーブル
            Dim wJigyoNendoCount As Integer
            ' Linear scan over the year records. The loop does not stop at the first hit, so if
            ' several entries share the KiKbn, the last one wins.
            For wJigyoNendoCount = 0 To nendoData.Length - 1

                'KiKbnをキーにして検索し行を取得
                nendoRows = nendoData(wJigyoNendoCount)

                ' KiKbn is compared with Equals, so the match depends on both values holding the
                ' same type as well as the same value.
                If nendoRows.KiKbn.Equals(bmSonnekiInputData.KiKbn) Then
                    wJigyoNendoData = nendoRows
                End If
            Next

            '開始事業年度
            Dim wDateUtil As New DateUtil
            ' Both the from and to dates below come from the entry found above, so nendoData must
            ' contain an entry whose KiKbn equals the input KiKbn.
            Dim nendo As JapaneseEra = wDateUtil.ToJapaneseEra(wJigyoNendoData.FromJigyoNendo)

            '取得した値を代入
            bumonSonnekiOutputHeaderRow.FromJigyoNendoGGG = nendo.Era
            bumonSonnekiOutputHeaderRow.FromJigyoNendoYY = nendo.Year
            bumonSonnekiOutputHeaderRow.FromJigyoNendoMM = nendo.Month
            bumonSonnekiOutputHeaderRow.FromJigyoNendoDD = nendo.Day


            ' The submission era fields come from KikanTo of the same month-count row used for
            ' Tsukisu. They stay unset when that lookup found nothing.
            If tsukisuRow.Length <> 0 Then
                '対象期間（提出）
                '引数２件
                nendo = wDateUtil.ToJapaneseEra(tsukisuRow(0).KikanTo)

                bumonSonnekiOutputHeaderRow.TeishutsuGengo = nendo.Era
                bumonSonnekiOutputHeaderRow.TeishutsuNen = nendo.Year
                bumonSonnekiOutputHeaderRow.TeishutsuTsuki = nendo.Month
            End If

            '実績区分
            If bmSonnekiInputData.HyojiKingaku = 1 Then
                ' HyojiKingaku 1 is the only value labelled 実績; any other value reads 予算, which
                ' matches the budget branches of the amount setters.
                bumonSonnekiOutputHeaderRow.Jisseki = "実績"
            Else
                bumonSonnekiOutputHeaderRow.Jisseki = "予算"
            End If

            '率区分
            If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                ' ShutsuHiritsu 1 labels the ratio column 部門％, the case where SetKoseihi divides
                ' by the first amount rather than zandakaKoseihi.
                bumonSonnekiOutputHeaderRow.Uriagehi = "部門％"
            Else
                bumonSonnekiOutputHeaderRow.Uriagehi = "売上比"
            End If

            '発生額区分
            If bmSonnekiInputData.ShutsuKingaku = 1 Then
                bumonSonnekiOutputHeaderRow.HaifuGakuKbn = "発生"
            ElseIf bmSonnekiInputData.ShutsuKingaku = 2 Then
                bumonSonnekiOutputHeaderRow.HaifuGakuKbn = "累計"
            Else
                ' ShutsuKingaku 3 is labelled by ShutsuHiritsuComp: 1 shows 発生 and anything else
                ' shows 累計, mirroring which amounts SetKoseihi divides.
                If bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                    bumonSonnekiOutputHeaderRow.HaifuGakuKbn = "発生"
                Else
                    bumonSonnekiOutputHeaderRow.HaifuGakuKbn = "累計"
                End If
            End If

            '会計期間終了年月日
            nendo = wDateUtil.ToJapaneseEra(wJigyoNendoData.ToJigyoNendo)
            '取得した値を代入
            bumonSonnekiOutputHeaderRow.ToJigyoNendoGGG = nendo.Era
            bumonSonnekiOutputHeaderRow.ToJigyoNendoYY = nendo.Year
            bumonSonnekiOutputHeaderRow.ToJigyoNendoMM = nendo.Month
            bumonSonnekiOutputHeaderRow.ToJigyoNendoDD = nendo.Day

            '単位
            If bmSonnekiInputData.Tanni = 0 Then
                ' Tanni 0 labels the unit 円; every other value labels it 千円.
                bumonSonnekiOutputHeaderRow.Tanni = "円"
            Else
                bumonSonnekiOutputHeaderRow.Tanni = "千円"
            End If

        End With

        Return bumonSonnekiOutputHeaderRow

    End Function

    ''' <summary>
    ''' 明細データのその他の項目をセットします。
    ''' </summary>
    ''' <param name="bumonSonnekiOutputMeisaiRow">帳票用出力明細データ行</param>
    ''' <param name="bmSonnekiInputData">入力パラメータデータ</param>
    ''' <param name="tsukisuData">月数マスタ</param>
    ''' <param name="chohyoOrderExRow">帳票出力順位コントロール明細ビューの行</param>
    ''' <param name="chohyoOrderLength">帳票出力順位コントロール明細ビューの行数</param>
    ''' <param name="kesuCount">処理カウント</param>
    Private Function SetOtherMeisai(ByVal bumonSonnekiOutputMeisaiRow As C_ZaiBumonSonnekiOutputMeisaiRow, _
                                    ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                    ByVal tsukisuData As CZaiTsukisuData, _
                                    ByVal chohyoOrderExRow As V_ZaiChohyoOrderExRow, _
                                    ByVal chohyoOrderLength As Integer, _
                                    ByVal kesuCount As Integer _
                                   ) As C_ZaiBumonSonnekiOutputMeisaiRow

        ' 11) 月数マスタデータテーブル
        Dim tsukisuRow() As C_ZaiTsukisuRow = tsukisuData.C_ZaiTsukisu.Select("KiKbn = " & bmSonnekiInputData.KiKbn & _
                                                                              " AND Tsukisu = " & kesuCount)
        ' This lookup omits the YukoKbn filter that SetOtherHeader applies, so rows with YukoKbn
        ' FALSE can also match. The first match sets Tsukisu, and no match leaves it unchanged.
        If tsukisuRow.Length <> 0 Then
            bumonSonnekiOutputMeisaiRow.Tsukisu = tsukisuRow(0).Tsukisu
        End If

        ' 12) 帳票出力順位コントロール明細ビュー

        ' 行連番
        bumonSonnekiOutputMeisaiRow.GyoRenban = chohyoOrderExRow.GyoRenban

        ' 15) 帳票出力順位コントロール明細ビュー
        If chohyoOrderExRow.HyoKbn = 3 OrElse chohyoOrderExRow.HyoKbn = 4 Then
            ' HyoKbn 3 or 4 gives the detail row TitleKbn 1, and every other HyoKbn gives 2.
            bumonSonnekiOutputMeisaiRow.TitleKbn = 1
        Else
            bumonSonnekiOutputMeisaiRow.TitleKbn = 2
        End If

        '枝番
        bumonSonnekiOutputMeisaiRow.Edaban = 0

        '19) 名称括弧区分による括弧（部門損益用）
        If chohyoOrderExRow.NameKakkoKbn.Equals("0") Then
            ' Only NameKakkoKbn "0" to "3" set the bracket pair; any other value leaves Kakko1 and
            ' Kakko2 as they were on the row.
            bumonSonnekiOutputMeisaiRow.Kakko1 = ""
            bumonSonnekiOutputMeisaiRow.Kakko2 = ""
        ElseIf chohyoOrderExRow.NameKakkoKbn.Equals("1") Then
            bumonSonnekiOutputMeisaiRow.Kakko1 = "【"
            bumonSonnekiOutputMeisaiRow.Kakko2 = "】"
        ElseIf chohyoOrderExRow.NameKakkoKbn.Equals("2") Then
            bumonSonnekiOutputMeisaiRow.Kakko1 = "〔"
            bumonSonnekiOutputMeisaiRow.Kakko2 = "〕"
        ElseIf chohyoOrderExRow.NameKakkoKbn.Equals("3") Then
            bumonSonnekiOutputMeisaiRow.Kakko1 = "（"
            bumonSonnekiOutputMeisaiRow.Kakko2 = "）"
        End If


        ' 20) 名称区分
        If chohyoOrderExRow.NameKbn.Equals("0") Then
            '標準名称
            '明細行区分
            If chohyoOrderExRow.GyoKbn.Equals("0") Then
                '明細行区分==0(科目行)の場合
                '科目名称（木目細かなID付）
                bumonSonnekiOutputMeisaiRow.KamokuName = _
                    Replace(Replace(chohyoOrderExRow.KamokuHyojiName, " ", ""), "　", "")
            Else
                '明細行区分==2(科目集計行)の場合
                '科目名称（木目細かなID付）
                bumonSonnekiOutputMeisaiRow.KamokuName = _
                    Replace(Replace(chohyoOrderExRow.GokeiHyojiName, " ", ""), "　", "")
            End If

        ElseIf chohyoOrderExRow.NameKbn.Equals("1") Then
            '指定名称
            '科目名称（木目細かなID付）
            bumonSonnekiOutputMeisaiRow.KamokuName = _
                Replace(Replace(chohyoOrderExRow.ShiteiHyojiNameH, " ", ""), "　", "")
        End If

        '24) 帳票出力順位コントロール明細ビュー
        '科目コード
        '明細行区分
        If chohyoOrderExRow.GyoKbn.Equals("0") Then
            '明細行区分==0(科目行)の場合
            If chohyoOrderExRow.CodeOutputKbn.Equals("0") AndAlso chohyoOrderLength > 1 AndAlso chohyoOrderExDataFlg = False Then
                ' 科目コードを表示しない
                bumonSonnekiOutputMeisaiRow.KamokuCode = "****"
            Else
                ' Reached for GyoKbn "0" rows whenever the "****" mask does not apply. For
                ' example, CodeOutputKbn "0" with chohyoOrderLength 1 still shows the real code,
                ' as does any row while the class field chohyoOrderExDataFlg is True.
                bumonSonnekiOutputMeisaiRow.KamokuCode = chohyoOrderExRow.KamokuCode.ToString()
            End If


        Else
            ' Rows with any GyoKbn other than "0", such as summary rows "2", get a null
            ' KamokuCode.
            bumonSonnekiOutputMeisaiRow.SetKamokuCodeNull()
        End If

        ' 15)帳票出力順位コントロール明細ビュー
        ' 下線区分
        If chohyoOrderExRow.KasenKbn.Equals("") Then
            ' An empty KasenKbn becomes null. Anything else is converted with CType, so it must be
            ' numeric text such as "1", which becomes 1; other text makes the conversion throw an
            ' InvalidCastException.
            bumonSonnekiOutputMeisaiRow.SetKasenKbnNull()
        Else
            bumonSonnekiOutputMeisaiRow.KasenKbn = CType(chohyoOrderExRow.KasenKbn, Integer)
        End If

        ' 15)帳票出力順位コントロール明細ビュー
        If chohyoOrderExRow.KasenKbn.Equals("") Then
            bumonSonnekiOutputMeisaiRow.SetAmikakeKbnNull()
        Else
            bumonSonnekiOutputMeisaiRow.AmikakeKbn = CType(chohyoOrderExRow.KasenKbn, Integer)
        End If

        Return bumonSonnekiOutputMeisaiRow

    End Function

    ''' <summary>
    ''' 合計科目残高マスタの存在チェックを行います。
    ''' </summary>
    ''' <param name="gokeiKamokuZandakaRow">合計科目残高マスタデータの行配列</param>
    ''' <param name="bmSonnekiInputData">入力パラメータデータ</param>
    ''' <param name="tsukiCount">月カウント</param>
    Private Function GokeiKamokuZandaka(ByVal gokeiKamokuZandakaRow As C_ZaiGokeiKamokuZandakaRow(), _
                                        ByVal bmSonnekiInputData As ZaiBmSonnekiInputData, _
                                        ByVal tsukiCount As Integer _
                                       ) As ArrayList

        ' Builds a filtered list that keeps the input order; an empty input array gives an empty
        ' list.
        Dim returnRow As New ArrayList

        Dim gokeiKamokuZandakaRowCount As Integer
        For gokeiKamokuZandakaRowCount = 0 To gokeiKamokuZandakaRow.Length - 1
            Dim isSelect As Boolean = True

            ' Each row starts selected and is dropped when the mode's amount for month tsukiCount
            ' is zero. ShutsuKingaku 1 checks HasseiGaku and 2 checks Zandaka, each read with the
            ' empty suffix for KessanShiwake 1 or "KessanNashi" for 0.
            If bmSonnekiInputData.ShutsuKingaku = 1 AndAlso _
               bmSonnekiInputData.KessanShiwake = 1 Then
                If GetGokeiKamokuZandakaKingaku(tsukiCount, "HasseiGaku", "", gokeiKamokuZandakaRow(gokeiKamokuZandakaRowCount)) = Decimal.Zero Then
                    isSelect = False
                End If
            End If

            If bmSonnekiInputData.ShutsuKingaku = 1 AndAlso _
               bmSonnekiInputData.KessanShiwake = 0 Then
                If GetGokeiKamokuZandakaKingaku(tsukiCount, "HasseiGaku", "KessanNashi", gokeiKamokuZandakaRow(gokeiKamokuZandakaRowCount)) = Decimal.Zero Then
                    isSelect = False
                End If
            End If

            If bmSonnekiInputData.ShutsuKingaku = 2 AndAlso _
               bmSonnekiInputData.KessanShiwake = 1 Then
                If GetGokeiKamokuZandakaKingaku(tsukiCount, "Zandaka", "", gokeiKamokuZandakaRow(gokeiKamokuZandakaRowCount)) = Decimal.Zero Then
                    isSelect = False
                End If
            End If

            If bmSonnekiInputData.ShutsuKingaku = 2 AndAlso _
               bmSonnekiInputData.KessanShiwake = 0 Then
                If GetGokeiKamokuZandakaKingaku(tsukiCount, "Zandaka", "KessanNashi", gokeiKamokuZandakaRow(gokeiKamokuZandakaRowCount)) = Decimal.Zero Then
                    isSelect = False
                End If
            End If

            ' ShutsuKingaku 3 drops a row only when both HasseiGaku and Zandaka are zero, and any
            ' KessanShiwake other than 1 reads the KessanNashi amounts. In modes 1 and 2, a
            ' KessanShiwake outside 0 and 1 runs no check and keeps the row.
            If bmSonnekiInputData.ShutsuKingaku = 3 Then
                If bmSonnekiInputData.KessanShiwake = 1 Then
                    If GetGokeiKamokuZandakaKingaku(tsukiCount, "HasseiGaku", "", gokeiKamokuZandakaRow(gokeiKamokuZandakaRowCount)) = Decimal.Zero AndAlso _
                       GetGokeiKamokuZandakaKingaku(tsukiCount, "Zandaka", "", gokeiKamokuZandakaRow(gokeiKamokuZandakaRowCount)) = Decimal.Zero Then
                        isSelect = False
                    End If
                Else
                    If GetGokeiKamokuZandakaKingaku(tsukiCount, "HasseiGaku", "KessanNashi", gokeiKamokuZandakaRow(gokeiKamokuZandakaRowCount)) = Decimal.Zero AndAlso _
                       GetGokeiKamokuZandakaKingaku(tsukiCount, "Zandaka", "KessanNashi", gokeiKamokuZandakaRow(gokeiKamokuZandakaRowCount)) = Decimal.Zero Then
                        isSelect = False
                    End If
                End If
            End If

            ' Rows under any ShutsuKingaku other than 1, 2 or 3 are always kept, since no test
            ' clears isSelect for them.
            If isSelect Then
                returnRow.Add(gokeiKamokuZandakaRow(gokeiKamokuZandakaRowCount))
            End If
        Next

        ' The ArrayList is untyped, so callers must cast each element back to
        ' C_ZaiGokeiKamokuZandakaRow.
        Return returnRow

    End Function

#End Region

End Class
