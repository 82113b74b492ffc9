' Builds the one-row sales plan detail for the management report and decides whether the report
' has any non-zero data to output. SetKeieiUriageKeikakuMeisai reads class-level state
' (tokiJunUriage, zenkiJunUriage and kessanAriNashi) together with its arguments, so those members
' must be filled before it is called. It fills a new row, adds it to the table, then rounds the
' stored amounts. GetOutputDataFlg scans seven arrays of detail datasets and returns True at the
' first non-zero amount it meets, or False if there is none.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess

Partial Public Class ZaiKbKeieiNaiyoShirabeOutputCreateLogic
    Inherits BusinessLogicBase


    Private Sub SetKeieiUriageKeikakuMeisai(ByVal uriageKeikakuMeisai As CZaiKeieiUriageKeikakuMeisaiData,
                                                   ByVal rowBasicinfo As ZaiBasicInfoData.M_ZaiBasicInfoRow,
                                                    ByVal hitsuyoUriageMeisai As CZaiKeieiHitsuyoUriageMeisaiData,
                                                    ByVal tsukisuData As CZaiTsukisuData,
                                                    ByVal shoriTsuki As Integer)

        Dim drUriageKeikakuMeisai As CZaiKeieiUriageKeikakuMeisaiData.C_ZaiKeieiUriageKeikakuMeisaiRow
        drUriageKeikakuMeisai = uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai.NewC_ZaiKeieiUriageKeikakuMeisaiRow
        Dim drTsukisu() As CZaiTsukisuData.C_ZaiTsukisuRow

        ' A basic-info target of zero means no target was entered, so the first required-sales
        ' row's HitsuyoUriage is used instead. That fallback assumes hitsuyoUriageMeisai holds at
        ' least one row.
        If rowBasicinfo.TokiUriageMokuhyoGaku = 0 Then
            drUriageKeikakuMeisai.NMokuhyoGaku = hitsuyoUriageMeisai.C_ZaiKeieiHitsuyoUriageMeisai(0).HitsuyoUriage
        Else
            ' Basic-info amounts are in yen while the report works in thousands, e.g. 12,000,000
            ' becomes 12,000.
            drUriageKeikakuMeisai.NMokuhyoGaku = rowBasicinfo.TokiUriageMokuhyoGaku / 1000
        End If

        If tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            ' The column name is built from the processing month plus the kessanAriNashi suffix,
            ' so shoriTsuki 6 reads Zandaka6 followed by that suffix. If tokiJunUriage has no
            ' rows, RuikeiGaku is left unassigned.
            drUriageKeikakuMeisai.RuikeiGaku = NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) / 1000
        End If

        If drUriageKeikakuMeisai.MokuhyoGaku <> 0 Then
            ' Achievement rate as a percentage, e.g. RuikeiGaku 6,000 against MokuhyoGaku 12,000
            ' gives 50. The zero check avoids dividing by an empty target.
            drUriageKeikakuMeisai.Tasseiritsu = (drUriageKeikakuMeisai.RuikeiGaku * 100) / drUriageKeikakuMeisai.MokuhyoGaku
        End If

        ' A target for the remaining months and a full-year projection only make sense while
        ' months remain, so month 12 and later (including 13) set both to zero.
        If shoriTsuki <= 11 Then

            If drUriageKeikakuMeisai.MokuhyoGaku <= drUriageKeikakuMeisai.RuikeiGaku Then
                drUriageKeikakuMeisai.MokuhyoUriage = 0
            Else
                ' The remaining gap is spread evenly over the months left. For example, a target
                ' of 12,000, a cumulative figure of 8,000 and shoriTsuki 8 give 4,000 / 4 = 1,000
                ' per month. Because shoriTsuki is at most 11 here, the divisor is at least 1.
                drUriageKeikakuMeisai.MokuhyoUriage = (drUriageKeikakuMeisai.MokuhyoGaku _
                - drUriageKeikakuMeisai.RuikeiGaku) / (12 - shoriTsuki)
            End If

            ' The projection needs both years' rows and a non-zero prior-year cumulative figure
            ' for the same month, because that figure is the divisor on the next line.
            If tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso zenkiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 AndAlso NDec(zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) <> 0 Then
                ' This scales last year's full-year total (Zandaka13) by this year's progress
                ' ratio. For example, a prior full year of 120,000,000, a prior month-6 cumulative
                ' of 60,000,000 and a current month-6 cumulative of 66,000,000 give 132,000,000,
                ' stored as 132,000.
                drUriageKeikakuMeisai.Mikomigaku = ((NDec(zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) * NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) / NDec(zenkiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString & kessanAriNashi))) / 1000
            End If
        Else
            drUriageKeikakuMeisai.MokuhyoUriage = 0
            drUriageKeikakuMeisai.Mikomigaku = 0
        End If

        Dim daTsukisu As New DateUtil

        For i As Integer = 1 To 12
            ' tsukisuData must hold a Kikbn 1 row for every month from 1 to 12. Otherwise
            ' drTsukisu(0) has nothing to index.
            drTsukisu = tsukisuData.C_ZaiTsukisu.Select("Kikbn = 1 AND Tsukisu = " & i.ToString)

            ' Months flagged as not valid get blank era and year, and zero amounts, so the report
            ' shows an empty column.
            If Not drTsukisu(0).YukoKbn Then
                drUriageKeikakuMeisai("UriageEra" & i.ToString) = String.Empty
                drUriageKeikakuMeisai("UriageNen" & i.ToString) = 0
                drUriageKeikakuMeisai("UriageTsuki" & i.ToString) = 0
                drUriageKeikakuMeisai("TsukiUriageKingaku" & i.ToString) = 0D
                drUriageKeikakuMeisai("RuikeiKingaku" & i.ToString) = 0D
            Else
                ' Each column's era, year and month labels come from the period end date KikanTo.
                Dim wareki As JapaneseEra = daTsukisu.ToJapaneseEra(drTsukisu(0).KikanTo)
                drUriageKeikakuMeisai("UriageEra" & i.ToString) = wareki.Era
                drUriageKeikakuMeisai("UriageNen" & i.ToString) = wareki.Year
                drUriageKeikakuMeisai("UriageTsuki" & i.ToString) = wareki.Month

                ' Month 12 is handled separately because processing month 13 has to be folded into
                ' it.
                If i <> 12 Then
                    ' Months after the processing month are zeroed rather than read, so future
                    ' columns stay empty. If tokiJunUriage has no rows, past months are left
                    ' unassigned.
                    If i <= shoriTsuki Then

                        If tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                            drUriageKeikakuMeisai("TsukiUriageKingaku" & i.ToString) = NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("HasseiGaku" & i.ToString & kessanAriNashi)) / 1000
                            drUriageKeikakuMeisai("RuikeiKingaku" & i.ToString) = NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & i.ToString & kessanAriNashi)) / 1000
                        End If
                    Else
                        drUriageKeikakuMeisai("TsukiUriageKingaku" & i.ToString) = 0D
                        drUriageKeikakuMeisai("RuikeiKingaku" & i.ToString) = 0D
                    End If
                Else

                    If shoriTsuki < 12 Then
                        drUriageKeikakuMeisai.TsukiUriageKingaku12 = 0
                        drUriageKeikakuMeisai.RuikeiKingaku12 = 0
                    Else

                        If tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
                            ' At month 12, the month-12 figures are taken as they are.
                            If shoriTsuki = 12 Then
                                drUriageKeikakuMeisai.TsukiUriageKingaku12 = NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("HasseiGaku12" & kessanAriNashi)) / 1000
                                drUriageKeikakuMeisai.RuikeiKingaku12 = NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka12" & kessanAriNashi)) / 1000
                            ElseIf shoriTsuki = 13 Then
                                drUriageKeikakuMeisai.TsukiUriageKingaku12 = (NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("HasseiGaku12" & kessanAriNashi)) + NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("HasseiGaku13" & kessanAriNashi))) / 1000
                                drUriageKeikakuMeisai.RuikeiKingaku12 = NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) / 1000
                            End If
                        End If
                    End If
                End If
            End If
        Next

        If tokiJunUriage.C_ZaiGokeiKamokuZandaka.Count <> 0 Then
            If shoriTsuki < 13 Then
                ' The average monthly sales figure is the cumulative figure divided by the months
                ' elapsed. For example, a Zandaka6 of 60,000,000 over 6 months gives 10,000.
                drUriageKeikakuMeisai.HeikinUriage = (NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka" & shoriTsuki.ToString & kessanAriNashi)) / shoriTsuki) / 1000
            Else
                ' For month 13, the full-year total is averaged over 12 months, not 13.
                drUriageKeikakuMeisai.HeikinUriage = (NDec(tokiJunUriage.C_ZaiGokeiKamokuZandaka(0)("Zandaka13" & kessanAriNashi)) / 12) / 1000
            End If
        End If

        ' After the add, the code reads the row back as index 0, which assumes the table was empty
        ' on entry.
        uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai.AddC_ZaiKeieiUriageKeikakuMeisaiRow(drUriageKeikakuMeisai)

        ' Rounding happens only after all calculations, so the derived values (rate, per-month
        ' target and projection) use unrounded inputs. Tasseiritsu keeps 2 decimal places and the
        ' amounts keep none.
        uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).MokuhyoGaku = Math.RoundDown(uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).MokuhyoGaku, 0)
        uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).RuikeiGaku = Math.RoundDown(uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).RuikeiGaku, 0)
        uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).Tasseiritsu = Math.RoundDown(uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).Tasseiritsu, 2)
        uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).MokuhyoUriage = Math.RoundDown(uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).MokuhyoUriage, 0)
        uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).Mikomigaku = Math.RoundDown(uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).Mikomigaku, 0)
        For i As Integer = 1 To 12
            ' The monthly columns are read through NDec before rounding, since they are accessed
            ' by name as untyped values.
            uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0)("TsukiUriageKingaku" & i.ToString) = Math.RoundDown(NDec(uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0)("TsukiUriageKingaku" & i.ToString)), 0)
            uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0)("RuikeiKingaku" & i.ToString) = Math.RoundDown(NDec(uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0)("RuikeiKingaku" & i.ToString)), 0)
        Next
        uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).HeikinUriage = Math.RoundDown(uriageKeikakuMeisai.C_ZaiKeieiUriageKeikakuMeisai(0).HeikinUriage, 0)
    End Sub

    ''' <summary>
    ''' The seven arrays are checked in a fixed order and the method returns on the first hit, so
    ''' the order only affects how early it exits. Empty arrays or tables skip their loops, and the
    ''' method returns False when nothing is non-zero.
    ''' </summary>
    Private Function GetOutputDataFlg(seisanseiMeisai As CZaiKeieiSeisanseiMeisaiData(),
                           zaimuNaiyoMeisai As CZaiKeieiZaimuNaiyoMeisaiData(),
                           katsudoShuekiMeisai As CZaiKeieiKatsudoShuekiMeisaiData(),
                           shikinguriMeisai As CZaiKeieiShikinguriMeisaiData(),
                           taishakuTaishoMeisai As CZaiKeieiTaishakuTaishoMeisaiData(),
                           sonekiBunkitenMeisai As CZaiKeieiSonnekiBunkitenMeisaiData(),
                           hitsuyoUriageMeisai As CZaiKeieiHitsuyoUriageMeisaiData()) As Boolean


        '生産性指標
        For idxMokujiKbn As Integer = 0 To seisanseiMeisai.Length - 1
            ' A productivity row counts if either the current-month or the prior-year amount is
            ' non-zero.
            For idxSeisanseiShihyoKamoku As Integer = 0 To seisanseiMeisai(idxMokujiKbn).C_ZaiKeieiSeisanseiMeisai.Count - 1
                If seisanseiMeisai(idxMokujiKbn).C_ZaiKeieiSeisanseiMeisai(idxSeisanseiShihyoKamoku).TogetsuKingaku <> 0 _
                   OrElse seisanseiMeisai(idxMokujiKbn).C_ZaiKeieiSeisanseiMeisai(idxSeisanseiShihyoKamoku).ZennenKingaku <> 0 Then
                    Return True
                End If
            Next
        Next

        '財務内容
        For idxZaimuNaiyoKamoku1 As Integer = 0 To zaimuNaiyoMeisai.Length - 1
            For idxZaimuNaiyoKamoku2 As Integer = 0 To zaimuNaiyoMeisai(idxZaimuNaiyoKamoku1).C_ZaiKeieiZaimuNaiyoMeisai.Count - 1
                ' These two amounts go through NDec before the comparison, unlike the other
                ' sections, which compare their typed columns directly.
                If NDec(zaimuNaiyoMeisai(idxZaimuNaiyoKamoku1).C_ZaiKeieiZaimuNaiyoMeisai(idxZaimuNaiyoKamoku2).TogetsuKingaku) <> 0 _
                   OrElse NDec(zaimuNaiyoMeisai(idxZaimuNaiyoKamoku1).C_ZaiKeieiZaimuNaiyoMeisai(idxZaimuNaiyoKamoku2).ZenkimatsuKingaku) <> 0 Then
                    Return True
                End If
            Next
        Next

        '活動収益
        For idxEigyoShuniKbn As Integer = 0 To katsudoShuekiMeisai.Length - 1
            For idxEigyoShuhinHinmoku As Integer = 0 To katsudoShuekiMeisai(idxEigyoShuniKbn).C_ZaiKeieiKatsudoShuekiMeisai.Count - 1
                ' An activity-revenue row counts if either its current-month or its
                ' prior-period-end analysis value is non-zero.
                If katsudoShuekiMeisai(idxEigyoShuniKbn).C_ZaiKeieiKatsudoShuekiMeisai(idxEigyoShuhinHinmoku).TogetsuBunseki <> 0 _
                   OrElse katsudoShuekiMeisai(idxEigyoShuniKbn).C_ZaiKeieiKatsudoShuekiMeisai(idxEigyoShuhinHinmoku).ZenkimatsuBunseki <> 0 Then
                    Return True
                End If
            Next
        Next

        '資金繰り
        For idxShikinguriKbn As Integer = 0 To shikinguriMeisai.Length - 1
            For idxShikinguriShain As Integer = 0 To shikinguriMeisai(idxShikinguriKbn).C_ZaiKeieiShikinguriMeisai.Count - 1
                ' A cash-flow row counts if either GenYokin or Tegata is non-zero.
                If shikinguriMeisai(idxShikinguriKbn).C_ZaiKeieiShikinguriMeisai(idxShikinguriShain).GenYokin <> 0 _
                   OrElse shikinguriMeisai(idxShikinguriKbn).C_ZaiKeieiShikinguriMeisai(idxShikinguriShain).Tegata <> 0 Then
                    Return True
                End If
            Next
        Next

        '貸借対照
        For idxTaishakuKbn As Integer = 0 To taishakuTaishoMeisai.Length - 1
            For idxTaishakuShain As Integer = 0 To taishakuTaishoMeisai(idxTaishakuKbn).C_ZaiKeieiTaishakuTaishoMeisai.Count - 1
                ' A balance-sheet row has a single amount to test.
                If taishakuTaishoMeisai(idxTaishakuKbn).C_ZaiKeieiTaishakuTaishoMeisai(idxTaishakuShain).Kingaku <> 0 Then
                    Return True
                End If
            Next
        Next

        '損益分岐点
        For idxEigyoKbn As Integer = 0 To sonekiBunkitenMeisai.Length - 1
            For idxSonekiBunkiten As Integer = 0 To sonekiBunkitenMeisai(idxEigyoKbn).C_ZaiKeieiSonnekiBunkitenMeisai.Count - 1
                ' A non-zero Uriagedaka is enough on its own. Otherwise the row still counts when
                ' Koteihi1 or Hendohi1 is non-zero.
                If sonekiBunkitenMeisai(idxEigyoKbn).C_ZaiKeieiSonnekiBunkitenMeisai(idxSonekiBunkiten).Uriagedaka = 0 Then
                    If sonekiBunkitenMeisai(idxEigyoKbn).C_ZaiKeieiSonnekiBunkitenMeisai(idxSonekiBunkiten).Koteihi1 <> 0 _
                   OrElse sonekiBunkitenMeisai(idxEigyoKbn).C_ZaiKeieiSonnekiBunkitenMeisai(idxSonekiBunkiten).Hendohi1 <> 0 Then
                        Return True
                    End If
                Else
                    Return True
                End If
            Next
        Next

        '必要売上
        For idxEigyoKeikaku As Integer = 0 To hitsuyoUriageMeisai.Length - 1
            For idxRieki As Integer = 0 To hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai.Count - 1
                ' A non-zero first amount returns at once. Otherwise any of amounts 2 through 12
                ' being non-zero makes the row count.
                If hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku1 = 0 Then
                    If hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku2 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku3 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku4 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku5 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku6 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku7 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku8 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku9 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku10 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku11 <> 0 _
                        OrElse hitsuyoUriageMeisai(idxEigyoKeikaku).C_ZaiKeieiHitsuyoUriageMeisai(idxRieki).RiekiUriageKingaku12 <> 0 Then
                        Return True
                    End If
                Else
                    Return True
                End If
            Next
        Next

        ' This is reached only when every section held no non-zero values, including when all the
        ' arrays were empty.
        Return False
    End Function

End Class
