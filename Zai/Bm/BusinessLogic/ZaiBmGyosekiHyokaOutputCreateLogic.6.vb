' Fills the amount columns of one C_ZaiBumonGyosekiHyokaOutputMeisaiRow from prefetched budget and
' balance rows, then returns that same row to the caller. Each function reads only element 0 of
' its arrays. Each multiplies every amount by -1 when the first report-order row has SeifuKbn "M",
' and by 1 otherwise, and treats tsukisu = 13 as the year-end case that uses NenYosanGaku in place
' of the monthly YosanGaku. SetZenSyaMeisaiE2Data writes column set 1 and clears Kigo1, while
' SetMeisaiData and SetMeisaiEData target column set pos + 1, so a caller can fill columns 1 to 6
' of one row by calling them with pos 0 to 5. HyojiKingaku decides whether actual balances or
' budget figures feed those columns, and an empty or Nothing source array nulls the affected
' columns instead of zeroing them.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Database
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess

Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

    '----------------------------------------------------------------------
    ' 事前処理明細データセットデータ設定処理
    '----------------------------------------------------------------------
    Private Function SetZenSyaMeisaiE2Data(ByVal tsukisu As Integer, _
                                         ByVal gyosekiHyokaInputData As ZaiBmGyosekiHyokaInputData, _
                                         ByVal syoriChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                         ByVal syoriKamokuZandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                         ByVal syoriGokeiKamokuZandakaRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                         ByVal syoriKamokuYosanDataRow() As Zai.Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow, _
                                         ByVal syoriGokeiKamokuYosanDataRow() As Zai.Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow, _
                                         ByVal bumonGyosekiHyokaOutputMeisaiRow As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow) As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
        '------------------------------------------------------------------
        '帳票発注情報のマイナス設定
        '------------------------------------------------------------------
        Dim zaiGokeiKamokuYosanGaku As Decimal = 1
        ' 政府区分＝「M」の場合
        If syoriChohyoOrderExRow(0).SeifuKbn.Equals("M") Then
            ' 作表金額にマイナスを掛ける
            zaiGokeiKamokuYosanGaku = zaiGokeiKamokuYosanGaku * (-1)
        End If

        ' 行区分＝「0（勘定科目）」の場合
        If syoriChohyoOrderExRow(0).GyoKbn.Equals("0") Then
            '予算データが取得できなかった場合、予算額に関する値は"-"を表示する。
            If syoriKamokuYosanDataRow Is Nothing OrElse _
                syoriKamokuYosanDataRow.Length = 0 Then
                ' Reached when no kamoku budget row was found for a GyoKbn = "0" line. Both month
                ' and cumulative column 1 become DB nulls rather than 0, so a missing budget stays
                ' distinguishable from a zero budget. syoriChohyoOrderExRow(0).SeifuKbn is read
                ' above with no length or null check, so the caller must pass at least one
                ' report-order row whose SeifuKbn is set.
                bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
            Else
                ' 月数＝13（本決算）の場合
                If tsukisu = 13 Then
                    ' Year-end (tsukisu = 13) gets no month figure: the month column is forced to
                    ' 0 and the cumulative column receives the annual budget. Here month index 0
                    ' is passed together with "NenYosanGaku", whereas the monthly path passes a
                    ' month number with "YosanGaku".
                    bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = 0
                    ' Example: with SeifuKbn "M" and an annual budget of 1,200, RuikeiKingaku1
                    ' becomes -1,200 while TogetsuKingaku1 stays 0.
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = Me.GetKingakuFromKamokuYosan(0, "NenYosanGaku", _
                                                                                                    syoriKamokuYosanDataRow(0), _
                                                                                                    False) * zaiGokeiKamokuYosanGaku
                Else
                    ' The month column takes the budget of month tsukisu alone, read from the
                    ' first kamoku budget row only; any further rows in syoriKamokuYosanDataRow
                    ' are ignored.
                    bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = Me.GetKingakuFromKamokuYosan(tsukisu, "YosanGaku", _
                                                                                                    syoriKamokuYosanDataRow(0), _
                                                                                                    False) * zaiGokeiKamokuYosanGaku
                    ' Reset to 0 because the loop below accumulates into the column itself;
                    ' without this the total would start from whatever the row already held.
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = 0
                    ' The cumulative budget is the sum of months 1 through tsukisu. Example:
                    ' tsukisu = 3 with monthly budgets 100, 200 and 300 and SeifuKbn "M" gives
                    ' TogetsuKingaku1 = -300 and RuikeiKingaku1 = -(100 + 200 + 300) = -600. A
                    ' tsukisu of 0 or less skips the loop and leaves the column at 0.
                    For tsukiSuIdx As Integer = 1 To tsukisu
                        ' Each month's figure is sign-adjusted before it is added, so the running
                        ' total carries the same sign as the individual months.
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 + Me.GetKingakuFromKamokuYosan(tsukiSuIdx, "YosanGaku", _
                                                                                                                                                            syoriKamokuYosanDataRow(0), _
                                                                                                                                                            False) * zaiGokeiKamokuYosanGaku
                    Next tsukiSuIdx
                End If
            End If
            ' 行区分＝「0(勘定科目)」以外　の場合
        Else
            '予算データが取得できなかった場合、予算額に関する値は"-"を表示する。
            If syoriGokeiKamokuYosanDataRow Is Nothing OrElse _
                syoriGokeiKamokuYosanDataRow.Length = 0 Then
                ' Lines with any GyoKbn other than "0" read the total-account budget rows instead.
                ' When none were found, column 1 is nulled exactly as for account lines.
                bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
            Else
                ' 月数＝13（本決算）の場合
                If tsukisu = 13 Then

                    ' Same year-end rule as for account lines: month column 0, cumulative column
                    ' the annual figure, taken here through GetKingakuFromGokeiKamokuYosan.
                    bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = 0
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = Me.GetKingakuFromGokeiKamokuYosan(0, "NenYosanGaku", _
                                                                                                      syoriGokeiKamokuYosanDataRow(0), _
                                                                                                      False) * zaiGokeiKamokuYosanGaku


                Else
                    ' Month budget for tsukisu from the first total-account budget row, multiplied
                    ' by the SeifuKbn sign like every other amount in this method.
                    bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = Me.GetKingakuFromGokeiKamokuYosan(tsukisu, "YosanGaku", _
                                                                                                      syoriGokeiKamokuYosanDataRow(0), _
                                                                                                      False) * zaiGokeiKamokuYosanGaku

                    ' Zeroed first so that the loop below adds up months 1 to tsukisu and nothing
                    ' else.
                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = 0
                    For tsukiSuIdx As Integer = 1 To tsukisu
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 + Me.GetKingakuFromGokeiKamokuYosan(tsukiSuIdx, "YosanGaku", _
                                                                                                                        syoriGokeiKamokuYosanDataRow(0), _
                                                                                                                        False) * zaiGokeiKamokuYosanGaku
                    Next tsukiSuIdx
                End If
            End If
        End If

        ' Kigo1 is cleared on every path through this method, whatever GyoKbn, tsukisu or budget
        ' availability, so a row filled here never shows a mark.
        bumonGyosekiHyokaOutputMeisaiRow.SetKigo1Null()

        ' The row passed in is updated in place and returned, so the caller's reference and the
        ' return value are the same object.
        Return bumonGyosekiHyokaOutputMeisaiRow
    End Function

    '----------------------------------------------------------------------
    ' 明細データセットデータ設定処理（E4以外）
    '----------------------------------------------------------------------
    Private Function SetMeisaiData(ByVal tsukisu As Integer, _
                                   ByVal pos As Integer, _
                                   ByVal gyosekiHyokaInputData As ZaiBmGyosekiHyokaInputData, _
                                   ByVal syoriChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                   ByVal syoriBumonGokeiZandakaRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                                   ByVal syoriBumonGokeiKamokuYosanRow() As Zai.Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                                   ByVal bumonGyosekiHyokaOutputMeisaiRow As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow) As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
        '------------------------------------------------------------------
        '帳票発注情報のマイナス設定
        '------------------------------------------------------------------
        Dim bumonGokeiKamokuYosanGaku As Decimal = 1
        ' 政府区分＝「M」の場合
        If syoriChohyoOrderExRow(0).SeifuKbn.Equals("M") Then
            ' 作表金額にマイナスを掛ける
            bumonGokeiKamokuYosanGaku = bumonGokeiKamokuYosanGaku * (-1)
        End If
        '------------------------------------------------------------------
        ' 月数と表示区分の額を、各項目に設定（金額表示対象）
        '------------------------------------------------------------------
        ' 金額 or 額印表示区分＝1（金額表示対象）
        If gyosekiHyokaInputData.HyojiKingaku = 1 Then
            '残高・予算データが取得できなかった場合、残高、累計額、予算額に関する値は"-"を表示する。
            If syoriBumonGokeiZandakaRow Is Nothing OrElse _
                syoriBumonGokeiZandakaRow.Length = 0 Then
                ' With HyojiKingaku = 1, the month and cumulative columns come from the department
                ' total balance row. When none was found, pos picks which column pair to null: pos
                ' 0 maps to pair 1 and pos 5 to pair 6, and any other pos changes nothing. As in
                ' the other methods, syoriChohyoOrderExRow(0) must exist with a non-null SeifuKbn.
                Select Case pos '要素番目
                    Case 0
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
                    ' pos 1 nulls pair 2; the later cases continue the same pos + 1 mapping.
                    Case 1
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku2Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku2Null()
                    Case 2
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku3Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku3Null()
                    Case 3
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku4Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku4Null()
                    Case 4
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku5Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku5Null()
                    Case 5
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku6Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku6Null()
                End Select
            Else
                ' Each case writes the same two values into its own pair: HasseiGaku of month
                ' tsukisu into TogetsuKingakuN, and Zandaka of month tsukisu into RuikeiKingakuN,
                ' both times the SeifuKbn sign. The cumulative value is a stored balance read for
                ' that month, not a sum built here as in the budget branch below.
                Select Case pos '要素番目
                    ' Example: pos 0, tsukisu 4, HasseiGaku 50 and Zandaka 400 for month 4,
                    ' SeifuKbn "M" gives TogetsuKingaku1 = -50 and RuikeiKingaku1 = -400.
                    Case 0
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                    ' pos 1 fills pair 2 with the same two reads from the same first balance row
                    ' and month as pos 0.
                    Case 1
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku2 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                    Case 2
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku3 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                    ' pos 3 fills pair 4; only the target columns differ between cases, so a
                    ' change to the reads must be repeated in all six.
                    Case 3
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku4 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku

                    Case 4
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku5 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku

                    ' pos 5 is the last case; a pos above 5 or below 0 matches nothing and leaves
                    ' every amount column as it was.
                    Case 5
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku6 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "Zandaka", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                End Select
            End If

        Else

            '残高・予算データが取得できなかった場合、残高、累計額、予算額に関する値は"-"を表示する。
            If syoriBumonGokeiKamokuYosanRow Is Nothing OrElse _
                syoriBumonGokeiKamokuYosanRow.Length = 0 Then
                ' Any HyojiKingaku other than 1 fills the same column pairs from the department
                ' total budget row instead of balances. A missing budget row nulls pair pos + 1,
                ' mirroring the balance branch.
                Select Case pos '要素番目
                    Case 0
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
                    Case 1
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku2Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku2Null()
                    Case 2
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku3Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku3Null()
                    Case 3
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku4Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku4Null()
                    Case 4
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku5Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku5Null()
                    Case 5
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku6Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku6Null()
                End Select
            Else
                ' Each case puts month tsukisu's YosanGaku into TogetsuKingakuN. It then fills
                ' RuikeiKingakuN with the annual NenYosanGaku at year-end, or with the sum of
                ' months 1 to tsukisu otherwise. Unlike SetZenSyaMeisaiE2Data, the month column is
                ' not set to 0 when tsukisu = 13: month 13 is passed straight to
                ' GetKingakuFromBumonGokeiKamokuYosan.
                Select Case pos '要素番目
                    Case 0
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = _
                                Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", _
                                                            syoriBumonGokeiKamokuYosanRow(0), _
                                                            False) * bumonGokeiKamokuYosanGaku

                        '月数＝13（本決算）の場合
                        If tsukisu = 13 Then
                            '累計発生額取得
                            bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = _
                                  Me.GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", _
                                                            syoriBumonGokeiKamokuYosanRow(0), _
                                                            False) * bumonGokeiKamokuYosanGaku
                        Else
                            '累計発生額取得
                            For i As Integer = 1 To tsukisu
                                ' No reset precedes this loop, so the sum is accumulated onto
                                ' whatever RuikeiKingaku1 holds when the method runs. Example:
                                ' starting at 0, tsukisu 2 with budgets 10 and 20 and SeifuKbn
                                ' other than "M" yields 30.
                                bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = _
                                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 + _
                                      Me.GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", _
                                                            syoriBumonGokeiKamokuYosanRow(0), _
                                                            False) * bumonGokeiKamokuYosanGaku
                            Next
                        End If

                    ' pos 1 repeats the pos 0 logic against TogetsuKingaku2 and RuikeiKingaku2.
                    Case 1
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku2 = _
                                Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku

                        '月数＝13（本決算）の場合
                        If tsukisu = 13 Then
                            '累計発生額取得
                            bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 = _
                                  Me.GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                        Else
                            '累計発生額取得
                            For i As Integer = 1 To tsukisu
                                ' Accumulates onto the current RuikeiKingaku2 in the same way as
                                ' the pair 1 loop.
                                bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 = _
                                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 + _
                                      Me.GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                            Next
                        End If
                    ' pos 2 targets pair 3 with the same month read and year-end choice.
                    Case 2
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku3 = _
                                Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku

                        '月数＝13（本決算）の場合
                        If tsukisu = 13 Then
                            '累計発生額取得
                            bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 = _
                                  Me.GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                        Else
                            '累計発生額取得
                            For i As Integer = 1 To tsukisu
                                ' Same running sum for pair 3, built on the column's existing
                                ' value.
                                bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 = _
                                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 + _
                                      Me.GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                            Next
                        End If

                    ' pos 3 targets pair 4.
                    Case 3
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku4 = _
                                Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku

                        '月数＝13（本決算）の場合
                        If tsukisu = 13 Then
                            '累計発生額取得
                            bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 = _
                                  Me.GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                        Else
                            '累計発生額取得
                            For i As Integer = 1 To tsukisu
                                ' Running sum for pair 4, built on the column's existing value.
                                bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 = _
                                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 + _
                                      Me.GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                            Next
                        End If

                    ' pos 4 targets pair 5.
                    Case 4
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku5 = _
                                Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku

                        '月数＝13（本決算）の場合
                        If tsukisu = 13 Then
                            '累計発生額取得
                            bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 = _
                                  Me.GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                        Else
                            '累計発生額取得
                            For i As Integer = 1 To tsukisu
                                ' Running sum for pair 5, built on the column's existing value.
                                bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 = _
                                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 + _
                                      Me.GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                            Next
                        End If

                    ' pos 5 targets pair 6, the last pair this method can write.
                    Case 5
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku6 = _
                                Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku

                        '月数＝13（本決算）の場合
                        If tsukisu = 13 Then
                            '累計発生額取得
                            bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 = _
                                  Me.GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                        Else
                            '累計発生額取得
                            For i As Integer = 1 To tsukisu
                                ' Running sum for pair 6, built on the column's existing value.
                                bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 = _
                                    bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 + _
                                      Me.GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                            Next
                        End If

                End Select
            End If
        End If


        '------------------------------------------------------------------
        ' 月数と表示区分の額を、各項目に設定（額印表示対象）
        '------------------------------------------------------------------
        ' 額印表示区分＝1（金額表示対象）
        If gyosekiHyokaInputData.HyojiKingaku = 1 Then

            '残高・予算データが取得できなかった場合、残高、累計額、予算額に関する値は"-"を表示する。
            If syoriBumonGokeiKamokuYosanRow Is Nothing OrElse _
                syoriBumonGokeiKamokuYosanRow.Length = 0 Then
                ' The Kigo pass runs only when HyojiKingaku = 1, after the amount columns have
                ' been filled from balances. It takes its figure from the budget rows, and with no
                ' budget row KigoN for pos + 1 is nulled. For any other HyojiKingaku the Kigo
                ' columns are left as they were.
                Select Case pos '要素番目
                    Case 0
                        bumonGyosekiHyokaOutputMeisaiRow.SetKigo1Null()
                    Case 1
                        bumonGyosekiHyokaOutputMeisaiRow.SetKigo2Null()
                    Case 2
                        ' pos 2 clears Kigo3; the same pos + 1 mapping used for the amount columns
                        ' applies here.
                        bumonGyosekiHyokaOutputMeisaiRow.SetKigo3Null()
                    Case 3
                        bumonGyosekiHyokaOutputMeisaiRow.SetKigo4Null()
                    Case 4
                        bumonGyosekiHyokaOutputMeisaiRow.SetKigo5Null()
                    Case 5
                        ' pos outside 0 to 5 leaves every Kigo column untouched.
                        bumonGyosekiHyokaOutputMeisaiRow.SetKigo6Null()
                End Select
            Else

                '月数＝13（本決算）の場合
                If tsukisu = 13 Then
                    ' At year-end, the sign-adjusted annual budget is handed to SetKigo together
                    ' with pos. The row SetKigo returns replaces the local reference and is the
                    ' one returned at the end.
                    bumonGyosekiHyokaOutputMeisaiRow = Me.SetKigo(bumonGyosekiHyokaOutputMeisaiRow, _
                                                      Me.GetKingakuFromBumonGokeiKamokuYosan(0, "NenYosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku, pos)

                Else
                    '累計発生額取得
                    Dim KigoRuikeiKingaku As Decimal = 0
                    ' The cumulative budget is built in a fresh local that starts at 0, so unlike
                    ' the RuikeiKingakuN loops it does not depend on the row's prior contents.
                    ' Example: tsukisu 3, monthly budgets 100, 100 and 100, SeifuKbn "M" means
                    ' SetKigo receives -300.
                    For i As Integer = 1 To tsukisu
                        ' Every month is sign-adjusted before it is added, matching the year-end
                        ' branch, so both branches hand SetKigo a value with the same sign
                        ' convention.
                        KigoRuikeiKingaku = KigoRuikeiKingaku + _
                              Me.GetKingakuFromBumonGokeiKamokuYosan(i, "YosanGaku", _
                                                        syoriBumonGokeiKamokuYosanRow(0), _
                                                        False) * bumonGokeiKamokuYosanGaku
                    Next
                    ' Passes the completed cumulative budget and pos to SetKigo and keeps the row
                    ' it returns.
                    bumonGyosekiHyokaOutputMeisaiRow = Me.SetKigo(bumonGyosekiHyokaOutputMeisaiRow, _
                                                                  KigoRuikeiKingaku, pos)
                End If
            End If
        End If

        ' Returns the row as reassigned by SetKigo when the Kigo pass ran with budget data, and
        ' otherwise the row that was passed in.
        Return bumonGyosekiHyokaOutputMeisaiRow
    End Function

    '----------------------------------------------------------------------
    ' 明細データセットデータ設定処理（E4)
    '----------------------------------------------------------------------
    Private Function SetMeisaiEData(ByVal tsukisu As Integer, _
                                    ByVal pos As Integer, _
                                    ByVal gyosekiHyokaInputData As ZaiBmGyosekiHyokaInputData, _
                                    ByVal syoriChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                    ByVal syoriBumonGokeiZandakaRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow, _
                                    ByVal syoriBumonGokeiKamokuYosanRow() As Zai.Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                                    ByVal bumonGyosekiHyokaOutputMeisaiRow As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow) As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow
        '------------------------------------------------------------------
        '帳票発注情報のマイナス設定
        '------------------------------------------------------------------
        Dim bumonGokeiKamokuYosanGaku As Decimal = 1
        ' 政府区分＝「M」の場合
        If syoriChohyoOrderExRow(0).SeifuKbn.Equals("M") Then
            ' 作表金額にマイナスを掛ける
            bumonGokeiKamokuYosanGaku = bumonGokeiKamokuYosanGaku * (-1)
        End If
        '------------------------------------------------------------------
        ' 月数と表示区分の額を、各項目に設定（金額表示対象）
        '------------------------------------------------------------------
        ' 金額 or 額印表示区分＝1（金額表示対象）
        If gyosekiHyokaInputData.HyojiKingaku = 1 Then
            '残高・予算データが取得できなかった場合、残高、累計額、予算額に関する値は"-"を表示する。
            If syoriBumonGokeiZandakaRow Is Nothing OrElse _
                syoriBumonGokeiZandakaRow.Length = 0 Then
                ' Same layout as SetMeisaiData, but only HyojiKingaku = 1 touches the amount
                ' columns here. For any other value TogetsuKingakuN and RuikeiKingakuN keep what
                ' they held and no budget row is consulted. With no balance row, pair pos + 1 is
                ' nulled.
                Select Case pos '要素番目
                    Case 0
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku1Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku1Null()
                    Case 1
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku2Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku2Null()
                    Case 2
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku3Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku3Null()
                    ' pos 3 nulls pair 4, and the mapping continues up to pos 5.
                    Case 3
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku4Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku4Null()
                    Case 4
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku5Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku5Null()
                    Case 5
                        bumonGyosekiHyokaOutputMeisaiRow.SetTogetsuKingaku6Null()
                        bumonGyosekiHyokaOutputMeisaiRow.SetRuikeiKingaku6Null()
                End Select
            Else
                ' Reads HaifuHasseiGaku and HaifuRuikeiGaku for month tsukisu in place of
                ' HasseiGaku and Zandaka, each times the SeifuKbn sign; that field choice is the
                ' only difference from the balance branch of SetMeisaiData.
                Select Case pos '要素番目
                    ' Example: pos 0, tsukisu 6, HaifuHasseiGaku 80 and HaifuRuikeiGaku 500 for
                    ' month 6, SeifuKbn other than "M" gives TogetsuKingaku1 = 80 and
                    ' RuikeiKingaku1 = 500.
                    Case 0
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku1 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku

                    ' pos 1 writes pair 2 from the same first balance row and month.
                    Case 1
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku2 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku

                    Case 2
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku3 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku

                    ' pos 3 writes pair 4; the six cases differ only in their target columns.
                    Case 3
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku4 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku

                    Case 4
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku5 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku

                    ' pos 5 writes pair 6; any other pos leaves the amount columns unchanged.
                    Case 5
                        '金額取得
                        bumonGyosekiHyokaOutputMeisaiRow.TogetsuKingaku6 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuHasseiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                        '累計発生額取得
                        bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 = _
                         Me.GetKingakuFromBumonGokeiZandaka(tsukisu, "HaifuRuikeiGaku", _
                                                            syoriBumonGokeiZandakaRow(0)) * bumonGokeiKamokuYosanGaku
                End Select
            End If
        End If


        '------------------------------------------------------------------
        ' 月数と表示区分の額を、各項目に設定（額印表示対象）
        '------------------------------------------------------------------
        Select Case pos '要素番目
            ' KigoN for pos + 1 is nulled unconditionally, whatever HyojiKingaku is and whether
            ' any data was found, so rows filled by this method never carry a mark in that
            ' position.
            Case 0
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo1Null()
            Case 1
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo2Null()
            Case 2
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo3Null()
            Case 3
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo4Null()
            Case 4
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo5Null()
            Case 5
                bumonGyosekiHyokaOutputMeisaiRow.SetKigo6Null()
        End Select

        ' The row passed in is returned after in-place updates; no SetKigo call can replace it in
        ' this method.
        Return bumonGyosekiHyokaOutputMeisaiRow
    End Function

End Class
