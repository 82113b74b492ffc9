' Builds the detail rows of a budget-control report for one month count (tsukisu), one candidate
' row per row of the report layout view. For each layout row the loop looks up matching balance
' and budget rows, either for a single account or for a total account depending on GyoKbn. It then
' derives the prior cumulative, month and cumulative amounts, the sales ratio, averages per month
' and per head, and achievement ratios against the month, cumulative and annual budgets. The Get…
' helpers map a month number 1 to 13 onto one of thirteen numbered columns, choosing the plain or
' the "KessanNashi" set by the shared OutPutStyleRow flag. CreateGassanData must load the data
' sets before the loop runs, and ratios are computed before the optional division by 1000.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.BusinessLogic.DataAccessUtil
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ka.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ka.BusinessLogic.CommonUtil
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiKaYosanKanriOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Returns a new data set holding only the rows that MeisaiRowOutputHandan accepts; headerRow
    ''' supplies the month and cumulative headcounts used for the per-head averages. tsukisu is
    ''' expected to be 1 to 13, because every helper call throws for any other month number.
    ''' </summary>
    Private Function CreateYosanKanriMeisaiData(ByVal tsukisu As Integer, ByVal headerRow As CZaiYosanKanriOutputHeaderData.C_ZaiYosanKanriOutputHeaderRow) As CZaiYosanKanriOutputMeisaiData
        Dim data As New CZaiYosanKanriOutputMeisaiData
        Dim table As CZaiYosanKanriOutputMeisaiData.C_ZaiYosanKanriOutputMeisaiDataTable
        table = data.C_ZaiYosanKanriOutputMeisai
        ' Fetched once per call and shared by every row as the denominator of UriageWariai.
        Dim mJunUriageDaka As Decimal
        mJunUriageDaka = GetJunUriageDaka(tsukisu)
        Dim zaiKamokuData As New CZaiKamokuZandakaYosanData
        Dim zaiGokeiKamokuData As New CZaiGokeiKamokuZandakaYosanData
        Dim zaiKamokuYosanKakuchoData As New CZaiKamokuYosanKakuchoData()
        Dim zaiGokeiKamokuKakuchoData As New CZaiGokeiKamokuYosanKakuchoData
        Dim zaiChohyoData As New VZaiChohyoOrderExData
        ' CreateGassanData receives all five sets together with tsukisu, and the loop reads only
        ' from them, so every lookup and the list of layout rows depend on what this call loads.
        CreateGassanData(zaiChohyoData, zaiGokeiKamokuData, zaiGokeiKamokuKakuchoData, zaiKamokuData, zaiKamokuYosanKakuchoData, tsukisu)

        ' One candidate row per layout row, in the order the view returns them; each is added to
        ' the table only after the filter at the end of the loop body.
        For Each chohyoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In zaiChohyoData.V_ZaiChohyoOrderEx
            Dim meisaiRow As CZaiYosanKanriOutputMeisaiData.C_ZaiYosanKanriOutputMeisaiRow
            meisaiRow = table.NewC_ZaiYosanKanriOutputMeisaiRow()

            meisaiRow.Tsukisu = tsukisu

            ' HyoKbn 3 and 4 both map to YosanKanriKbn 0 and HyoKbn 5 maps to 1. Later steps use
            ' that value to choose between the Eigyo and Seizo headcounts of headerRow.
            Select Case chohyoRow.HyoKbn
                Case 3, 4
                    meisaiRow.YosanKanriKbn = 0
                Case 5
                    meisaiRow.YosanKanriKbn = 1
            End Select
            meisaiRow.Renban = chohyoRow.GyoRenban


            ' Picks the bracket pair printed around the account name: "0" means none, and "1" to
            ' "3" select three different full-width pairs. Any other code leaves both fields
            ' unassigned.
            Select Case chohyoRow.NameKakkoKbn
                Case "0"
                    meisaiRow.Kakko1 = String.Empty
                    meisaiRow.Kakko2 = String.Empty
                Case "1"
                    meisaiRow.Kakko1 = "【"
                    meisaiRow.Kakko2 = "】"
                Case "2"
                    meisaiRow.Kakko1 = "〔"
                    meisaiRow.Kakko2 = "〕"
                Case "3"
                    meisaiRow.Kakko1 = "（"
                    meisaiRow.Kakko2 = "）"
            End Select

            ' GyoKbn "0" marks a single-account row, which takes its default name from
            ' KamokuHyojiName; other rows take GokeiHyojiName. NameKbn "1" overrides either with
            ' ShiteiHyojiNameH, and spaces are stripped in every case.
            If chohyoRow.GyoKbn = "0" Then
                If chohyoRow.NameKbn = "0" Then
                    meisaiRow.KamokuName = Strings.RemoveSpace(chohyoRow.KamokuHyojiName)
                ElseIf chohyoRow.NameKbn = "1" Then
                    meisaiRow.KamokuName = Strings.RemoveSpace(chohyoRow.ShiteiHyojiNameH)
                End If
            Else
                If chohyoRow.NameKbn = "0" Then
                    meisaiRow.KamokuName = Strings.RemoveSpace(chohyoRow.GokeiHyojiName)
                ElseIf chohyoRow.NameKbn = "1" Then
                    meisaiRow.KamokuName = Strings.RemoveSpace(chohyoRow.ShiteiHyojiNameH)
                End If
            End If
            ' Every amount read from the balance and budget rows is multiplied by this value, so
            ' "M" rows flip sign. For a SeifuKbn other than "P" or "M" it stays 0, and every
            ' signed amount on the row becomes 0.
            Dim sign As Integer
            If chohyoRow.SeifuKbn = "P" Then
                sign = 1
            ElseIf chohyoRow.SeifuKbn = "M" Then
                sign = -1
            End If

            ' Both the account table and the total table are filtered with the same
            ' InyoKamokuNaibuID, HyoKbn and GyoRenban; GyoKbn decides which result is read. Only
            ' element (0) is used, so the branch that reads it needs at least one match or the
            ' index throws.
            Dim zaiKamokuZandakaRow() As CZaiKamokuZandakaYosanData.C_ZaiKamokuZandakaYosanRow
            zaiKamokuZandakaRow = zaiKamokuData.C_ZaiKamokuZandakaYosan.Select( _
                "KamokuNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString & _
                " AND KakuchoHyoKbn = " & chohyoRow.HyoKbn.ToString & _
                " AND GyoRenban = " & chohyoRow.GyoRenban.ToString _
            )
            Dim zaiGokeiKamokuZandakaRow() As CZaiGokeiKamokuZandakaYosanData.C_ZaiGokeiKamokuZandakaYosanRow
            zaiGokeiKamokuZandakaRow = zaiGokeiKamokuData.C_ZaiGokeiKamokuZandakaYosan.Select( _
                "GokeiNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString & _
                " AND KakuchoHyoKbn = " & chohyoRow.HyoKbn.ToString & _
                " AND GyoRenban = " & chohyoRow.GyoRenban.ToString _
            )

            ' Month 1 has no earlier month, so the prior cumulative is set to DBNull. Otherwise
            ' the balance column for the month before is read; for example tsukisu 4 reads the
            ' month 3 column.
            If chohyoRow.GyoKbn = "0" Then
                If tsukisu = 1 Then
                    meisaiRow.NZengetsuRuikei = DBNull.Value
                Else
                    meisaiRow.ZengetsuRuikei = GetZandakaFromKamokuZandaka(zaiKamokuZandakaRow(0), tsukisu - 1) * sign
                End If
            Else
                If tsukisu = 1 Then
                    meisaiRow.NZengetsuRuikei = DBNull.Value
                Else
                    meisaiRow.ZengetsuRuikei = GetZandakaFromGokeiZandaka(zaiGokeiKamokuZandakaRow(0), tsukisu - 1) * sign
                End If
            End If

            ' The month's own amount comes from the HasseiGaku column of the same month, while the
            ' two cumulative figures come from the Zandaka columns.
            If chohyoRow.GyoKbn = "0" Then
                meisaiRow.TogetsuHassei = GetHasseiFromKamokuZandaka(zaiKamokuZandakaRow(0), tsukisu) * sign
            Else
                meisaiRow.TogetsuHassei = GetHasseiFromGokeiZandaka(zaiGokeiKamokuZandakaRow(0), tsukisu) * sign
            End If

            If chohyoRow.GyoKbn = "0" Then
                meisaiRow.TogetsuRuikei = GetZandakaFromKamokuZandaka(zaiKamokuZandakaRow(0), tsukisu) * sign
            Else
                meisaiRow.TogetsuRuikei = GetZandakaFromGokeiZandaka(zaiGokeiKamokuZandakaRow(0), tsukisu) * sign
            End If

            ' Share of sales in percent with two places kept. Example: TogetsuRuikei 1,234,567 and
            ' mJunUriageDaka 10,000,000 give 12.34567 before RoundDownAfterPoint keeps two
            ' decimals. A zero denominator yields 0 instead of dividing.
            If mJunUriageDaka = 0 Then
                meisaiRow.UriageWariai = 0
            Else
                meisaiRow.UriageWariai = Math.RoundDownAfterPoint( _
                            meisaiRow.TogetsuRuikei / mJunUriageDaka * 100, 2)
            End If

            ' Month 13 is averaged over 12 months, and every other month over tsukisu itself.
            ' Example: a cumulative of 1,200,000 at tsukisu 13 gives 100,000, while 900,000 at
            ' tsukisu 3 gives 300,000.
            If tsukisu = 13 Then
                meisaiRow.HeikinHasseiGaku = Math.RoundDownAfterPoint(meisaiRow.TogetsuRuikei / 12, 0)
            Else
                meisaiRow.HeikinHasseiGaku = Math.RoundDownAfterPoint(meisaiRow.TogetsuRuikei / tsukisu, 0)
            End If

            ' YosanKanriKbn 0 divides by the Eigyo headcount and 1 by the Seizo headcount. The
            ' month average uses the month amount and the month headcount, and the cumulative
            ' average below uses the cumulative amount and headcount; a zero headcount gives 0.
            If meisaiRow.YosanKanriKbn = 0 Then
                If headerRow.TogetsuEigyoNinzu = 0 Then
                    meisaiRow.HitoriHeikinTogetsu = 0D
                Else
                    meisaiRow.HitoriHeikinTogetsu = Math.RoundDownAfterPoint(meisaiRow.TogetsuHassei / headerRow.TogetsuEigyoNinzu, 0)
                End If
            Else
                If headerRow.TogetsuSeizoNinzu = 0 Then
                    meisaiRow.HitoriHeikinTogetsu = 0D
                Else
                    meisaiRow.HitoriHeikinTogetsu = Math.RoundDownAfterPoint(meisaiRow.TogetsuHassei / headerRow.TogetsuSeizoNinzu, 0)
                End If
            End If

            If meisaiRow.YosanKanriKbn = 0 Then
                If headerRow.RuikeiEigyoNinzu = 0 Then
                    meisaiRow.HitoriHeikinRuikei = 0D
                Else
                    meisaiRow.HitoriHeikinRuikei = Math.RoundDownAfterPoint(meisaiRow.TogetsuRuikei / headerRow.RuikeiEigyoNinzu, 0)
                End If
            Else
                If headerRow.RuikeiSeizoNinzu = 0 Then
                    meisaiRow.HitoriHeikinRuikei = 0D
                Else
                    meisaiRow.HitoriHeikinRuikei = Math.RoundDownAfterPoint(meisaiRow.TogetsuRuikei / headerRow.RuikeiSeizoNinzu, 0)
                End If
            End If

            ' Budget rows use the same three-part key as the balance rows, again with separate
            ' account and total tables, and again only element (0) is read.
            Dim zaiKamokuYosanKakuchoRow() As CZaiKamokuYosanKakuchoData.C_ZaiKamokuYosanKakuchoRow
            zaiKamokuYosanKakuchoRow = zaiKamokuYosanKakuchoData.C_ZaiKamokuYosanKakucho.Select( _
                "KamokuNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString & _
                " AND KakuchoHyoKbn = " & chohyoRow.HyoKbn.ToString & _
                " AND GyoRenban = " & chohyoRow.GyoRenban _
            )

            Dim zaiGokeiKamokuKakuchoRow() As CZaiGokeiKamokuYosanKakuchoData.C_ZaiGokeiKamokuYosanKakuchoRow
            zaiGokeiKamokuKakuchoRow = zaiGokeiKamokuKakuchoData.C_ZaiGokeiKamokuYosanKakucho.Select( _
                "GokeiNaibuId = " & chohyoRow.InyoKamokuNaibuID.ToString & _
                " AND KakuchoHyoKbn = " & chohyoRow.HyoKbn.ToString & _
                " AND GyoRenban = " & chohyoRow.GyoRenban _
            )

            ' Month 13 gets no month budget (DBNull); months 1 to 12 read that month's budget
            ' column.
            If chohyoRow.GyoKbn = "0" Then
                If tsukisu = 13 Then
                    meisaiRow.NTogetsuYosan = DBNull.Value
                Else
                    meisaiRow.TogetsuYosan = GetYosanFromKamokuYosan(zaiKamokuYosanKakuchoRow(0), tsukisu) * sign
                End If
            Else
                If tsukisu = 13 Then
                    meisaiRow.NTogetsuYosan = DBNull.Value
                Else
                    meisaiRow.TogetsuYosan = GetYosanFromGokeiYosan(zaiGokeiKamokuKakuchoRow(0), tsukisu) * sign
                End If
            End If

            ' Month achievement ratio in percent with two decimals kept, such as 450,000 spent
            ' against a 600,000 budget giving 75. A zero budget yields 0.
            If meisaiRow.TogetsuYosan = 0 Then
                meisaiRow.TogetsuShokaritsu = 0D
            Else
                meisaiRow.TogetsuShokaritsu = Math.RoundDownAfterPoint( _
                                meisaiRow.TogetsuHassei / meisaiRow.TogetsuYosan * 100, 2)
            End If

            ' Before month 12 the cumulative budget is the sum of the monthly budgets from month 1
            ' through tsukisu; for example, tsukisu 3 adds months 1, 2 and 3. From month 12 on,
            ' including 13, the annual budget NenYosanGaku is used directly.
            If chohyoRow.GyoKbn = "0" Then
                If tsukisu < 12 Then
                    Dim kamokuRuikeiYosan As Decimal = 0D
                    For i As Integer = 1 To tsukisu
                        kamokuRuikeiYosan += GetYosanFromKamokuYosan(zaiKamokuYosanKakuchoRow(0), i)
                    Next
                    meisaiRow.RuikeiYosan = kamokuRuikeiYosan * sign
                ElseIf tsukisu >= 12 Then
                    meisaiRow.RuikeiYosan = zaiKamokuYosanKakuchoRow(0).NenYosanGaku * sign
                End If
            Else
                If tsukisu < 12 Then
                    Dim gokeiRuikeiYosan As Decimal = 0D
                    For i As Integer = 1 To tsukisu
                        gokeiRuikeiYosan += GetYosanFromGokeiYosan(zaiGokeiKamokuKakuchoRow(0), i)
                    Next
                    meisaiRow.RuikeiYosan = gokeiRuikeiYosan * sign
                ElseIf tsukisu >= 12 Then
                    meisaiRow.RuikeiYosan = zaiGokeiKamokuKakuchoRow(0).NenYosanGaku * sign
                End If
            End If

            ' Cumulative achievement ratio: TogetsuRuikei against RuikeiYosan in percent with two
            ' decimals kept, or 0 when that budget is 0.
            If meisaiRow.RuikeiYosan = 0D Then
                meisaiRow.RuikeiShokaritsu = 0D
            Else
                meisaiRow.RuikeiShokaritsu = Math.RoundDownAfterPoint( _
                            meisaiRow.TogetsuRuikei / meisaiRow.RuikeiYosan * 100, 2)
            End If

            ' The annual budget column is filled for every month, including 13, so
            ' NenkanShokaritsu below always compares the cumulative amount with the full-year
            ' budget.
            If chohyoRow.GyoKbn = "0" Then
                meisaiRow.NenkanYosan = zaiKamokuYosanKakuchoRow(0).NenYosanGaku * sign
            Else
                meisaiRow.NenkanYosan = zaiGokeiKamokuKakuchoRow(0).NenYosanGaku * sign
            End If

            If meisaiRow.NenkanYosan = 0D Then
                meisaiRow.NenkanShokaritsu = 0D
            Else
                meisaiRow.NenkanShokaritsu = Math.RoundDownAfterPoint( _
                            meisaiRow.TogetsuRuikei / meisaiRow.NenkanYosan * 100, 2)
            End If

            meisaiRow.KasenKbn = chohyoRow.KasenKbn

            meisaiRow.AmikakeKbn = chohyoRow.KasenKbn

            ' Every ratio above is computed from unscaled amounts, so scaling after this point
            ' leaves the percentages unchanged. Rows the filter rejects are never added to the
            ' table.
            If MeisaiRowOutputHandan(meisaiRow) Then
                ' Unit code "0" divides only the three budget columns by 1000. Any other code
                ' divides every amount column by 1000, each passed to RoundDownAfterPoint with
                ' zero places; for example 1,234,567 becomes 1,234.567 before that rounding.
                If OutPutStyleRow.YosanKanriHyoTanniKbn = "0" Then
                    meisaiRow.TogetsuYosan = Math.RoundDownAfterPoint(meisaiRow.TogetsuYosan / 1000, 0)
                    meisaiRow.RuikeiYosan = Math.RoundDownAfterPoint(meisaiRow.RuikeiYosan / 1000, 0)
                    meisaiRow.NenkanYosan = Math.RoundDownAfterPoint(meisaiRow.NenkanYosan / 1000, 0)
                Else
                    meisaiRow.ZengetsuRuikei = Math.RoundDownAfterPoint(meisaiRow.ZengetsuRuikei / 1000, 0)
                    meisaiRow.TogetsuHassei = Math.RoundDownAfterPoint(meisaiRow.TogetsuHassei / 1000, 0)
                    meisaiRow.TogetsuRuikei = Math.RoundDownAfterPoint(meisaiRow.TogetsuRuikei / 1000, 0)
                    meisaiRow.HeikinHasseiGaku = Math.RoundDownAfterPoint(meisaiRow.HeikinHasseiGaku / 1000, 0)
                    meisaiRow.HitoriHeikinTogetsu = Math.RoundDownAfterPoint(meisaiRow.HitoriHeikinTogetsu / 1000, 0)
                    meisaiRow.HitoriHeikinRuikei = Math.RoundDownAfterPoint(meisaiRow.HitoriHeikinRuikei / 1000, 0)
                    meisaiRow.TogetsuYosan = Math.RoundDownAfterPoint(meisaiRow.TogetsuYosan / 1000, 0)
                    meisaiRow.RuikeiYosan = Math.RoundDownAfterPoint(meisaiRow.RuikeiYosan / 1000, 0)
                    meisaiRow.NenkanYosan = Math.RoundDownAfterPoint(meisaiRow.NenkanYosan / 1000, 0)
                End If
                table.AddC_ZaiYosanKanriOutputMeisaiRow(meisaiRow)
            Else
                ' The rejected row was created by NewC_ZaiYosanKanriOutputMeisaiRow but never
                ' added, so dropping the reference leaves the table unchanged.
                meisaiRow = Nothing
            End If
        Next

        ' Marks the added rows as unchanged, so the returned set carries no pending row states.
        data.C_ZaiYosanKanriOutputMeisai.AcceptChanges()
        Return data
    End Function

    ''' <summary>
    ''' Overload for a balance row of the Fw2 data type. It returns the balance column for month
    ''' tsukisu, and the flag chooses between the plain ZandakaN columns and the ZandakaNKessanNashi
    ''' columns.
    ''' </summary>
    Protected Overloads Function GetZandakaFromGokeiZandaka(ByVal row As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal
        ' OutPutStyleRow is shared state of the class; when this flag is true, the plain columns
        ' are read, and when it is false, the KessanNashi set is read.
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.Zandaka1
                Case 2
                    Return row.Zandaka2
                Case 3
                    Return row.Zandaka3
                Case 4
                    Return row.Zandaka4
                Case 5
                    Return row.Zandaka5
                Case 6
                    Return row.Zandaka6
                Case 7
                    Return row.Zandaka7
                Case 8
                    Return row.Zandaka8
                Case 9
                    Return row.Zandaka9
                Case 10
                    Return row.Zandaka10
                Case 11
                    Return row.Zandaka11
                Case 12
                    Return row.Zandaka12
                Case 13
                    Return row.Zandaka13
                ' Any month outside 1 to 13 raises Pap05Exception instead of returning a value, so
                ' callers must keep tsukisu in that range.
                Case Else
                    Throw New Pap05Exception("合計科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.Zandaka1KessanNashi
                Case 2
                    Return row.Zandaka2KessanNashi
                Case 3
                    Return row.Zandaka3KessanNashi
                Case 4
                    Return row.Zandaka4KessanNashi
                Case 5
                    Return row.Zandaka5KessanNashi
                Case 6
                    Return row.Zandaka6KessanNashi
                Case 7
                    Return row.Zandaka7KessanNashi
                Case 8
                    Return row.Zandaka8KessanNashi
                Case 9
                    Return row.Zandaka9KessanNashi
                Case 10
                    Return row.Zandaka10KessanNashi
                Case 11
                    Return row.Zandaka11KessanNashi
                Case 12
                    Return row.Zandaka12KessanNashi
                Case 13
                    Return row.Zandaka13KessanNashi
                Case Else
                    Throw New Pap05Exception("合計科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' Same column mapping for the budget-side balance row type. CreateYosanKanriMeisaiData reaches
    ''' this overload for total rows, including the tsukisu - 1 lookup for the prior cumulative.
    ''' </summary>
    Protected Overloads Function GetZandakaFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaYosanData.C_ZaiGokeiKamokuZandakaYosanRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.Zandaka1
                Case 2
                    Return row.Zandaka2
                Case 3
                    Return row.Zandaka3
                Case 4
                    Return row.Zandaka4
                Case 5
                    Return row.Zandaka5
                Case 6
                    Return row.Zandaka6
                Case 7
                    Return row.Zandaka7
                Case 8
                    Return row.Zandaka8
                Case 9
                    Return row.Zandaka9
                Case 10
                    Return row.Zandaka10
                Case 11
                    Return row.Zandaka11
                Case 12
                    Return row.Zandaka12
                Case 13
                    Return row.Zandaka13
                Case Else
                    Throw New Pap05Exception("合計科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.Zandaka1KessanNashi
                Case 2
                    Return row.Zandaka2KessanNashi
                Case 3
                    Return row.Zandaka3KessanNashi
                Case 4
                    Return row.Zandaka4KessanNashi
                Case 5
                    Return row.Zandaka5KessanNashi
                Case 6
                    Return row.Zandaka6KessanNashi
                Case 7
                    Return row.Zandaka7KessanNashi
                Case 8
                    Return row.Zandaka8KessanNashi
                Case 9
                    Return row.Zandaka9KessanNashi
                Case 10
                    Return row.Zandaka10KessanNashi
                Case 11
                    Return row.Zandaka11KessanNashi
                Case 12
                    Return row.Zandaka12KessanNashi
                Case 13
                    Return row.Zandaka13KessanNashi
                Case Else
                    Throw New Pap05Exception("合計科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' Returns the HasseiGaku column for month tsukisu from an Fw2 total balance row, with the same
    ''' flag choosing plain or KessanNashi columns.
    ''' </summary>
    Protected Overloads Function GetHasseiFromGokeiZandaka(ByVal row As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.HasseiGaku1
                Case 2
                    Return row.HasseiGaku2
                Case 3
                    Return row.HasseiGaku3
                Case 4
                    Return row.HasseiGaku4
                Case 5
                    Return row.HasseiGaku5
                Case 6
                    Return row.HasseiGaku6
                Case 7
                    Return row.HasseiGaku7
                Case 8
                    Return row.HasseiGaku8
                Case 9
                    Return row.HasseiGaku9
                Case 10
                    Return row.HasseiGaku10
                Case 11
                    Return row.HasseiGaku11
                Case 12
                    Return row.HasseiGaku12
                Case 13
                    Return row.HasseiGaku13
                Case Else
                    Throw New Pap05Exception("合計科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.HasseiGaku1KessanNashi
                Case 2
                    Return row.HasseiGaku2KessanNashi
                Case 3
                    Return row.HasseiGaku3KessanNashi
                Case 4
                    Return row.HasseiGaku4KessanNashi
                Case 5
                    Return row.HasseiGaku5KessanNashi
                Case 6
                    Return row.HasseiGaku6KessanNashi
                Case 7
                    Return row.HasseiGaku7KessanNashi
                Case 8
                    Return row.HasseiGaku8KessanNashi
                Case 9
                    Return row.HasseiGaku9KessanNashi
                Case 10
                    Return row.HasseiGaku10KessanNashi
                Case 11
                    Return row.HasseiGaku11KessanNashi
                Case 12
                    Return row.HasseiGaku12KessanNashi
                Case 13
                    Return row.HasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("合計科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' HasseiGaku overload for the budget-side total row type, which CreateYosanKanriMeisaiData
    ''' uses for TogetsuHassei on total rows.
    ''' </summary>
    Protected Overloads Function GetHasseiFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaYosanData.C_ZaiGokeiKamokuZandakaYosanRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.HasseiGaku1
                Case 2
                    Return row.HasseiGaku2
                Case 3
                    Return row.HasseiGaku3
                Case 4
                    Return row.HasseiGaku4
                Case 5
                    Return row.HasseiGaku5
                Case 6
                    Return row.HasseiGaku6
                Case 7
                    Return row.HasseiGaku7
                Case 8
                    Return row.HasseiGaku8
                Case 9
                    Return row.HasseiGaku9
                Case 10
                    Return row.HasseiGaku10
                Case 11
                    Return row.HasseiGaku11
                Case 12
                    Return row.HasseiGaku12
                Case 13
                    Return row.HasseiGaku13
                Case Else
                    Throw New Pap05Exception("合計科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.HasseiGaku1KessanNashi
                Case 2
                    Return row.HasseiGaku2KessanNashi
                Case 3
                    Return row.HasseiGaku3KessanNashi
                Case 4
                    Return row.HasseiGaku4KessanNashi
                Case 5
                    Return row.HasseiGaku5KessanNashi
                Case 6
                    Return row.HasseiGaku6KessanNashi
                Case 7
                    Return row.HasseiGaku7KessanNashi
                Case 8
                    Return row.HasseiGaku8KessanNashi
                Case 9
                    Return row.HasseiGaku9KessanNashi
                Case 10
                    Return row.HasseiGaku10KessanNashi
                Case 11
                    Return row.HasseiGaku11KessanNashi
                Case 12
                    Return row.HasseiGaku12KessanNashi
                Case 13
                    Return row.HasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("合計科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' Balance lookup for a single-account Fw2 row: it returns ZandakaN or ZandakaNKessanNashi for
    ''' tsukisu by the shared flag and throws Pap05Exception for months outside 1 to 13.
    ''' </summary>
    Protected Overloads Function GetZandakaFromKamokuZandaka(ByVal row As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.Zandaka1
                Case 2
                    Return row.Zandaka2
                Case 3
                    Return row.Zandaka3
                Case 4
                    Return row.Zandaka4
                Case 5
                    Return row.Zandaka5
                Case 6
                    Return row.Zandaka6
                Case 7
                    Return row.Zandaka7
                Case 8
                    Return row.Zandaka8
                Case 9
                    Return row.Zandaka9
                Case 10
                    Return row.Zandaka10
                Case 11
                    Return row.Zandaka11
                Case 12
                    Return row.Zandaka12
                Case 13
                    Return row.Zandaka13
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.Zandaka1KessanNashi
                Case 2
                    Return row.Zandaka2KessanNashi
                Case 3
                    Return row.Zandaka3KessanNashi
                Case 4
                    Return row.Zandaka4KessanNashi
                Case 5
                    Return row.Zandaka5KessanNashi
                Case 6
                    Return row.Zandaka6KessanNashi
                Case 7
                    Return row.Zandaka7KessanNashi
                Case 8
                    Return row.Zandaka8KessanNashi
                Case 9
                    Return row.Zandaka9KessanNashi
                Case 10
                    Return row.Zandaka10KessanNashi
                Case 11
                    Return row.Zandaka11KessanNashi
                Case 12
                    Return row.Zandaka12KessanNashi
                Case 13
                    Return row.Zandaka13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

End Class
