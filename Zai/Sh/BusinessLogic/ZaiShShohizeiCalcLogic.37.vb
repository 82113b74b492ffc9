' Merges, totals and recalculates consumption-tax breakdown rows held in typed DataSets, changing
' the passed tables in place. SetShohizeiUchiwake folds caller-selected summary rows into per-ID
' breakdown rows, flipping signs by KariKashiKbn. SetFooter totals an ID's GyoKbn 1 rows into a
' new GyoKbn 2 footer row. SetShiharaitaikaAndShohizei copies TokuteiKazeiShiire and a derived tax
' into purchase rows per rate key. RecalcKojoShohizeigaku rebuilds KojoShohizeigakuKazei from
' fixed breakdown IDs and needs the ShiireKamotsuKbn 9 purchase row for the rate to exist already,
' which SetShiharaitaikaAndShohizei creates when called with kbn 9; GetSummaryTotalKingaku sums
' one column over twelve IDs.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    '==========================================================================================
    '* 【関数名】  SetShohizeiUchiwake
    '* 
    '* 【機能】    消費税内訳情報を設定
    '* 
    '* 【備考】
    '==========================================================================================
    Private Sub SetShohizeiUchiwake(ByVal shohizeiUchiwakeID As Integer, ByVal joken As String, ByVal kariKashiKbn As String, _
                            ByVal shohizeiUchiwakeShukeiInfo As CZaiShohizeiUchiwakeShukeiInfoData, _
                            ByVal shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData, ByVal zaiDivideJudgementDataRow As CZaiDivideJudgementData.C_ZaiDivideJudgementRow, _
                            ByVal zaiBasicInfoData As ZaiBasicInfoData)

        ' joken is passed to DataTable.Select unchanged, so it must be valid filter syntax; when
        ' no summary row matches, the loop never runs and the breakdown table is left untouched.
        Dim uchiwakeShukeiRows() As CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow = shohizeiUchiwakeShukeiInfo.C_ZaiShohizeiUchiwakeShukeiInfo.Select(joken)

        For i As Integer = CInt(0) To uchiwakeShukeiRows.Length - 1
            ' Looks for an existing breakdown row with the same ID, KamokuNaibuID, HojoNaibuID,
            ' KamokuKbn and ZeiritsuKbn; string columns are quoted in the filter and numeric ones
            ' are not. A match means amounts are added to that row instead of a new row being
            ' built.
            Dim shohizeiUchiwakeRows() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo. _
                                            Select(String.Format("ShohizeiUchiwakeID = {0} AND KamokuNaibuID = {1} AND HojoNaibuID = {2} AND KamokuKbn = '{3}' AND ZeiritsuKbn = '{4}'", shohizeiUchiwakeID, uchiwakeShukeiRows(i).KamokuNaibuID, uchiwakeShukeiRows(i).HojoNaibuID, uchiwakeShukeiRows(i).KamokuKbn, uchiwakeShukeiRows(i).ZeiritsuKbn))
            Dim sIncreDecre As Integer
            ' Sign factor for every amount copied below: +1 when the summary row's KariKashiKbn
            ' equals the kariKashiKbn argument, otherwise -1, so 1,000 from a row with the other
            ' KariKashiKbn is applied as -1,000.
            If kariKashiKbn.Equals(uchiwakeShukeiRows(i).KariKashiKbn) Then
                sIncreDecre = 1
            Else
                sIncreDecre = -1
            End If

            '◆　振替仕訳の消費税行に金額を持たせない（右側へ纏める）
            Dim furikaeShohizei As Boolean = False
            ' The flag is forced on when DirectDebitKbn is "2", DateTo is on or before a fixed
            ' cutoff date and KessanKbn is "0"; in every other case IsZeigakuAddCalc decides it
            ' for this breakdown ID.
            If zaiBasicInfoData.M_ZaiBasicInfo(0).DirectDebitKbn = "2" _
                AndAlso zaiDivideJudgementDataRow.DateTo <= New DateTime(2023, 9, 30) _
                AndAlso zaiDivideJudgementDataRow.KessanKbn = "0" Then
                furikaeShohizei = True
            Else
                furikaeShohizei = IsZeigakuAddCalc(shohizeiUchiwakeID, zaiDivideJudgementDataRow, zaiBasicInfoData)
            End If

            ' No existing row: a new one is built with GyoKbn 0, the account, rate and display
            ' fields copied from the summary row, and each amount multiplied by the sign factor.
            If shohizeiUchiwakeRows.Length = 0 Then
                Dim shohizeiUchiwakeRow As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.NewC_ZaiShohizeiUchiwakeInfoRow
                shohizeiUchiwakeRow.ShohizeiUchiwakeID = shohizeiUchiwakeID
                shohizeiUchiwakeRow.GyoKbn = CInt(0)
                shohizeiUchiwakeRow.KamokuNaibuID = uchiwakeShukeiRows(i).KamokuNaibuID
                shohizeiUchiwakeRow.NHojoNaibuID = uchiwakeShukeiRows(i).NHojoNaibuID
                shohizeiUchiwakeRow.ZeiritsuKbn = uchiwakeShukeiRows(i).ZeiritsuKbn
                shohizeiUchiwakeRow.Zeiritsu = uchiwakeShukeiRows(i).Zeiritsu
                shohizeiUchiwakeRow.NationalTexRate = uchiwakeShukeiRows(i).NationalTexRate
                shohizeiUchiwakeRow.IsReducedTax = uchiwakeShukeiRows(i).IsReducedTax
                shohizeiUchiwakeRow.KamokuCode = uchiwakeShukeiRows(i).KamokuCode
                shohizeiUchiwakeRow.KamokuCodeChar = uchiwakeShukeiRows(i).KamokuCodeChar
                shohizeiUchiwakeRow.HyojiName = uchiwakeShukeiRows(i).HyojiName
                shohizeiUchiwakeRow.NHojoCode = uchiwakeShukeiRows(i).NHojoCode
                shohizeiUchiwakeRow.NHojoHyojiName = uchiwakeShukeiRows(i).NHojoHyojiName
                shohizeiUchiwakeRow.KariKashiKbn = uchiwakeShukeiRows(i).KariKashiKbn
                shohizeiUchiwakeRow.BSPLKbn = uchiwakeShukeiRows(i).BSPLKbn
                shohizeiUchiwakeRow.NKamokuKbn = uchiwakeShukeiRows(i).NKamokuKbn
                shohizeiUchiwakeRow.NYosoShurui = uchiwakeShukeiRows(i).NYosoShurui
                shohizeiUchiwakeRow.ZeinukiTorihikiKingaku = uchiwakeShukeiRows(i).ZeinukiTorihikiKingaku * sIncreDecre
                shohizeiUchiwakeRow.ZeinukiTorihikiShohizei = uchiwakeShukeiRows(i).ZeinukiTorihikiShohizei * sIncreDecre
                shohizeiUchiwakeRow.ZeikomiTorihikiKingaku = uchiwakeShukeiRows(i).ZeikomiTorihikiKingaku * sIncreDecre
                shohizeiUchiwakeRow.ZeikomiTorihikiKingakuKari = uchiwakeShukeiRows(i).ZeikomiTorihikiKingakuKari * sIncreDecre
                shohizeiUchiwakeRow.ZeikomiTorihikiKingakuKashi = uchiwakeShukeiRows(i).ZeikomiTorihikiKingakuKashi * sIncreDecre
                shohizeiUchiwakeRow.ZeikomiTorihikiFurikaeShohizei = uchiwakeShukeiRows(i).ZeikomiTorihikiFurikaeShohizei * sIncreDecre

                ' With the flag on, the transfer tax is folded into ZeikomiTorihikiKingaku and its
                ' own column set to null, e.g. 10,000 and 800 become 10,800 and null.
                If furikaeShohizei Then
                    '◆　振替仕訳の消費税行に金額を持たせない（右側へ纏める）
                    shohizeiUchiwakeRow.ZeikomiTorihikiKingaku += shohizeiUchiwakeRow.ZeikomiTorihikiFurikaeShohizei
                    shohizeiUchiwakeRow.SetZeikomiTorihikiFurikaeShohizeiNull()
                End If

                shohizeiUchiwakeRow.Yushutsu = uchiwakeShukeiRows(i).Yushutsu * sIncreDecre
                shohizeiUchiwakeRow.HiKazeiYushutsu = uchiwakeShukeiRows(i).HiKazeiYushutsu * sIncreDecre
                shohizeiUchiwakeRow.HiKazeiUriage = uchiwakeShukeiRows(i).HiKazeiUriage * sIncreDecre
                shohizeiUchiwakeRow.TokuteiKazeiShiire = uchiwakeShukeiRows(i).TokuteiKazeiShiire * sIncreDecre
                shohizeiUchiwakeRow.HiKazeiShiire = uchiwakeShukeiRows(i).HiKazeiShiire * sIncreDecre
                shohizeiUchiwakeRow.YukashokenJyoto = uchiwakeShukeiRows(i).YukashokenJyoto * sIncreDecre
                shohizeiUchiwakeRow.ZeigaiTorihiki = uchiwakeShukeiRows(i).ZeigaiTorihiki * sIncreDecre
                ' The row is added only after every column is filled, so it enters the table
                ' complete.
                shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.AddC_ZaiShohizeiUchiwakeInfoRow(shohizeiUchiwakeRow)
            Else
                ' Only the first matching row receives the additions; rows returned by Select
                ' belong to the table, so the changes land in the table directly. The cast only
                ' gives .Item access to the same array.
                With DirectCast(shohizeiUchiwakeRows, IList(Of CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow))
                    .Item(0).ZeinukiTorihikiKingaku += uchiwakeShukeiRows(i).ZeinukiTorihikiKingaku * sIncreDecre
                    .Item(0).ZeinukiTorihikiShohizei += uchiwakeShukeiRows(i).ZeinukiTorihikiShohizei * sIncreDecre

                    '----------------------------------------------------------------------------------------------
                    .Item(0).ZeikomiTorihikiKingaku += uchiwakeShukeiRows(i).ZeikomiTorihikiKingaku * sIncreDecre
                    .Item(0).ZeikomiTorihikiKingakuKari += uchiwakeShukeiRows(i).ZeikomiTorihikiKingakuKari * sIncreDecre
                    .Item(0).ZeikomiTorihikiKingakuKashi += uchiwakeShukeiRows(i).ZeikomiTorihikiKingakuKashi * sIncreDecre
                    ' The summary row's transfer tax is first added to the existing value; with
                    ' the flag on, the whole accumulated transfer tax is then moved into
                    ' ZeikomiTorihikiKingaku and the column nulled.
                    .Item(0).ZeikomiTorihikiFurikaeShohizei += uchiwakeShukeiRows(i).ZeikomiTorihikiFurikaeShohizei * sIncreDecre
                    If furikaeShohizei Then
                        '◆　振替仕訳の消費税行に金額を持たせない（右側へ纏める）
                        .Item(0).ZeikomiTorihikiKingaku += shohizeiUchiwakeRows(0).ZeikomiTorihikiFurikaeShohizei
                        shohizeiUchiwakeRows(0).SetZeikomiTorihikiFurikaeShohizeiNull()
                    End If
                    '----------------------------------------------------------------------------------------------

                    .Item(0).Yushutsu += uchiwakeShukeiRows(i).Yushutsu * sIncreDecre
                    .Item(0).HiKazeiYushutsu += uchiwakeShukeiRows(i).HiKazeiYushutsu * sIncreDecre
                    .Item(0).HiKazeiUriage += uchiwakeShukeiRows(i).HiKazeiUriage * sIncreDecre
                    .Item(0).TokuteiKazeiShiire += uchiwakeShukeiRows(i).TokuteiKazeiShiire * sIncreDecre
                    .Item(0).HiKazeiShiire += uchiwakeShukeiRows(i).HiKazeiShiire * sIncreDecre
                    .Item(0).YukashokenJyoto += uchiwakeShukeiRows(i).YukashokenJyoto * sIncreDecre
                    .Item(0).ZeigaiTorihiki += uchiwakeShukeiRows(i).ZeigaiTorihiki * sIncreDecre
                End With
            End If
        Next

    End Sub

    '==========================================================================================
    '* 【関数名】  SetFooter
    '* 
    '* 【機能】    フッター行を設定
    '* 
    '* 【備考】
    '==========================================================================================
    Private Sub SetFooter(ByVal shohizeiUchiwakeID As Integer, ByVal shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData _
                        , ByVal totalHiKazeiUriage As Decimal)
        ' Running totals for the footer row; all start at 0, so an ID with no GyoKbn 1 rows still
        ' gets a footer of zeros.
        Dim sumZeigaiTorihiki As Decimal = 0
        Dim sumTotalKingaku As Decimal = 0
        Dim sumZeinukiKingaku As Decimal = 0
        Dim sumZeinukiZeikomiKingaku As Decimal = 0

        Dim sumZeinukiTorihikiKingaku As Decimal = 0
        Dim sumZeinukiTorihikiShohizei As Decimal = 0
        Dim sumZeikomiTorihikiKingaku As Decimal = 0
        Dim sumZeikomiTorihikiFurikaeShohizei As Decimal = 0
        Dim sumKazeiUriagedaka As Decimal = 0
        Dim sumYushutsu As Decimal = 0
        Dim sumHiKazeiYushutsu As Decimal = 0
        Dim sumHiKazeiUriage As Decimal = 0
        Dim sumTokuteiKazeiShiire As Decimal = 0
        Dim sumHiKazeiShiire As Decimal = 0
        Dim sumYukashokenJyoto As Decimal = 0
        Dim sumCaseAKazeiHyojungaku As Decimal = 0
        Dim sumCaseASyohizeigaku As Decimal = 0

        ' Only GyoKbn 1 rows of this ID are totalled, so existing GyoKbn 0 rows and any earlier
        ' footer (GyoKbn 2) are left out; calling this twice for one ID adds a second footer
        ' rather than counting the first one.
        Dim shohizeiUchiwakeRows() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo. _
                                            Select(String.Format("ShohizeiUchiwakeID = {0} AND GyoKbn = 1", shohizeiUchiwakeID))
        If shohizeiUchiwakeRows.Length <> 0 Then
            For i As Integer = CInt(0) To shohizeiUchiwakeRows.Length - 1
                sumZeinukiTorihikiKingaku += shohizeiUchiwakeRows(i).ZeinukiTorihikiKingaku
                sumZeinukiTorihikiShohizei += shohizeiUchiwakeRows(i).ZeinukiTorihikiShohizei
                sumZeikomiTorihikiKingaku += shohizeiUchiwakeRows(i).ZeikomiTorihikiKingaku
                sumZeikomiTorihikiFurikaeShohizei += shohizeiUchiwakeRows(i).ZeikomiTorihikiFurikaeShohizei
                sumKazeiUriagedaka += shohizeiUchiwakeRows(i).KazeiUriagedaka
                sumYushutsu += shohizeiUchiwakeRows(i).Yushutsu
                sumHiKazeiYushutsu += shohizeiUchiwakeRows(i).HiKazeiYushutsu
                sumHiKazeiUriage += shohizeiUchiwakeRows(i).HiKazeiUriage              '非課税売上
                sumTokuteiKazeiShiire += shohizeiUchiwakeRows(i).TokuteiKazeiShiire    '特定課税仕入
                sumHiKazeiShiire += shohizeiUchiwakeRows(i).HiKazeiShiire              '非課税仕入
                sumYukashokenJyoto += shohizeiUchiwakeRows(i).YukashokenJyoto
                sumZeigaiTorihiki += shohizeiUchiwakeRows(i).ZeigaiTorihiki
                sumZeinukiKingaku += shohizeiUchiwakeRows(i).ZeinukiKingaku
                sumTotalKingaku += shohizeiUchiwakeRows(i).TotalKingaku
                sumZeinukiZeikomiKingaku += shohizeiUchiwakeRows(i).ZeinukiKingaku
                sumCaseAKazeiHyojungaku += shohizeiUchiwakeRows(i).KazeiHyojungaku
                sumCaseASyohizeigaku += shohizeiUchiwakeRows(i).Shohizeigaku
            Next
        End If

        ' The footer is a new row with GyoKbn 2, added to the same table after the totals are
        ' taken.
        Dim shohizeiUchiwakeRow As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.NewC_ZaiShohizeiUchiwakeInfoRow

        shohizeiUchiwakeRow.ShohizeiUchiwakeID = shohizeiUchiwakeID
        shohizeiUchiwakeRow.GyoKbn = CInt(2)
        shohizeiUchiwakeRow.ZeinukiTorihikiKingaku = sumZeinukiTorihikiKingaku
        shohizeiUchiwakeRow.ZeinukiTorihikiShohizei = sumZeinukiTorihikiShohizei
        shohizeiUchiwakeRow.ZeikomiTorihikiKingaku = sumZeikomiTorihikiKingaku
        shohizeiUchiwakeRow.ZeikomiTorihikiFurikaeShohizei = sumZeikomiTorihikiFurikaeShohizei
        shohizeiUchiwakeRow.KazeiUriagedaka = sumKazeiUriagedaka
        shohizeiUchiwakeRow.Yushutsu = sumYushutsu
        shohizeiUchiwakeRow.HiKazeiYushutsu = sumHiKazeiYushutsu
        ' HiKazeiUriage stays 0 when the detail rows sum to 0; otherwise the caller's
        ' totalHiKazeiUriage replaces the detail sum, e.g. details summing to 300 with a total of
        ' 500 give 500.
        shohizeiUchiwakeRow.HiKazeiUriage = If(sumHiKazeiUriage = 0, sumHiKazeiUriage, totalHiKazeiUriage)           '非課税売上
        shohizeiUchiwakeRow.TokuteiKazeiShiire = sumTokuteiKazeiShiire  '特定課税仕入
        shohizeiUchiwakeRow.HiKazeiShiire = sumHiKazeiShiire            '非課税仕入
        shohizeiUchiwakeRow.YukashokenJyoto = sumYukashokenJyoto
        shohizeiUchiwakeRow.ZeigaiTorihiki = sumZeigaiTorihiki
        shohizeiUchiwakeRow.TotalKingaku = sumTotalKingaku
        shohizeiUchiwakeRow.ZeinukiKingaku = sumZeinukiKingaku
        shohizeiUchiwakeRow.ZeinukiZeikomiKingaku = sumZeinukiZeikomiKingaku
        ' KazeiHyojungaku is written only for ID 0 and left at the new row's default for other
        ' IDs, while Shohizeigaku is written for every ID.
        If shohizeiUchiwakeID = 0 Then
            shohizeiUchiwakeRow.KazeiHyojungaku = sumCaseAKazeiHyojungaku
        End If
        shohizeiUchiwakeRow.Shohizeigaku = sumCaseASyohizeigaku
        shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.AddC_ZaiShohizeiUchiwakeInfoRow(shohizeiUchiwakeRow)
    End Sub

    '==========================================================================================
    '* 【関数名】  SetShiharaitaikaAndShohizei
    '* 
    '* 【機能】    支払対価または消費税を設定
    '* 
    '* 【備考】
    '==========================================================================================
    Private Sub SetShiharaitaikaAndShohizei(ByVal shiireKamotsuKbn As Integer, ByVal uchiwakeID As Integer, _
                                            ByVal clmShiharaiTaikagaku As String, ByVal clmShohizeigaku As String, _
                                            ByVal listZeiritsuKbn As List(Of String), _
                                            ByVal listZeiritsu As Dictionary(Of String, Decimal), _
                                            ByVal listNationalTexRate As Dictionary(Of String, Decimal), _
                                            ByVal listIsReducedTax As Dictionary(Of String, Boolean), _
                                            ByVal kazeiShiireKamotsuInfo As CZaiKazeiShiireKamotsuInfoData, _
                                            ByVal shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData)

        ' Handles one rate key at a time in list order. listZeiritsu is read for every key;
        ' listNationalTexRate is read on every key only when the rate check below passes, and
        ' listIsReducedTax only when a new row is built. A missing key makes the Dictionary
        ' indexer throw KeyNotFoundException.
        For Each sZeiritsuKbn As String In listZeiritsuKbn
            Dim added As Boolean = False
            ' Finds the GyoKbn 0 purchase row for this kbn and rate key; the first match is
            ' reused, otherwise a new row is prepared with the rate values copied from the
            ' dictionaries.
            Dim KazeiShiireKamotsuRows() = kazeiShiireKamotsuInfo.C_ZaiKazeiShiireKamotsuInfo.Select( _
                String.Format("GyoKbn = 0 AND ShiireKamotsuKbn = {0} AND ZeiritsuKbn = '{1}'", shiireKamotsuKbn, sZeiritsuKbn))
            Dim KazeiShiireKamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow
            If KazeiShiireKamotsuRows.Length = 0 Then
                KazeiShiireKamotsuRow = kazeiShiireKamotsuInfo.C_ZaiKazeiShiireKamotsuInfo.NewC_ZaiKazeiShiireKamotsuInfoRow
                KazeiShiireKamotsuRow.GyoKbn = CInt(0) '0:集計行　2:フッター行
                KazeiShiireKamotsuRow.ShiireKamotsuKbn = shiireKamotsuKbn
                KazeiShiireKamotsuRow.ZeiritsuKbn = sZeiritsuKbn
                KazeiShiireKamotsuRow.Zeiritsu = listZeiritsu(sZeiritsuKbn)
                KazeiShiireKamotsuRow.NationalTexRate = listNationalTexRate(sZeiritsuKbn)
                KazeiShiireKamotsuRow.IsReducedTax = listIsReducedTax(sZeiritsuKbn)
                added = True
            Else
                KazeiShiireKamotsuRow = KazeiShiireKamotsuRows(0)
            End If

            ' Only rates of 8 or more get the two named columns filled; rows for lower rates are
            ' still created, if absent, but get no amounts here.
            If 8 <= listZeiritsu(sZeiritsuKbn) Then
                '標準税率（行）
                Dim shohizeiUchiwakeRows() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow = shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo. _
                Select(String.Format("ShohizeiUchiwakeID = {0} AND GyoKbn = 1 AND ZeiritsuKbn = '{1}'", uchiwakeID, sZeiritsuKbn))
                ' The source is the first GyoKbn 1 breakdown row for uchiwakeID and this rate key;
                ' when there is none, the columns keep whatever they held.
                If 0 < shohizeiUchiwakeRows.Length Then
                    KazeiShiireKamotsuRow(clmShiharaiTaikagaku) = shohizeiUchiwakeRows(0).TokuteiKazeiShiire
                    ' Columns are written by name, so clmShiharaiTaikagaku and clmShohizeigaku
                    ' must name columns of the purchase table. Tax is TokuteiKazeiShiire ×
                    ' NationalTexRate / 100 truncated by RoundDown to 0 decimals: 123,456 at 7.8
                    ' gives 9,629.568, stored as 9,629.
                    KazeiShiireKamotsuRow(clmShohizeigaku) = Framework.Library.Math.RoundDown(shohizeiUchiwakeRows(0).TokuteiKazeiShiire * listNationalTexRate(sZeiritsuKbn) / 100, 0)
                End If
            End If

            ' A newly built row joins the table only after its amounts are set; a reused row was
            ' changed in place.
            If added Then
                kazeiShiireKamotsuInfo.C_ZaiKazeiShiireKamotsuInfo.AddC_ZaiKazeiShiireKamotsuInfoRow(KazeiShiireKamotsuRow)
            End If
        Next

    End Sub

    '==========================================================================================
    '* 【関数名】  RecalcKojoShohizeigaku
    '* 
    '* 【機能】    控除対象消費税額を再計算
    '* 
    '* 【備考】
    '==========================================================================================
    Private Sub RecalcKojoShohizeigaku(ByVal zeiritsuKbn As String, ByVal isZengakuKojo As Boolean, _
                                       ByVal workKazeiUriageWariai As Decimal, _
                                       ByVal kazeiShiireKamotsuInfo As CZaiKazeiShiireKamotsuInfoData, _
                                       ByVal shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData, _
                                       ByVal gassanShohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData, _
                                       ByVal komonsakiInfo As CmmKomonsakiInfoData, _
                                       ByVal userContext As UserContextData)
        Dim KazeiShiireKamotsuRow As CZaiKazeiShiireKamotsuInfoData.C_ZaiKazeiShiireKamotsuInfoRow
        '共通
        Dim KojoShohizeigaku As Decimal = 0
        '限定
        Dim KojoShohizeigaku80 As Decimal = 0
        Dim KojoShohizeigaku78 As Decimal = 0
        Dim KojoShohizeigaku63 As Decimal = 0
        'ワーク
        Dim shohizeiUchiwakeRows() As CZaiShohizeiUchiwakeInfoData.C_ZaiShohizeiUchiwakeInfoRow

        ' Takes the first GyoKbn 0 row with ShiireKamotsuKbn 9 for this rate key; the row must
        ' already exist, because indexing an empty Select result throws IndexOutOfRangeException.
        KazeiShiireKamotsuRow = kazeiShiireKamotsuInfo.C_ZaiKazeiShiireKamotsuInfo. _
                                Select(String.Format("GyoKbn = 0 AND ShiireKamotsuKbn = {0} AND ZeiritsuKbn = '{1}'", 9, zeiritsuKbn))(0)

        ' The common total starts from breakdown IDs 2, 3, 6 and 7: ID 6 is subtracted and the
        ' other three added, each using the first matching row only.
        Dim kojoKeigenUchiwakeIDArr() As Integer = {2, 3, 6, 7}
        For Each kojoKeigenUchiwakeID As Integer In kojoKeigenUchiwakeIDArr
            ' When the fiscal year starts on or after a fixed cutoff date, these IDs are read from
            ' gassanShohizeiUchiwakeInfo; for earlier years they come from shohizeiUchiwakeInfo.
            If #4/1/2012# <= userContext.Komonsaki.FromJigyoNendo.Date Then
                shohizeiUchiwakeRows = SelectShohizeiUchiwakeRow(gassanShohizeiUchiwakeInfo, CStr(kojoKeigenUchiwakeID), zeiritsuKbn)
            Else
                shohizeiUchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo, CStr(kojoKeigenUchiwakeID), zeiritsuKbn)
            End If
            If 0 < shohizeiUchiwakeRows.Length Then
                If kojoKeigenUchiwakeID = 6 Then
                    KojoShohizeigaku -= shohizeiUchiwakeRows(0).Shohizeigaku
                Else
                    KojoShohizeigaku += shohizeiUchiwakeRows(0).Shohizeigaku
                End If
            End If
        Next

        ' IDs 8 to 15 are always read from gassanShohizeiUchiwakeInfo; the odd IDs 9, 11, 13 and
        ' 15 are subtracted and the even ones added, so ID 8 at 500 and ID 9 at 120 add 380 in
        ' total.
        For sUchiwakeID As Integer = 8 To 15
            Dim uchiwakeRows() = SelectShohizeiUchiwakeRow(gassanShohizeiUchiwakeInfo, CStr(sUchiwakeID), zeiritsuKbn)
            If 0 < uchiwakeRows.Length Then
                Select Case sUchiwakeID
                    Case 9, 11, 13, 15
                        KojoShohizeigaku -= uchiwakeRows(0).Shohizeigaku
                    Case Else
                        KojoShohizeigaku += uchiwakeRows(0).Shohizeigaku
                End Select
            End If
        Next

        ' With isZengakuKojo, the common total is stored as it stands and workKazeiUriageWariai is
        ' not applied.
        If isZengakuKojo = True Then
            KazeiShiireKamotsuRow.KojoShohizeigakuKazei = KojoShohizeigaku
        Else

            ' IDs 62 to 67 are read from shohizeiUchiwakeInfo, and each row's TokuteiKazeiShiire ×
            ' NationalTexRate / 100, truncated to 0 decimals, goes into one of three buckets: 62
            ' and 65, 63 and 66, or 64 and 67.
            For sUchiwakeID As Integer = 62 To 67
                shohizeiUchiwakeRows = SelectShohizeiUchiwakeRow(shohizeiUchiwakeInfo, CStr(sUchiwakeID), zeiritsuKbn)
                If 0 < shohizeiUchiwakeRows.Length Then
                    Select Case sUchiwakeID
                        Case 62, 65
                            KojoShohizeigaku80 += Framework.Library.Math.RoundDown(shohizeiUchiwakeRows(0).TokuteiKazeiShiire * shohizeiUchiwakeRows(0).NationalTexRate / 100, 0)
                        Case 63, 66
                            KojoShohizeigaku78 += Framework.Library.Math.RoundDown(shohizeiUchiwakeRows(0).TokuteiKazeiShiire * shohizeiUchiwakeRows(0).NationalTexRate / 100, 0)
                        Case 64, 67
                            KojoShohizeigaku63 += Framework.Library.Math.RoundDown(shohizeiUchiwakeRows(0).TokuteiKazeiShiire * shohizeiUchiwakeRows(0).NationalTexRate / 100, 0)
                        Case Else
                    End Select
                End If
            Next

            ' When ShirekojoAnbunKbn is False and the ratio is below 0.95, all three buckets are
            ' added before the ratio is applied and the result truncated: a total of 10,000 plus
            ' 500 in buckets at 0.9 gives 9,450. At 0.95 or above the buckets are ignored, so
            ' 10,000 at 0.96 gives 9,600.
            If komonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = False Then
                '課税売上割合が95％未満の場合
                If workKazeiUriageWariai < 0.95 Then
                    '加算
                    KojoShohizeigaku += KojoShohizeigaku80
                    KojoShohizeigaku += KojoShohizeigaku78
                    KojoShohizeigaku += KojoShohizeigaku63
                End If
                KazeiShiireKamotsuRow.KojoShohizeigakuKazei = Framework.Library.Math.RoundDown(KojoShohizeigaku * workKazeiUriageWariai, 0)
            ElseIf komonsakiInfo.M_CmmKomonsakiInfo(0).ShirekojoAnbunKbn = True Then
                '限定分
                Dim KojoShohizeigakuKazei As Decimal = KazeiShiireKamotsuRow.KojoShohizeigakuKazei
                ' When ShirekojoAnbunKbn is True, the work starts from the KojoShohizeigakuKazei
                ' and KojoShohizeigaku values already stored in the row, not from the total built
                ' above. Below 0.95, the 62/65 bucket is added to the first value and the 64/67
                ' bucket to the second.
                Dim KojoShohizeigakuKyotsu As Decimal = KazeiShiireKamotsuRow.KojoShohizeigaku
                '課税売上割合が95％未満の場合
                If workKazeiUriageWariai < 0.95 Then
                    '加算
                    KojoShohizeigakuKazei += KojoShohizeigaku80
                    KojoShohizeigakuKyotsu += KojoShohizeigaku63
                End If
                ' With JunzuruWariai 0, the second value is scaled by workKazeiUriageWariai;
                ' otherwise JunzuruWariai is taken as a percentage, so 5,000 at 80 adds
                ' RoundDown(4,000) = 4,000 to the first value.
                If CInt(0) = komonsakiInfo.M_CmmKomonsakiInfo(0).JunzuruWariai Then
                    KazeiShiireKamotsuRow.KojoShohizeigakuKazei = KojoShohizeigakuKazei + Framework.Library.Math.RoundDown(KojoShohizeigakuKyotsu * workKazeiUriageWariai, 0)
                Else
                    KazeiShiireKamotsuRow.KojoShohizeigakuKazei = KojoShohizeigakuKazei + Framework.Library.Math.RoundDown(KojoShohizeigakuKyotsu * komonsakiInfo.M_CmmKomonsakiInfo(0).JunzuruWariai / 100, 0)
                End If
            End If

        End If

    End Sub
    '==========================================================================================
    '* 【関数名】  GetSummaryTotalKingaku
    '* 
    '* 【機能】    指定の区分から集計する
    '* 
    '* 【備考】
    '==========================================================================================
    Private Function GetSummaryTotalKingaku(ByVal shohizeiUchiwakeInfo As CZaiShohizeiUchiwakeInfoData, _
                                            ByVal columnName As String, _
                                            ByVal uchiwakeID1 As Integer, ByVal uchiwakeID2 As Integer, _
                                            ByVal uchiwakeID3 As Integer, ByVal uchiwakeID4 As Integer,
                                            ByVal uchiwakeID5 As Integer, ByVal uchiwakeID6 As Integer,
                                            ByVal uchiwakeID7 As Integer, ByVal uchiwakeID8 As Integer,
                                            ByVal uchiwakeID9 As Integer, ByVal uchiwakeID10 As Integer,
                                            ByVal uchiwakeID11 As Integer, ByVal uchiwakeID12 As Integer) As Decimal
        ' All twelve IDs go into one IN list, so a repeated ID still counts each row once. Rows
        ' with Zeiritsu 0, and rows whose GyoKbn is not 1, are excluded from the sum.
        Dim searchFilter As String = "ShohizeiUchiwakeID in({0},{1},{2},{3},{4},{5},{6},{7},{8},{9},{10},{11}) AND " + _
                                     "Zeiritsu<>0 AND GyoKbn = 1"
        Dim filter As String = String.Format(searchFilter, _
                                             uchiwakeID1, uchiwakeID2, uchiwakeID3, uchiwakeID4,
                                             uchiwakeID5, uchiwakeID6, uchiwakeID7,
                                             uchiwakeID8, uchiwakeID9, uchiwakeID10,
                                             uchiwakeID11, uchiwakeID12)

        ' columnName is inserted unquoted into Sum(), so it must be a numeric column of the table.
        ' Compute returns DBNull when no row matches, and that result goes through
        ' NullReplace.NDec before it is returned as a Decimal.
        Return NullReplace.NDec(shohizeiUchiwakeInfo.C_ZaiShohizeiUchiwakeInfo.Compute( _
                String.Format("Sum({0})", columnName), _
                filter))
    End Function

End Class
