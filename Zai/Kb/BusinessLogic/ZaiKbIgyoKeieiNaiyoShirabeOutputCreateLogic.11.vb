' Builds twelve analysis detail rows, with KomokuNumber 1 to 12, for one month number (tsukisu,
' where 13 selects the year-end Zandaka13 columns) and appends them to the data set passed in. It
' first sums headcounts for three periods (toki, zenki, zenzenki) from the headcount table. For
' items 1 to 4 it turns period amounts into per-head values in thousands and compares the periods
' as percentages. Items 5 to 12 instead carry financial ratios built from balance rows. Every
' source row array, outputStyleDataRow, tokiZenshaNinzuDataRow and isOutputFlag are class fields
' that must be filled before the call. Each column name read gets the same suffix, chosen once
' from the output style.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Imports Jalnorex.Ixvorio.Zai.Kb
Imports Jalnorex.Ixvorio.Zai.Kb.DataAccess
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

Partial Public Class ZaiKbIgyoKeieiNaiyoShirabeOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase


    ''' <summary>
    ''' 医業経営分析明細データ作成
    ''' </summary>
    Private Function SetIgyoKeieiBunsekiMeisaiData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal tsukisu As Integer, ByVal igyoKeieiBunsekiMeisaiData As CZaiIgyoKeieiBunsekiMeisaiData) As CZaiIgyoKeieiBunsekiMeisaiData
        ' Holds the unrounded toki per-head values for items 1 to 4, in thousands. Entries 5 to 12
        ' are forced to 0 in the main loop. These unrounded values, not the rounded KeieiKingaku,
        ' feed the KeieiTaihi percentages and the final isOutputFlag scan.
        Dim tokiUriageHbiritoArray(12) As Decimal
        ' Holds the unrounded KeieiZenTaihi values for each item. For items 1 to 4 this is zenki
        ' against zenzenki; for 5 to 12 it is a ratio built from zenki Zandaka13 columns.
        Dim zenkiUriageHbiritoArray(12) As Decimal
        ' Despite its name, this array receives the zenki per-head values for items 1 to 4, which
        ' become KeieiZenKingaku. It is also the divisor for the KeieiTaihi of those items.
        ' Entries 5 to 12 stay 0 because no branch writes a nonzero value to them.
        Dim tokiTaishogaiHbiritoArray(12) As Decimal
        ' Holds the unrounded KeieiTaihi value for each item. For items 1 to 4 this is toki
        ' against zenki; for 5 to 12 it is a ratio built from toki columns at month tsukisu.
        Dim zenkiTaishogaiHbiritoArray(12) As Decimal
        ' Headcount divisor for the toki per-head values. When it is 0, KeieiKingaku is 0 for
        ' every item and no division by headcount happens.
        Dim tokiTaiinSu As Decimal
        Dim zenkiTaiinSu As Decimal
        Dim zenzenkiTaiinSu As Decimal

        ' A fresh row is created for each item inside the loop. It stays detached until it is
        ' added at the end of that iteration.
        Dim igyoKeieiBunsekiMeisaiRow As CZaiIgyoKeieiBunsekiMeisaiData.C_ZaiIgyoKeieiBunsekiMeisaiRow

        ' Suffix appended to every Zandaka and HasseiGaku column name read in this method. This
        ' lets one set of rows serve both the with-settlement and without-settlement column
        ' variants.
        Dim screenFlag As String

        ' The same loop variable drives the zenzenki precalculation over items 1 to 4 and then the
        ' row loop over items 1 to 12.
        Dim komokuNo As Integer

        ' Indexes 1 to 4 hold the per-head values of the zenzenki rows divided by zenzenkiTaiinSu, and
        ' index 0 is unused. They are the base for KeieiZenTaihi of items 1 to 4. The twelve-item
        ' arrays above are likewise indexed by item number from 1.
        Dim uriageKingakuTaishohanniKingaku(4) As Decimal

        ' When the output style's KbKeieiShirabeKessanShiwakeKbn is false, the suffix
        ' "KessanNashi" is used. For example, tsukisu 5 then reads HasseiGaku5KessanNashi instead
        ' of HasseiGaku5. When it is true, the plain column names are read.
        If Not outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn Then
            screenFlag = "KessanNashi"
        ElseIf outputStyleDataRow.KbKeieiShirabeKessanShiwakeKbn Then
            screenFlag = ""
        End If

        '前月現在人数取得
        tokiZenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '1' AND SetteiKbn = '0'"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        ' A period's headcount is the sum of the three SetteiKbn rows ('0', '1', '2') for its
        ' Kikbn, read from column Tsuki<tsukisu>; when tsukisu is 13 that column is Tsuki13. A
        ' missing row counts as 0, and only the first matching row is read. Kikbn '1' feeds
        ' tokiTaiinSu, '2' feeds zenkiTaiinSu and '3' feeds zenzenkiTaiinSu.
        Dim taiinSuSettei0 As Decimal
        ' The three SetteiKbn partial counts are reused for all three periods. Each is reassigned
        ' in both branches of its If, so no count from an earlier period carries over.
        Dim taiinSuSettei1 As Decimal

        ' DataTable.Select returns an empty array when no row matches. This check keeps the (0)
        ' index from throwing and lets the missing count fall back to 0.
        If tokiZenshaNinzuDataRow.Length <> 0 Then
            ' For example, tsukisu 7 reads column Tsuki7 of the first matching row.
            taiinSuSettei0 = NDec(tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            taiinSuSettei0 = 0
        End If

        tokiZenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '1' AND SetteiKbn = '1'"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        If tokiZenshaNinzuDataRow.Length <> 0 Then
            taiinSuSettei1 = NDec(tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            taiinSuSettei1 = 0
        End If

        '前月現在人数取得
        tokiZenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '1' AND SetteiKbn = '2'"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        ' Declared here rather than with the other two partial counts; it is filled the same way
        ' and used in all three period sums.
        Dim taiinSuSettei2 As Decimal

        If tokiZenshaNinzuDataRow.Length <> 0 Then
            taiinSuSettei2 = NDec(tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            taiinSuSettei2 = 0
        End If

        ' For example, SetteiKbn counts of 5, 2 and 1 give tokiTaiinSu 8. This total divides the
        ' toki amounts of items 1 to 4.
        tokiTaiinSu = taiinSuSettei0 + taiinSuSettei1 + taiinSuSettei2

        '前月現在人数取得
        tokiZenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '2' AND SetteiKbn = '0'"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        ' From here the same three partial counts are refilled with Kikbn '2' rows to form the
        ' zenki total.
        If tokiZenshaNinzuDataRow.Length <> 0 Then
            taiinSuSettei0 = NDec(tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            taiinSuSettei0 = 0
        End If

        tokiZenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '2' AND SetteiKbn = '1'"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        If tokiZenshaNinzuDataRow.Length <> 0 Then
            taiinSuSettei1 = NDec(tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            taiinSuSettei1 = 0
        End If

        '前月現在人数取得
        tokiZenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '2' AND SetteiKbn = '2'"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        If tokiZenshaNinzuDataRow.Length <> 0 Then
            taiinSuSettei2 = NDec(tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            taiinSuSettei2 = 0
        End If

        ' Divisor for the zenki per-head values of items 1 to 4. When it is 0, KeieiZenKingaku is
        ' 0 for every item.
        zenkiTaiinSu = taiinSuSettei0 + taiinSuSettei1 + taiinSuSettei2

        '前月現在人数取得
        tokiZenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '3' AND SetteiKbn = '0'"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        ' Kikbn '3' rows are read last. After this block the shared tokiZenshaNinzuDataRow field
        ' is left holding the Kikbn '3', SetteiKbn '2' selection.
        If tokiZenshaNinzuDataRow.Length <> 0 Then
            taiinSuSettei0 = NDec(tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            taiinSuSettei0 = 0
        End If

        '前月現在人数取得
        tokiZenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '3' AND SetteiKbn = '1'"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        If tokiZenshaNinzuDataRow.Length <> 0 Then
            taiinSuSettei1 = NDec(tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            taiinSuSettei1 = 0
        End If

        '前月現在人数取得
        tokiZenshaNinzuDataRow = DirectCast(zenshaNinzuData.M_ZaiZenshaNinzu.Select("Kikbn = '3' AND SetteiKbn = '2'"), Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow())

        If tokiZenshaNinzuDataRow.Length <> 0 Then
            taiinSuSettei2 = NDec(tokiZenshaNinzuDataRow(0)("Tsuki" & tsukisu.ToString()))
        Else
            taiinSuSettei2 = 0
        End If

        ' zenzenkiTaiinSu holds the Kikbn '3' headcount sum and is used only as the divisor for the
        ' zenzenki per-head values.
        zenzenkiTaiinSu = taiinSuSettei0 + taiinSuSettei1 + taiinSuSettei2

        ' Guarding on a zero headcount avoids a DivideByZeroException. Leaving all four bases at 0
        ' then makes KeieiZenTaihi 0 for items 1 to 4, through the zero check further down.
        If zenzenkiTaiinSu <> 0 Then
            ' Only items 1 to 4 get a zenzenki base, because only those items compare per-head
            ' amounts across periods.
            For komokuNo = 1 To 4
                Select Case komokuNo
                    Case 1
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' With tsukisu 13 the column is Zandaka13, a balance; otherwise it is
                            ' HasseiGaku<tsukisu>, the month's amount. For example, HasseiGaku5 of
                            ' 12,000,000 with a headcount of 8 gives 12,000,000 / 8 / 1000 = 1500.
                            uriageKingakuTaishohanniKingaku(komokuNo) = NDec(zenzenkiJunUriageDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) / zenzenkiTaiinSu / 1000
                        Else
                            uriageKingakuTaishohanniKingaku(komokuNo) = NDec(zenzenkiJunUriageDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) / zenzenkiTaiinSu / 1000
                        End If

                    Case 2
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Item 2 is UriageGenka minus five cost rows: ShinryoZairyohi,
                            ' KyushokuZairyohi, IryoKiguBihin, SonotaZairyohi and Itakuhi. For
                            ' example, 9,000,000 - 2,000,000 - 500,000 - 300,000 - 200,000 -
                            ' 1,000,000 = 5,000,000, and 5,000,000 / 4 / 1000 = 1250.
                            uriageKingakuTaishohanniKingaku(komokuNo) = (NDec(zenzenkiUriageGenkaDataRow(0)("Zandaka13" & screenFlag)) _
                                                                         - NDec(zenzenkiRangeIgyoShinryoZairyohiDataRow(0)("Zandaka13" & screenFlag)) _
                                                                         - NDec(zenzenkiRangeIgyoKyushokuZairyohiDataRow(0)("Zandaka13" & screenFlag)) _
                                                                         - NDec(zenzenkiRangeIgyoIryoKiguBihinDataRow(0)("Zandaka13" & screenFlag)) _
                                                                         - NDec(zenzenkiSonotaZairyohiDataRow(0)("Zandaka13" & screenFlag)) _
                                                                         - NDec(zenzenkiRangeIgyoItakuhiDataRow(0)("Zandaka13" & screenFlag))) / zenzenkiTaiinSu / 1000
                        Else
                            uriageKingakuTaishohanniKingaku(komokuNo) = (NDec(zenzenkiUriageGenkaDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                         - NDec(zenzenkiRangeIgyoShinryoZairyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                         - NDec(zenzenkiRangeIgyoKyushokuZairyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                         - NDec(zenzenkiRangeIgyoIryoKiguBihinDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                         - NDec(zenzenkiSonotaZairyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                         - NDec(zenzenkiRangeIgyoItakuhiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag))) / zenzenkiTaiinSu / 1000
                        End If

                    Case 3
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Item 3 is the KeijoSoneki amount per head, in thousands.
                            uriageKingakuTaishohanniKingaku(komokuNo) = NDec(zenzenkiKeijoSonekiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) / zenzenkiTaiinSu / 1000
                        Else
                            uriageKingakuTaishohanniKingaku(komokuNo) = NDec(zenzenkiKeijoSonekiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) / zenzenkiTaiinSu / 1000
                        End If

                    Case 4
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Item 4 is Kyuyohi plus Yakuinhoshu per head. For example, (6,000,000
                            ' + 2,000,000) / 8 / 1000 = 1000.
                            uriageKingakuTaishohanniKingaku(komokuNo) = (NDec(zenzenkiRangeIgyoKyuyohiDataRow(0)("Zandaka13" & screenFlag)) _
                                                                         + NDec(zenzenkiRangeIgyoYakuinhoshuDataRow(0)("Zandaka13" & screenFlag))) _
                                                                         / zenzenkiTaiinSu / 1000
                        Else
                            uriageKingakuTaishohanniKingaku(komokuNo) = (NDec(zenzenkiRangeIgyoKyuyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                         + NDec(zenzenkiRangeIgyoYakuinhoshuDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag))) _
                                                                         / zenzenkiTaiinSu / 1000
                        End If
                End Select
            Next
        Else
            ' Explicit zeros for the no-headcount case. Index 0 is never used.
            uriageKingakuTaishohanniKingaku(1) = 0
            uriageKingakuTaishohanniKingaku(2) = 0
            uriageKingakuTaishohanniKingaku(3) = 0
            uriageKingakuTaishohanniKingaku(4) = 0
        End If

        '業績内訳明細情報単位のData作成
        For komokuNo = 1 To 12
            ' NewRow only creates a row matching the table schema. The row is added to
            ' C_ZaiIgyoKeieiBunsekiMeisai once at the end of the iteration, after all four value
            ' columns are set.
            igyoKeieiBunsekiMeisaiRow = igyoKeieiBunsekiMeisaiData.C_ZaiIgyoKeieiBunsekiMeisai.NewC_ZaiIgyoKeieiBunsekiMeisaiRow()

            ' KomokuNumber runs from 1 to 12, so each call appends exactly twelve rows in item
            ' order.
            igyoKeieiBunsekiMeisaiRow.KomokuNumber = komokuNo

            ' A zero toki headcount sends every item to the Else branch, which writes 0 to both
            ' the array and KeieiKingaku.
            If tokiTaiinSu <> 0 Then
                Select Case komokuNo
                    Case 1
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Same source columns as the zenzenki base, but taken from the toki
                            ' rows and divided by tokiTaiinSu. For example, 12,000,000 / 8 / 1000
                            ' gives 1500.
                            tokiUriageHbiritoArray(komokuNo) = NDec(tokiJunUriageDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) / tokiTaiinSu / 1000
                        Else
                            tokiUriageHbiritoArray(komokuNo) = NDec(tokiJunUriageDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) / tokiTaiinSu / 1000
                        End If

                        ' Only the row column is rounded to 0 digits. The array keeps the full
                        ' value for the KeieiTaihi percentage below.
                        igyoKeieiBunsekiMeisaiRow.KeieiKingaku = Framework.Library.Math.RoundDown(tokiUriageHbiritoArray(komokuNo), 0)

                    Case 2
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Same six-row difference as the zenzenki item 2, read from the toki
                            ' rows. For tsukisu 13 the name built here is also Zandaka13.
                            tokiUriageHbiritoArray(komokuNo) = (NDec(tokiUriageGenkaDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) _
                                                                 - NDec(tokiRangeIgyoShinryoZairyohiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) _
                                                                 - NDec(tokiRangeIgyoKyushokuZairyohiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) _
                                                                 - NDec(tokiRangeIgyoIryoKiguBihinDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) _
                                                                 - NDec(tokiSonotaZairyohiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) _
                                                                 - NDec(tokiRangeIgyoItakuhiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag))) / tokiTaiinSu / 1000
                        Else
                            tokiUriageHbiritoArray(komokuNo) = (NDec(tokiUriageGenkaDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                    - NDec(tokiRangeIgyoShinryoZairyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                    - NDec(tokiRangeIgyoKyushokuZairyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                    - NDec(tokiRangeIgyoIryoKiguBihinDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                    - NDec(tokiSonotaZairyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                    - NDec(tokiRangeIgyoItakuhiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag))) / tokiTaiinSu / 1000
                        End If

                        igyoKeieiBunsekiMeisaiRow.KeieiKingaku = Framework.Library.Math.RoundDown(tokiUriageHbiritoArray(komokuNo), 0)

                    Case 3
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Item 3 is toki KeijoSoneki per head, in thousands.
                            tokiUriageHbiritoArray(komokuNo) = NDec(tokiKeijoSonekiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) / tokiTaiinSu / 1000
                        Else
                            tokiUriageHbiritoArray(komokuNo) = NDec(tokiKeijoSonekiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) / tokiTaiinSu / 1000
                        End If

                        igyoKeieiBunsekiMeisaiRow.KeieiKingaku = Framework.Library.Math.RoundDown(tokiUriageHbiritoArray(komokuNo), 0)

                    Case 4
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Item 4 sums toki Kyuyohi and Yakuinhoshu before dividing by
                            ' headcount and 1000.
                            tokiUriageHbiritoArray(komokuNo) = (NDec(tokiRangeIgyoKyuyohiDataRow(0)("Zandaka13" & screenFlag)) _
                                                                + NDec(tokiRangeIgyoYakuinhoshuDataRow(0)("Zandaka13" & screenFlag))) _
                                                                / tokiTaiinSu / 1000
                        Else
                            tokiUriageHbiritoArray(komokuNo) = (NDec(tokiRangeIgyoKyuyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                + NDec(tokiRangeIgyoYakuinhoshuDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag))) _
                                                                / tokiTaiinSu / 1000
                        End If

                        igyoKeieiBunsekiMeisaiRow.KeieiKingaku = Framework.Library.Math.RoundDown(tokiUriageHbiritoArray(komokuNo), 0)
                    ' Items 5 to 12 leave KeieiKingaku unset here; the next Select sets it to 0.
                    Case Else
                End Select
            Else
                ' Zero headcount gives a zero per-head value. This also keeps the isOutputFlag
                ' scan from counting this item.
                tokiUriageHbiritoArray(komokuNo) = 0
                igyoKeieiBunsekiMeisaiRow.KeieiKingaku = 0
            End If

            ' Items 5 to 12 show no per-head amount, so KeieiKingaku is written as 0 whatever the
            ' headcount.
            Select Case komokuNo
                Case 5, 6, 7, 8, 9, 10, 11, 12
                    tokiUriageHbiritoArray(komokuNo) = 0
                    igyoKeieiBunsekiMeisaiRow.KeieiKingaku = 0
            End Select

            ' Same item 1 to 4 per-head calculation as above, using the zenki rows and
            ' zenkiTaiinSu, with results going to KeieiZenKingaku.
            If zenkiTaiinSu <> 0 Then
                Select Case komokuNo
                    Case 1
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' For example, zenki HasseiGaku5 of 9,600,000 with a headcount of 8
                            ' gives 1200.
                            tokiTaishogaiHbiritoArray(komokuNo) = NDec(zenkiJunUriageDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) / zenkiTaiinSu / 1000
                        Else
                            tokiTaishogaiHbiritoArray(komokuNo) = NDec(zenkiJunUriageDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) / zenkiTaiinSu / 1000
                        End If

                        ' The unrounded zenki value stays in tokiTaishogaiHbiritoArray. There it
                        ' divides the toki value for KeieiTaihi and is divided by the zenzenki
                        ' base for KeieiZenTaihi.
                        igyoKeieiBunsekiMeisaiRow.KeieiZenKingaku = Framework.Library.Math.RoundDown(tokiTaishogaiHbiritoArray(komokuNo), 0)

                    Case 2
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Zenki version of the six-row item 2 difference.
                            tokiTaishogaiHbiritoArray(komokuNo) = (NDec(zenkiUriageGenkaDataRow(0)("Zandaka13" & screenFlag)) _
                                                                    - NDec(zenkiRangeIgyoShinryoZairyohiDataRow(0)("Zandaka13" & screenFlag)) _
                                                                    - NDec(zenkiRangeIgyoKyushokuZairyohiDataRow(0)("Zandaka13" & screenFlag)) _
                                                                    - NDec(zenkiRangeIgyoIryoKiguBihinDataRow(0)("Zandaka13" & screenFlag)) _
                                                                    - NDec(zenkiSonotaZairyohiDataRow(0)("Zandaka13" & screenFlag)) _
                                                                    - NDec(zenkiRangeIgyoItakuhiDataRow(0)("Zandaka13" & screenFlag))) / zenkiTaiinSu / 1000
                        Else
                            tokiTaishogaiHbiritoArray(komokuNo) = (NDec(zenkiUriageGenkaDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                   - NDec(zenkiRangeIgyoShinryoZairyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                   - NDec(zenkiRangeIgyoKyushokuZairyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                   - NDec(zenkiRangeIgyoIryoKiguBihinDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                   - NDec(zenkiSonotaZairyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                   - NDec(zenkiRangeIgyoItakuhiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag))) / zenkiTaiinSu / 1000
                        End If

                        igyoKeieiBunsekiMeisaiRow.KeieiZenKingaku = Framework.Library.Math.RoundDown(tokiTaishogaiHbiritoArray(komokuNo), 0)

                    Case 3
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Zenki KeijoSoneki per head, in thousands.
                            tokiTaishogaiHbiritoArray(komokuNo) = NDec(zenkiKeijoSonekiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) / zenkiTaiinSu / 1000
                        Else
                            tokiTaishogaiHbiritoArray(komokuNo) = NDec(zenkiKeijoSonekiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) / zenkiTaiinSu / 1000
                        End If

                        igyoKeieiBunsekiMeisaiRow.KeieiZenKingaku = Framework.Library.Math.RoundDown(tokiTaishogaiHbiritoArray(komokuNo), 0)

                    Case 4
                        '計上月の値を取得
                        If tsukisu = 13 Then
                            ' Zenki Kyuyohi plus Yakuinhoshu per head, in thousands.
                            tokiTaishogaiHbiritoArray(komokuNo) = (NDec(zenkiRangeIgyoKyuyohiDataRow(0)("Zandaka13" & screenFlag)) _
                                                                   + NDec(zenkiRangeIgyoYakuinhoshuDataRow(0)("Zandaka13" & screenFlag))) _
                                                                   / zenkiTaiinSu / 1000
                        Else
                            tokiTaishogaiHbiritoArray(komokuNo) = (NDec(zenkiRangeIgyoKyuyohiDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag)) _
                                                                   + NDec(zenkiRangeIgyoYakuinhoshuDataRow(0)("HasseiGaku" & tsukisu.ToString() & screenFlag))) _
                                                                   / zenkiTaiinSu / 1000
                        End If

                        igyoKeieiBunsekiMeisaiRow.KeieiZenKingaku = Framework.Library.Math.RoundDown(tokiTaishogaiHbiritoArray(komokuNo), 0)
                    ' Items 5 to 12 leave KeieiZenKingaku unset here; the next Select sets it to
                    ' 0.
                    Case Else
                End Select
            Else
                ' Zero zenki headcount makes the item 1 to 4 divisor 0. The KeieiTaihi zero check
                ' then yields 0 instead of dividing.
                tokiTaishogaiHbiritoArray(komokuNo) = 0
                igyoKeieiBunsekiMeisaiRow.KeieiZenKingaku = 0
            End If

            ' Items 5 to 12 show no prior per-head amount, so KeieiZenKingaku is always 0 for
            ' them.
            Select Case komokuNo
                Case 5, 6, 7, 8, 9, 10, 11, 12
                    igyoKeieiBunsekiMeisaiRow.KeieiZenKingaku = 0
            End Select

            ' KeieiTaihi compares the current figures. For items 1 to 4 it is toki per head as a
            ' percentage of zenki per head; for items 5 to 12 it is a ratio from toki columns at
            ' month tsukisu.
            Select Case komokuNo
                Case 1, 2, 3, 4
                    ' A zero zenki per-head value gives 0 instead of a division error.
                    If tokiTaishogaiHbiritoArray(komokuNo) <> 0 Then
                        ' For example, toki 1500 against zenki 1200 gives 1500 * 100 / 1200 =
                        ' 125.00.
                        zenkiTaishogaiHbiritoArray(komokuNo) = tokiUriageHbiritoArray(komokuNo) * 100 / tokiTaishogaiHbiritoArray(komokuNo)
                    Else
                        zenkiTaishogaiHbiritoArray(komokuNo) = 0
                    End If

                    ' Percentages keep two digits, while the per-head amounts above keep none.
                    igyoKeieiBunsekiMeisaiRow.KeieiTaihi = Framework.Library.Math.RoundDown(zenkiTaishogaiHbiritoArray(komokuNo), 2)
                Case 5 '総資本経常利益率
                    ' For months 1 to 12 the ratio is annualized by multiplying by 12 / tsukisu on
                    ' top of the factor of 100, giving 1200 / tsukisu. For 13 the year-end
                    ' balances are used as they are.
                    If tsukisu < 13 Then
                        If NDec(tokiShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) <> 0 Then
                            ' For example, tsukisu 6, KeijoSoneki 3,000,000 and Shisan 100,000,000
                            ' give 3,000,000 * 1200 / 6 / 100,000,000 = 6.00.
                            zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiKeijoSonekiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) * 1200 / tsukisu / NDec(tokiShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag))
                        Else
                            zenkiTaishogaiHbiritoArray(komokuNo) = 0
                        End If
                    ElseIf tsukisu = 13 Then
                        ' For month 13 there is no annualization, only the factor of 100.
                        If NDec(tokiShisanDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                            zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiKeijoSonekiDataRow(0)("Zandaka13" & screenFlag)) * 100 / NDec(tokiShisanDataRow(0)("Zandaka13" & screenFlag))
                        Else
                            zenkiTaishogaiHbiritoArray(komokuNo) = 0
                        End If
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiTaihi = Framework.Library.Math.RoundDown(zenkiTaishogaiHbiritoArray(komokuNo), 2)
                Case 6 '総資本回転率
                    ' Item 6 is a turnover count rather than a percentage, so the annualizing
                    ' factor is 12 / tsukisu with no factor of 100.
                    If tsukisu < 13 Then
                        If NDec(tokiShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) <> 0 Then
                            ' For example, tsukisu 6, JunUriage 50,000,000 and Shisan 100,000,000
                            ' give 50,000,000 * 12 / 6 / 100,000,000 = 1.00.
                            zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiJunUriageDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) * 12 / tsukisu / NDec(tokiShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag))
                        Else
                            zenkiTaishogaiHbiritoArray(komokuNo) = 0
                        End If
                    ElseIf tsukisu = 13 Then
                        If NDec(tokiShisanDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                            zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiJunUriageDataRow(0)("Zandaka13" & screenFlag)) / NDec(tokiShisanDataRow(0)("Zandaka13" & screenFlag))
                        Else
                            zenkiTaishogaiHbiritoArray(komokuNo) = 0
                        End If
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiTaihi = Framework.Library.Math.RoundDown(zenkiTaishogaiHbiritoArray(komokuNo), 2)
                Case 7 '売上高税引前当期利益率
                    If tsukisu < 13 Then
                        ' Item 7 divides ZeibikimaeTokiRieki by the JunShisan row, annualized like
                        ' item 5. For example, tsukisu 4, 2,000,000 and 40,000,000 give 2,000,000
                        ' * 1200 / 4 / 40,000,000 = 15.00.
                        If NDec(tokiJunShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) <> 0 Then
                            zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiZeibikimaeTokiRiekiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) * 1200 / tsukisu / NDec(tokiJunShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag))
                        Else
                            zenkiTaishogaiHbiritoArray(komokuNo) = 0
                        End If
                    ElseIf tsukisu = 13 Then
                        If NDec(tokiJunShisanDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                            zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiZeibikimaeTokiRiekiDataRow(0)("Zandaka13" & screenFlag)) * 100 / NDec(tokiJunShisanDataRow(0)("Zandaka13" & screenFlag))
                        Else
                            zenkiTaishogaiHbiritoArray(komokuNo) = 0
                        End If
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiTaihi = Framework.Library.Math.RoundDown(zenkiTaishogaiHbiritoArray(komokuNo), 2)
                Case 8 '棚卸資産回転率
                    If tsukisu < 13 Then
                        If NDec(tokiJunUriageDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) <> 0 Then
                            ' The inventory is converted into days of annualized JunUriage. For
                            ' example, tsukisu 6, inventory 2,000,000 and JunUriage 50,000,000
                            ' annualize to 100,000,000, giving 2,000,000 * 365 / 100,000,000 =
                            ' 7.30.
                            zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiIgyoKimatsuZairyoTanaoroshiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) * 365 / (NDec(tokiJunUriageDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) * 12 / tsukisu)
                        Else
                            zenkiTaishogaiHbiritoArray(komokuNo) = 0
                        End If
                    ElseIf tsukisu = 13 Then
                        ' With tsukisu 13 this name is Zandaka13, the same column the numerator
                        ' reads, and no annualization is applied.
                        If NDec(tokiJunUriageDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) <> 0 Then
                            zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiIgyoKimatsuZairyoTanaoroshiDataRow(0)("Zandaka13" & screenFlag)) * 365 / NDec(tokiJunUriageDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag))
                        Else
                            zenkiTaishogaiHbiritoArray(komokuNo) = 0
                        End If
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiTaihi = Framework.Library.Math.RoundDown(zenkiTaishogaiHbiritoArray(komokuNo), 2)
                Case 9 '流動比率
                    ' Items 9 to 12 have no month-13 branch. The name Zandaka<tsukisu> already
                    ' becomes Zandaka13 in that case. For example, RyudoShisan 45,000,000 over
                    ' RyudoFusai 30,000,000 gives 150.00.
                    If NDec(tokiRyudoFusaiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) <> 0 Then
                        zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiRyudoShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) * 100 / NDec(tokiRyudoFusaiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag))
                    Else
                        zenkiTaishogaiHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiTaihi = Framework.Library.Math.RoundDown(zenkiTaishogaiHbiritoArray(komokuNo), 2)
                Case 10 '当座比率
                    ' Same divisor as item 9, with the RangeTozashisan row as the numerator.
                    If NDec(tokiRyudoFusaiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) <> 0 Then
                        zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiRangeTozashisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) * 100 / NDec(tokiRyudoFusaiDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag))
                    Else
                        zenkiTaishogaiHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiTaihi = Framework.Library.Math.RoundDown(zenkiTaishogaiHbiritoArray(komokuNo), 2)
                Case 11 '現預金日商
                    ' Item 11 is JunShisan minus KoteiShisan in thousands. It has no zero guard
                    ' because nothing is divided by a data value. For example, 30,000,000 -
                    ' 12,000,000 gives 18000, rounded to 0 digits.
                    zenkiTaishogaiHbiritoArray(komokuNo) = (NDec(tokiJunShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) _
                                                          - NDec(tokiKoteiShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag))) / 1000

                    igyoKeieiBunsekiMeisaiRow.KeieiTaihi = Framework.Library.Math.RoundDown(zenkiTaishogaiHbiritoArray(komokuNo), 0)
                Case 12 '純資産経常利益率
                    ' For example, JunShisan 40,000,000 over Shisan 100,000,000 gives 40.00.
                    If NDec(tokiShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) <> 0 Then
                        zenkiTaishogaiHbiritoArray(komokuNo) = NDec(tokiJunShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag)) * 100 / NDec(tokiShisanDataRow(0)("Zandaka" & tsukisu.ToString() & screenFlag))
                    Else
                        zenkiTaishogaiHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiTaihi = Framework.Library.Math.RoundDown(zenkiTaishogaiHbiritoArray(komokuNo), 2)
                Case Else
            End Select

            ' KeieiZenTaihi compares the prior figures. For items 1 to 4 it is zenki per head as a
            ' percentage of the zenzenki base; for items 5 to 12 it is a ratio from zenki
            ' Zandaka13 columns only.
            Select Case komokuNo
                Case 1, 2, 3, 4
                    ' The base is 0 whenever zenzenkiTaiinSu was 0 or the zenzenki amount itself
                    ' was 0.
                    If uriageKingakuTaishohanniKingaku(komokuNo) <> 0 Then
                        ' For example, zenki 1200 against a zenzenki base of 1000 gives 120.00.
                        zenkiUriageHbiritoArray(komokuNo) = tokiTaishogaiHbiritoArray(komokuNo) * 100 / uriageKingakuTaishohanniKingaku(komokuNo)
                    Else
                        zenkiUriageHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiZenTaihi = Framework.Library.Math.RoundDown(zenkiUriageHbiritoArray(komokuNo), 2)
                Case 5 '総資本経常利益率
                    ' The zenki ratios always read Zandaka13, whatever tsukisu is, so they are
                    ' year-end figures and are never annualized.
                    If NDec(zenkiShisanDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                        zenkiUriageHbiritoArray(komokuNo) = NDec(zenkiKeijoSonekiDataRow(0)("Zandaka13" & screenFlag)) * 100 / NDec(zenkiShisanDataRow(0)("Zandaka13" & screenFlag))
                    Else
                        zenkiUriageHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiZenTaihi = Framework.Library.Math.RoundDown(zenkiUriageHbiritoArray(komokuNo), 2)
                Case 6 '総資本回転率
                    If NDec(zenkiShisanDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                        ' Zenki turnover from year-end balances, with no factor of 100.
                        zenkiUriageHbiritoArray(komokuNo) = NDec(zenkiJunUriageDataRow(0)("Zandaka13" & screenFlag)) / NDec(zenkiShisanDataRow(0)("Zandaka13" & screenFlag))
                    Else
                        zenkiUriageHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiZenTaihi = Framework.Library.Math.RoundDown(zenkiUriageHbiritoArray(komokuNo), 2)
                Case 7 '売上高税引前当期利益率
                    If NDec(zenkiJunShisanDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                        zenkiUriageHbiritoArray(komokuNo) = NDec(zenkiZeibikimaeTokiRiekiDataRow(0)("Zandaka13" & screenFlag)) * 100 / NDec(zenkiJunShisanDataRow(0)("Zandaka13" & screenFlag))
                    Else
                        zenkiUriageHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiZenTaihi = Framework.Library.Math.RoundDown(zenkiUriageHbiritoArray(komokuNo), 2)
                Case 8 '棚卸資産回転率
                    If NDec(zenkiJunUriageDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                        ' Zenki inventory days over a full year of JunUriage, with no annualizing
                        ' factor.
                        zenkiUriageHbiritoArray(komokuNo) = NDec(zenkiIgyoKimatsuZairyoTanaoroshiDataRow(0)("Zandaka13" & screenFlag)) * 365 / NDec(zenkiJunUriageDataRow(0)("Zandaka13" & screenFlag))
                    Else
                        zenkiUriageHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiZenTaihi = Framework.Library.Math.RoundDown(zenkiUriageHbiritoArray(komokuNo), 2)
                Case 9 '流動比率
                    If NDec(zenkiRyudoFusaiDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                        zenkiUriageHbiritoArray(komokuNo) = NDec(zenkiRyudoShisanDataRow(0)("Zandaka13" & screenFlag)) * 100 / NDec(zenkiRyudoFusaiDataRow(0)("Zandaka13" & screenFlag))
                    Else
                        zenkiUriageHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiZenTaihi = Framework.Library.Math.RoundDown(zenkiUriageHbiritoArray(komokuNo), 2)
                Case 10 '当座比率
                    If NDec(zenkiRyudoFusaiDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                        zenkiUriageHbiritoArray(komokuNo) = NDec(zenkiRangeTozashisanDataRow(0)("Zandaka13" & screenFlag)) * 100 / NDec(zenkiRyudoFusaiDataRow(0)("Zandaka13" & screenFlag))
                    Else
                        zenkiUriageHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiZenTaihi = Framework.Library.Math.RoundDown(zenkiUriageHbiritoArray(komokuNo), 2)
                Case 11 '現預金日商
                    ' Zenki version of item 11, in thousands and rounded to 0 digits.
                    zenkiUriageHbiritoArray(komokuNo) = (NDec(zenkiJunShisanDataRow(0)("Zandaka13" & screenFlag)) _
                                                           - NDec(zenkiKoteiShisanDataRow(0)("Zandaka13" & screenFlag))) / 1000

                    igyoKeieiBunsekiMeisaiRow.KeieiZenTaihi = Framework.Library.Math.RoundDown(zenkiUriageHbiritoArray(komokuNo), 0)
                Case 12 '純資産経常利益率
                    If NDec(zenkiShisanDataRow(0)("Zandaka13" & screenFlag)) <> 0 Then
                        zenkiUriageHbiritoArray(komokuNo) = NDec(zenkiJunShisanDataRow(0)("Zandaka13" & screenFlag)) * 100 / NDec(zenkiShisanDataRow(0)("Zandaka13" & screenFlag))
                    Else
                        zenkiUriageHbiritoArray(komokuNo) = 0
                    End If

                    igyoKeieiBunsekiMeisaiRow.KeieiZenTaihi = Framework.Library.Math.RoundDown(zenkiUriageHbiritoArray(komokuNo), 2)
                Case Else
            End Select

            ' The row joins the table only here. An exception thrown earlier in this iteration,
            ' for example from a (0) index on an empty row array, leaves it unadded.
            igyoKeieiBunsekiMeisaiData.C_ZaiIgyoKeieiBunsekiMeisai.AddC_ZaiIgyoKeieiBunsekiMeisaiRow(igyoKeieiBunsekiMeisaiRow)
        Next

        '各項目に出力する値を取得
        Dim tsukiCount As Integer
        ' Sets isOutputFlag when any current or zenki per-head value is nonzero. Only entries 1 to
        ' 4 can be nonzero, since entries 5 to 12 of both arrays stay 0.
        For tsukiCount = 1 To 12
            ' The flag is never reset to False here. If it was already True on entry the scan
            ' stops at once; otherwise it stops right after the first nonzero entry.
            If isOutputFlag Then
                Exit For
            End If
            If tokiUriageHbiritoArray(tsukiCount) <> 0 Then
                isOutputFlag = True
            End If
            If tokiTaishogaiHbiritoArray(tsukiCount) <> 0 Then
                isOutputFlag = True
            End If
        Next

        ' Returns the same data set instance that was passed in, now holding the twelve added
        ' rows.
        Return igyoKeieiBunsekiMeisaiData
    End Function


End Class
