' Builds the result data for a consumption-tax forecast report for the current client. It loads
' the client, the basic settings, the month rows and the tax-rate master, and it returns a result
' without OutputDataFlg set if any of the first three is empty. Tax rates that start on the same
' date are split by their share of the forecast amounts. These shares scale month-count
' percentages for KiKbn '1' months outside the given range and for the two 12-month spans after
' the KiKbn '0' start month. Depending on the multi-business flag, it either picks the highest
' business number in use or folds every business code into one in the passed-in data set, which is
' changed in place and returned in the result.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Framework.Library

Public Class ZaiShYosokuhyoOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' fromInyoKikanTsukisu and toInyoKikanTsukisu are Tsukisu values of KiKbn '1' rows. The value
    ''' 13 is treated as 12 only when the period bounds are looked up at the end.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, ByVal shohizeiDenpyoKekkaData As CZaiYosokuTotalShohizeiInfoData, ByVal fromInyoKikanTsukisu As Integer, ByVal toInyoKikanTsukisu As Integer) As ZaiShYosokuhyoOutputResultData

        Dim ret As New ZaiShYosokuhyoOutputResultData()

        ' Only the first client row is used, and later code reads its tax and business flags from
        ' it.
        Dim komonsakiDs As CmmKomonsakiInfoData = New CmmKomonsakiInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        Dim komonsakiRow As CmmKomonsakiInfoData.M_CmmKomonsakiInfoRow
        If komonsakiDs.M_CmmKomonsakiInfo.Rows.Count > 0 Then
            komonsakiRow = komonsakiDs.M_CmmKomonsakiInfo(0)
        Else
            Return ret
        End If

        Dim getDs As ZaiBasicInfoData = New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        If getDs.M_ZaiBasicInfo.Rows.Count < 1 Then
            Return ret
        End If

        Dim tsukisuLogic As ZaiFwTsukisuCalcLogic = New ZaiFwTsukisuCalcLogic()
        ' These month rows drive both the count for kazeiKikanTable and the start of the 24-month
        ' walk.
        Dim tsukisuData As CZaiTsukisuData = tsukisuLogic.GetTsukiInfo(userContext, 1)

        If tsukisuData.C_ZaiTsukisu.Count = 0 Then
            Return ret
        End If

        Dim zeiritsuDs As ZaiZeiritsuData = New ZaiZeiritsuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Holds each rate code already handled in quoted form, such as '1', so the list can go
        ' straight into the not-in filter of the next date's Select. Each code is therefore
        ' handled only at the earliest start date it appears with.
        Dim zeiritsuKbns As New List(Of String)()
        ' Keyed by rate code and filled only for codes whose start date is shared with at least
        ' one other code. A code that starts alone gets no entry and later falls back to unscaled
        ' percentages.
        Dim allZeiritsuRates As New Dictionary(Of String, ZeiritsuRateInfo)

        ' Start dates are visited oldest first, which the exclusion list relies on.
        For Each tekiyouKikanFrom As DateTime In (From z In zeiritsuDs.M_ZaiZeiritsu Where Not (z.ZeiritsuKbn = "0" OrElse z.ZeiritsuKbn = "9") Select z.ZeiritsuTekiyoKikanFrom Distinct Order By ZeiritsuTekiyoKikanFrom)
            Dim zeiritsuKbnsilter As String = String.Join(",", zeiritsuKbns.ToArray())
            Dim currentZeiritsus As ZaiZeiritsuData.M_ZaiZeiritsuRow() = zeiritsuDs.M_ZaiZeiritsu.Select($"ZeiritsuTekiyoKikanFrom=#{tekiyouKikanFrom}# and ZeiritsuKbn not in('0','9'{If(zeiritsuKbnsilter = "", "", "," & zeiritsuKbnsilter)}) ", "ZeiritsuKbn")
            Dim totalAmount As Decimal = 0
            Dim amountPerZeiritsu As New Dictionary(Of String, Decimal)()

            For Each zeiritsu As ZaiZeiritsuData.M_ZaiZeiritsuRow In currentZeiritsus
                ' The forecast amount of a rate code is the sum of the tax-included, tax-excluded
                ' and tax columns over its rows.
                Dim zeiritsuAmount As Decimal = NullReplace.NDec(shohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Compute("SUM(ZeikomiKingaku)+SUM(ZeinukiKingaku)+SUM(Zeigakukingaku)", $"ZeiritsuKbn='{zeiritsu.ZeiritsuKbn}'"))
                totalAmount += zeiritsuAmount
                amountPerZeiritsu.Add(zeiritsu.ZeiritsuKbn, zeiritsuAmount)

                If zeiritsuKbns.Contains($"'{zeiritsu.ZeiritsuKbn}'") = False Then
                    zeiritsuKbns.Add($"'{zeiritsu.ZeiritsuKbn}'")
                End If
            Next

            ' 適用開始日をキーに税率の割合を保持
            If currentZeiritsus.Length > 1 Then

                For Each zeiritsu As ZaiZeiritsuData.M_ZaiZeiritsuRow In currentZeiritsus
                    ' Wariai is this code's share of the amounts of all codes starting that day.
                    ' For example, 300 under the standard code and 100 under the reduced code give
                    ' 0.75 and 0.25. With no amounts at all every share is 0, which the next loop
                    ' replaces.
                    allZeiritsuRates.Add(zeiritsu.ZeiritsuKbn, New ZeiritsuRateInfo With {.ZeiritsuKbn = zeiritsu.ZeiritsuKbn, .IsReducedTax = zeiritsu.IsReducedTax, .FromDate = tekiyouKikanFrom, .Wariai = If(totalAmount = 0, 0, amountPerZeiritsu(zeiritsu.ZeiritsuKbn) / totalAmount)})
                Next
            End If
        Next

        ' These carry the most recent standard and reduced shares from one start date to later
        ' ones.
        Dim juzonZeiritsu As Decimal = 0
        Dim kazeiZeiritsu As Decimal = 0

        For Each currentDate As DateTime In (From z In allZeiritsuRates.Values Select z.FromDate Distinct Order By FromDate)
            ' 軽減無しで同じ税率の変更が起きてた場合
            If allZeiritsuRates.Values.Where(Function(x) x.FromDate = currentDate AndAlso x.Wariai <> 0).Count() = 0 Then

                ' Example: carried shares of 0.6 and 0.4 give 0.6 to the standard code and 0.4 to
                ' the reduced code here. If nothing was carried yet, the standard code gets 1 and
                ' the reduced code 0.
                Dim totalRate As Decimal = juzonZeiritsu + kazeiZeiritsu

                For Each isReducedTax As Boolean In {False, True}
                    Dim zeiritsu = From x In allZeiritsuRates.Values Where x.FromDate = currentDate AndAlso x.IsReducedTax = isReducedTax Order By x.ZeiritsuKbn

                    If zeiritsu.Count <> 0 Then
                        ' Only the lowest code for each reduced flag is updated. ZeiritsuRateInfo
                        ' is a structure, so rateInfo is a copy and must be written back into the
                        ' dictionary.
                        Dim rateInfo As ZeiritsuRateInfo = allZeiritsuRates(zeiritsu(0).ZeiritsuKbn)
                        rateInfo.Wariai = If(isReducedTax = False, If(totalRate = 0, 1, juzonZeiritsu / totalRate), If(totalRate = 0, 0, kazeiZeiritsu / totalRate))
                        allZeiritsuRates(zeiritsu(0).ZeiritsuKbn) = rateInfo
                    End If
                Next
            Else

                For Each isReducedTax As Boolean In {False, True}
                    Dim zeiritsu = From x In allZeiritsuRates.Values Where x.FromDate = currentDate AndAlso x.IsReducedTax = isReducedTax Order By x.ZeiritsuKbn

                    If zeiritsu.Count <> 0 Then
                        If isReducedTax = False Then
                            ' These values are read by the next empty start date. A carried-over
                            ' date doesn't update them, but its ratio is the same.
                            juzonZeiritsu = zeiritsu(0).Wariai
                        Else
                            kazeiZeiritsu = zeiritsu(0).Wariai
                        End If
                    End If
                Next
            End If
        Next

        ' Month counts indexed by the standard rate code from GetZeiritsuKikan, so every code used
        ' here must be 0 to 9. Index 0 collects months with no matching rate.
        Dim kazeiKikanTable(9) As Integer
        Dim juzonShisanTable(9) As Integer
        Dim kazeiShisanTable(9) As Integer

        ' インボイスで課税期間とする期間
        ' 課税事業者⇒非課税事業者　間の期間の税率区分別の月数を取得
        For Each row As CZaiTsukisuData.C_ZaiTsukisuRow In tsukisuData.C_ZaiTsukisu.Select("KiKbn='1' and YukoKbn=1 and Tsukisu<>13")
            ' Only months outside the given range are counted, each under the rate in effect on
            ' its last day. zeiritsuKikan is the same array object as kazeiKikanTable.
            If fromInyoKikanTsukisu > row.Tsukisu OrElse toInyoKikanTsukisu < row.Tsukisu Then
                Dim zeiritsuKikan As Integer() = kazeiKikanTable
                Dim index As Integer = GetZeiritsuKikan(row.KikanTo, zeiritsuDs)
                zeiritsuKikan(index) += 1
            End If
        Next

        ' Month 1 of KiKbn '0' gives the start date for the walk below.
        Dim janiKazeiRows As CZaiTsukisuData.C_ZaiTsukisuRow() = tsukisuData.C_ZaiTsukisu.Select("KiKbn='0' and Tsukisu=1")

        ' インボイスで簡易課税とする期間
        If janiKazeiRows.Length <> 0 Then
            Dim nowDate As DateTime = janiKazeiRows(0).KikanFrom
            Dim loopCnt1 As Integer = 0

            ' The outer loop runs twice and the inner loop twelve times. Months 1 to 12 are
            ' counted into juzonShisanTable and months 13 to 24 into kazeiShisanTable.
            Do
                Dim loopCnt2 As Integer = 1

                Do
                    Dim nextMonth As DateTime = nowDate.AddMonths(1)
                    ' The rate is taken on the last day of the month, for example 30 April for a
                    ' month starting on 1 April.
                    Dim zeiritsuKikan As Integer = GetZeiritsuKikan(nextMonth.AddDays(-1), zeiritsuDs)

                    If loopCnt1 = 0 Then
                        juzonShisanTable(zeiritsuKikan) += 1
                    Else
                        kazeiShisanTable(zeiritsuKikan) += 1
                    End If

                    nowDate = nowDate.AddMonths(1)
                    loopCnt2 += 1
                Loop While (loopCnt2 <= 12)

                loopCnt1 += 1
            Loop While (loopCnt1 <= 1)
        End If

        Dim tokiWariai(9) As Double
        Dim yokukiWariai(9) As Double
        Dim yokuyokukiWariai(9) As Double

        ' Index 0 is skipped, so months without a matching rate don't lower the percentages.
        Dim totalCount As Integer = 0

        For i As Integer = 1 To kazeiKikanTable.Length - 1
            totalCount += kazeiKikanTable(i)
        Next

        ' Only standard codes are walked. Reduced codes get values only through the inner loop
        ' that splits a standard code's percentages.
        For Each targetZeiritsuKbn As String In (From k In zeiritsuDs.M_ZaiZeiritsu Where Not (k.ZeiritsuKbn = "0" OrElse k.ZeiritsuKbn = "9" OrElse k.IsReducedTax) Select k.ZeiritsuKbn Distinct)
            If allZeiritsuRates.ContainsKey(targetZeiritsuKbn) Then
                ' Example: 8 of 12 counted months gives 66.67. With shares of 0.75 and 0.25, the
                ' standard code gets 50 and the reduced code 16.67. The two later spans always
                ' divide by 12 whole months.
                Dim refZeiritsuRate As ZeiritsuRateInfo = allZeiritsuRates(targetZeiritsuKbn)

                ' 同一日に税率の変更が起きている場合はその時点の割合を求める
                Dim kazeiWariai As Double = If(totalCount = 0, 0, kazeiKikanTable(CInt(targetZeiritsuKbn)) / CType(totalCount, Double) * 100)
                Dim juzonWariai As Double = CDbl(CDec(juzonShisanTable(CInt(targetZeiritsuKbn))) / 12 * 100)
                Dim kazeiShisanWariai As Double = CDbl(CDec(kazeiShisanTable(CInt(targetZeiritsuKbn))) / 12 * 100)

                tokiWariai(CInt(targetZeiritsuKbn)) = kazeiWariai * refZeiritsuRate.Wariai
                yokukiWariai(CInt(targetZeiritsuKbn)) = juzonWariai * refZeiritsuRate.Wariai
                yokuyokukiWariai(CInt(targetZeiritsuKbn)) = kazeiShisanWariai * refZeiritsuRate.Wariai

                ' Every other code starting on the same date gets the same base percentage times
                ' its own share.
                For Each rate As ZeiritsuRateInfo In allZeiritsuRates.Values.Where(Function(x) x.FromDate = refZeiritsuRate.FromDate AndAlso x.ZeiritsuKbn <> refZeiritsuRate.ZeiritsuKbn)
                    tokiWariai(CInt(rate.ZeiritsuKbn)) = kazeiWariai * rate.Wariai
                    yokukiWariai(CInt(rate.ZeiritsuKbn)) = juzonWariai * rate.Wariai
                    yokuyokukiWariai(CInt(rate.ZeiritsuKbn)) = kazeiShisanWariai * rate.Wariai
                Next
            Else
                ' Without a share entry the raw percentage is used unchanged.
                tokiWariai(CInt(targetZeiritsuKbn)) = If(totalCount = 0, 0, kazeiKikanTable(CInt(targetZeiritsuKbn)) / CType(totalCount, Double) * 100)
                yokukiWariai(CInt(targetZeiritsuKbn)) = CDbl(CDec(juzonShisanTable(CInt(targetZeiritsuKbn))) / 12 * 100)
                yokuyokukiWariai(CInt(targetZeiritsuKbn)) = CDbl(CDec(kazeiShisanTable(CInt(targetZeiritsuKbn))) / 12 * 100)
            End If
        Next

        Dim shukeisakiJigyoKbn As Integer = 0
        ' JigyobunruiKbn picks the branch below. A client not on simplified taxation is also sent
        ' there when forecast rows use codes 11–16 or 21–26.
        Dim toto As Boolean = komonsakiRow.JigyobunruiKbn

        If komonsakiDs.M_CmmKomonsakiInfo(0).KazeiKbn <> "1" AndAlso toto = False Then
            If shohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select("KazeiKbn>=11 and KazeiKbn<=16").Length > 0 OrElse shohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select("KazeiKbn>=21 and KazeiKbn<=26").Length > 0 Then
                toto = True
            End If
        End If

        If toto = True Then
            ' The business number is the code minus its base of 10 or 20, and the larger of the
            ' two groups' highest numbers wins. For example, rows 13 and 25 give 5.
            Dim maxJuzon As Integer = NullReplace.NInt(shohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Compute("MAX(KazeiKbn)", "KazeiKbn>=10 and KazeiKbn<=16")) - 10
            Dim maxKazei As Integer = NullReplace.NInt(shohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Compute("MAX(KazeiKbn)", "KazeiKbn>=20 and KazeiKbn<=26")) - 20
            shukeisakiJigyoKbn = CInt(IIf(maxJuzon > maxKazei, maxJuzon, maxKazei))

            '合計明細には非課税が表示されていないため、多業種の場合は、一番古い事業区分を表示するように処理
            If shukeisakiJigyoKbn < 1 Then
                ' A result below 1 occurs, for example, when only codes 10 and 20 are present.
                shukeisakiJigyoKbn = 4
            End If
        Else
            ' The first set business flag from 1 to 6 is the target, defaulting to 2. This branch
            ' never sets shukeisakiJigyoKbn, so the result carries 0 for it.
            Dim shukeisakiJigyo As Integer = 2
            If komonsakiRow.JigyoKbn1 = True Then
                shukeisakiJigyo = 1
            ElseIf komonsakiRow.JigyoKbn2 = True Then
                shukeisakiJigyo = 2
            ElseIf komonsakiRow.JigyoKbn3 = True Then
                shukeisakiJigyo = 3
            ElseIf komonsakiRow.JigyoKbn4 = True Then
                shukeisakiJigyo = 4
            ElseIf komonsakiRow.JigyoKbn5 = True Then
                shukeisakiJigyo = 5
            ElseIf komonsakiRow.JigyoKbn6 = True Then
                shukeisakiJigyo = 6
            End If

            For i As Integer = 1 To 2

                ' For base 10 and then base 20, every row coded from base to base+6, other than
                ' the target code, is merged into the target row with the same rate code and
                ' transitional flag. For example, with target 3, codes 10–12 and 14–16 fold into
                ' 13. Select returns an array, so rows added or deleted inside the loop don't
                ' disturb the walk.
                For Each koteiShisanzeiKazeiKbnRow As CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow In shohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.Select(String.Format("KazeiKbn>={0} and KazeiKbn<={1} and KazeiKbn<>{2}", i * 10, i * 10 + 6, i * 10 + shukeisakiJigyo), "ZeiritsuKbn ASC")
                    Dim row As CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow = shohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.FindByKazeiKbnZeiritsuKbnIsAfterKeikasochi(i * 10 + shukeisakiJigyo, koteiShisanzeiKazeiKbnRow.ZeiritsuKbn, koteiShisanzeiKazeiKbnRow.IsAfterKeikasochi)

                    If row Is Nothing Then
                        ' A missing target row is created with zero amounts and added to the table
                        ' before the sums go in.
                        row = SetNewRowData(shohizeiDenpyoKekkaData, i * 10 + shukeisakiJigyo, koteiShisanzeiKazeiKbnRow.ZeiritsuKbn, koteiShisanzeiKazeiKbnRow.IsAfterKeikasochi)
                        shohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.AddC_ZaiYosokuTotalShohizeiInfoRow(row)
                    End If

                    row.ZeikomiKingaku += koteiShisanzeiKazeiKbnRow.ZeikomiKingaku
                    row.ZeinukiKingaku += koteiShisanzeiKazeiKbnRow.ZeinukiKingaku
                    row.ZeigakuKingaku += koteiShisanzeiKazeiKbnRow.ZeigakuKingaku
                    row.FurikaegozeinukiKingaku += koteiShisanzeiKazeiKbnRow.FurikaegozeinukiKingaku
                    row.FurikaeshohizeiKingaku += koteiShisanzeiKazeiKbnRow.FurikaeshohizeiKingaku
                    row.SonotaKingakku += koteiShisanzeiKazeiKbnRow.SonotaKingakku
                    koteiShisanzeiKazeiKbnRow.Delete()
                Next
            Next

            ' Commits the deletions so the merged rows are gone from the table handed back.
            shohizeiDenpyoKekkaData.AcceptChanges()
        End If

        ret.OutputDataFlg = True
        ret.ShohizeiDenpyoKekkaData = shohizeiDenpyoKekkaData
        ret.BasicDs = getDs
        ret.ZeiritsuDs = zeiritsuDs

        ret.TokiWariai = tokiWariai
        ret.YokukiWariai = yokukiWariai
        ret.YokuyokukiWariai = yokuyokukiWariai
        ret.ShukeisakiJigyoKbn = shukeisakiJigyoKbn

        ' The purchase deduction label is set only for general taxation. Otherwise
        ' ShirekojoAnbunInfo keeps its default.
        If komonsakiRow.KazeiKbn = "0" Then
            ret.KazeiInfo = "免税"
        ElseIf komonsakiRow.KazeiKbn = "1" Then
            ret.KazeiInfo = "簡易課税"
        Else
            ret.KazeiInfo = "本則課税"
            If komonsakiRow.ShirekojoAnbunKbn = False Then
                ret.ShirekojoAnbunInfo = "一括比例配分方式"
            Else
                ret.ShirekojoAnbunInfo = "個別対応方式"
            End If
        End If

        ' Any other code leaves ShohizeiCalcMethod unset.
        Select Case getDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn
            Case "0"
                ret.ShohizeiCalcMethod = "積上計算方式"
            Case "1"
                ret.ShohizeiCalcMethod = "売上:積上計算方式/仕入:割戻計算方式"
            Case "2"
                ret.ShohizeiCalcMethod = "割戻計算方式"
            Case "3"
                ret.ShohizeiCalcMethod = "売上:割戻計算方式/仕入:積上計算方式"
        End Select

        ' Month 13 maps to 12 only from here on. For example, from 4 and to 13 give a span of 12 -
        ' 4 + 1 = 9 months.
        If fromInyoKikanTsukisu = 13 Then
            fromInyoKikanTsukisu = 12
        End If
        If toInyoKikanTsukisu = 13 Then
            toInyoKikanTsukisu = 12
        End If

        Dim dsRows As CZaiTsukisuData.C_ZaiTsukisuRow() = tsukisuData.C_ZaiTsukisu.Select($"KiKbn = '{CStr(1)}' and Tsukisu = {fromInyoKikanTsukisu}")

        ' If no row matches, FromInyoKikan keeps its default.
        If dsRows.Length() > 0 Then
            ret.FromInyoKikan = dsRows(0).KikanFrom
        End If

        dsRows = tsukisuData.C_ZaiTsukisu.Select($"KiKbn = '{CStr(1)}' and Tsukisu = {toInyoKikanTsukisu}")

        If dsRows.Length() > 0 Then
            ret.ToInyoKikan = dsRows(0).KikanTo
        End If

        ret.InyoKikanTsukisu = toInyoKikanTsukisu - fromInyoKikanTsukisu + 1

        Return ret
    End Function

    ''' <summary>
    ''' Builds a detached row with every amount at zero. The caller must add it to the table.
    ''' </summary>
    Private Function SetNewRowData(ByVal shohizeiDenpyoKekkaData As CZaiYosokuTotalShohizeiInfoData, ByVal kazeiKbn As Integer, ByVal zeiritsuKbn As String, ByVal isAfterKeikasochi As Boolean) As CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow

        Dim row As CZaiYosokuTotalShohizeiInfoData.C_ZaiYosokuTotalShohizeiInfoRow = shohizeiDenpyoKekkaData.C_ZaiYosokuTotalShohizeiInfo.NewC_ZaiYosokuTotalShohizeiInfoRow()
        row.KazeiKbn = kazeiKbn
        row.ZeiritsuKbn = zeiritsuKbn
        row.IsAfterKeikasochi = isAfterKeikasochi
        row.ZeikomiKingaku = 0
        row.ZeinukiKingaku = 0
        row.ZeigakuKingaku = 0
        row.FurikaegozeinukiKingaku = 0
        row.FurikaeshohizeiKingaku = 0
        row.SonotaKingakku = 0

        Return row
    End Function

    ' 日付に対する税率区分を取得
    Private Function GetZeiritsuKikan(ByVal checkDate As DateTime, ByVal zeiritsuDs As ZaiZeiritsuData) As Integer
        ' Only non-reduced codes other than 0 and 9 whose period covers the date count. When
        ' several overlap, the highest code wins.
        Dim rows = From z In zeiritsuDs.M_ZaiZeiritsu
                   Where Not (z.ZeiritsuKbn = "0" OrElse z.ZeiritsuKbn = "9") AndAlso z.ZeiritsuTekiyoKikanFrom <= checkDate AndAlso z.ZeiritsuTekiyoKikanTo >= checkDate AndAlso z.IsReducedTax = False
                   Order By z.ZeiritsuKbn Descending

        ' 0 means no rate applies. Callers use the result as an array index, and the percentage
        ' total skips index 0.
        If rows.Count() = 0 Then
            Return 0
        End If

        Return CInt(rows(0).ZeiritsuKbn)
    End Function

    ''' <summary>
    ''' Holds the amount share of a code whose start date is shared with other codes. Being a
    ''' structure, a copy taken from the dictionary must be written back after any change.
    ''' </summary>
    Public Structure ZeiritsuRateInfo
        Public ZeiritsuKbn As String
        Public IsReducedTax As Boolean
        Public FromDate As DateTime
        Public Wariai As Decimal
    End Structure
End Class
