' Builds the figures for a consumption-tax review screen and works out a taxable-sales ratio for
' the client taken from the user context. ShohizeiKentoInfoInyo reads the client master, the
' stored prior-period tax amounts, the account balances and the aggregates from
' ZaiShShohizeiCalcLogicDac, and copies them into one new C_ZaiShohizeiKentoInyoInfo row. It also
' calls KamikiKazeiUriageKyuyoShiharaiShukei in the same class to get the first-half figures.
' KazeiUriageWariaiCalc needs no database state except the ShohizeiCalcMethodKbn setting: it sums
' a caller-supplied summary dataset per ZeiritsuKbn and returns a percentage.
' GetShohizeiKamokuShukei only turns its serial-number array into text and hands everything to the
' data-access layer.
Option Strict Off
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data
Imports Jalnorex.Ixvorio.Zai.Sh.DataAccess

Partial Public Class ZaiShShohizeiCalcLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Every source is fully loaded before the result row is built, and the helper objects are
    ''' dropped once used. The method indexes row 0 of the client master, the aggregate and the
    ''' first-half tables without checking, so each query must return at least one row or the method
    ''' throws.
    ''' </summary>
    Public Function ShohizeiKentoInfoInyo(ByVal userContext As UserContextData) As CZaiShohizeiKentoInyoInfoData
        Dim cmmKomonsakiInfoDac = New CmmKomonsakiInfoDac()
        Dim cmmKomonsakiInfoDs = DirectCast(cmmKomonsakiInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), CmmKomonsakiInfoData)
        cmmKomonsakiInfoDac = Nothing

        Dim zaiZenkiZenzenkiShohizeigakuDac = New ZaiZenkiZenzenkiShohizeigakuDac()
        ' Only the KiKbn "1" row of the stored prior-period amounts is requested, and the same key
        ' is used when a missing row is created below.
        Dim zaiZenkiZenzenkiShohizeigakuDs = DirectCast(zaiZenkiZenzenkiShohizeigakuDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, "1", Nothing, Nothing, 0), ZaiZenkiZenzenkiShohizeigakuData)
        zaiZenkiZenzenkiShohizeigakuDac = Nothing

        ' When nothing is stored, a blank row keyed by office, client and KiKbn "1" is added in
        ' memory only, so that the row 0 read further down always exists. This method never writes
        ' the row back.
        If zaiZenkiZenzenkiShohizeigakuDs.M_ZaiZenkiZenzenkiShohizeigaku.Count = 0 Then
            Dim zenkiRow As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow = zaiZenkiZenzenkiShohizeigakuDs.M_ZaiZenkiZenzenkiShohizeigaku.NewM_ZaiZenkiZenzenkiShohizeigakuRow()
            zenkiRow.JimushoID = userContext.JimushoID
            zenkiRow.NaibuID = userContext.Komonsaki.NaibuID
            zenkiRow.KiKbn = "1"
            zaiZenkiZenzenkiShohizeigakuDs.M_ZaiZenkiZenzenkiShohizeigaku.AddM_ZaiZenkiZenzenkiShohizeigakuRow(zenkiRow)
        End If

        Dim zaiFwGetKamokuZandakaInfoLogic = New ZaiFw2ZandakaLogic()
        ' Balances are requested with the same KiKbn "1". A Nothing result is tolerated later, and
        ' both tax totals then stay 0.
        Dim kamokuZandakaDs = zaiFwGetKamokuZandakaInfoLogic.GetKamokuZandakaInfo(userContext, "1", Nothing, Nothing, 0)
        zaiFwGetKamokuZandakaInfoLogic = Nothing

        Dim kanjoKamokuLogic = New ZaiFwKanjoKamokuLogic()
        ' Each lookup returns the accounts tagged with the given element identifier, and there may
        ' be more than one. Their balances are added together below.
        Dim kariukeShohizeiKanjoKamokuDs = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KariukeShohizei")
        Dim karibaraiShohizeiKanjoKamokuDs = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(userContext, "KaribaraiShohizei")
        kanjoKamokuLogic = Nothing

        Dim shohizeiKentoShukeiDs As CZaiShohizeiKentoShukeiData = DirectCast(New ZaiShShohizeiCalcLogicDac().GetShohizeiKentoShukei(userContext, Nothing, Nothing, 0), CZaiShohizeiKentoShukeiData)

        Dim shohizeiKentoInfoDs As New CZaiShohizeiKentoInyoInfoData()

        Dim zenkiZenzenkiShohizeigakuRow As ZaiZenkiZenzenkiShohizeigakuData.M_ZaiZenkiZenzenkiShohizeigakuRow = zaiZenkiZenzenkiShohizeigakuDs.M_ZaiZenkiZenzenkiShohizeigaku(0)
        Dim kentoInyoInfoRow As CZaiShohizeiKentoInyoInfoData.C_ZaiShohizeiKentoInyoInfoRow = shohizeiKentoInfoDs.C_ZaiShohizeiKentoInyoInfo.NewC_ZaiShohizeiKentoInyoInfoRow()
        kentoInyoInfoRow.Kisu = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).Kisu
        kentoInyoInfoRow.FromJigyoNendo = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).FromJigyoNendo
        kentoInyoInfoRow.ToJigyoNendo = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).ToJigyoNendo
        kentoInyoInfoRow.KazeiKbn = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).KazeiKbn
        kentoInyoInfoRow.JigyoKbn1 = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).JigyoKbn1
        kentoInyoInfoRow.JigyoKbn2 = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).JigyoKbn2
        kentoInyoInfoRow.JigyoKbn3 = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).JigyoKbn3
        kentoInyoInfoRow.JigyoKbn4 = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).JigyoKbn4
        kentoInyoInfoRow.JigyoKbn5 = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).JigyoKbn5
        kentoInyoInfoRow.JigyoKbn6 = cmmKomonsakiInfoDs.M_CmmKomonsakiInfo(0).JigyoKbn6
        kentoInyoInfoRow.NKazeiUriagedaka = shohizeiKentoShukeiDs.C_ZaiShohizeiKentoShukei(0).NKazeiUriage
        ' Passing False tells the first-half query that the call does not come from journal entry.
        ' Only the two first-half amounts are copied, and then the dataset is disposed because
        ' nothing else holds it.
        Dim tokuteiKikanDs = KamikiKazeiUriageKyuyoShiharaiShukei(userContext, False)
        kentoInyoInfoRow.NKamikiKazeiUriage = tokuteiKikanDs.C_ZaiShohizeiKentoTokuteiKikan(0).NKamikiKazeiUriage
        kentoInyoInfoRow.NKamikiKyuyoShiharaiGaku = tokuteiKikanDs.C_ZaiShohizeiKentoTokuteiKikan(0).NKamikiKyuyoShiharaiGaku
        tokuteiKikanDs.Dispose()

        Dim kariukeShohizeigaku As Decimal = 0
        ' For each account linked to KariukeShohizei, the balance table is filtered by numeric
        ' KamokuNaibuID. Only Zandaka13 of the first matching row counts, and a null value adds
        ' nothing. For example, two accounts with balances 30000 and 5000 give 35000. When no
        ' balance rows exist, the total stays 0.
        If kamokuZandakaDs IsNot Nothing AndAlso 0 < kamokuZandakaDs.C_ZaiKamokuZandaka.Count Then
            Dim kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            Dim kamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
            For Each kanjoKamokuRow In DirectCast(kariukeShohizeiKanjoKamokuDs.M_ZaiKanjoKamoku, DataTable).Rows
                kamokuZandakaRows = CType(DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0}", kanjoKamokuRow.KamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                If 0 < kamokuZandakaRows.Length AndAlso Not kamokuZandakaRows(0).IsZandaka13Null Then
                    kariukeShohizeigaku = kariukeShohizeigaku + kamokuZandakaRows(0).Zandaka13
                End If
            Next
        End If
        kentoInyoInfoRow.KariukeShohizeigaku = kariukeShohizeigaku
        kentoInyoInfoRow.NKazeiShiiredaka = shohizeiKentoShukeiDs.C_ZaiShohizeiKentoShukei(0).NKazeiShiire

        Dim karibaraiShohizeigaku As Decimal = 0
        ' Same summation as above, but over the KaribaraiShohizei accounts, filling
        ' KaribaraiShohizeigaku.
        If kamokuZandakaDs IsNot Nothing AndAlso 0 < kamokuZandakaDs.C_ZaiKamokuZandaka.Count Then
            Dim kanjoKamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow
            Dim kamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
            For Each kanjoKamokuRow In DirectCast(karibaraiShohizeiKanjoKamokuDs.M_ZaiKanjoKamoku, DataTable).Rows
                kamokuZandakaRows = CType(DirectCast(kamokuZandakaDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0}", kanjoKamokuRow.KamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                If 0 < kamokuZandakaRows.Length AndAlso Not kamokuZandakaRows(0).IsZandaka13Null Then
                    karibaraiShohizeigaku = karibaraiShohizeigaku + kamokuZandakaRows(0).Zandaka13
                End If
            Next
        End If
        kentoInyoInfoRow.KaribaraiShohizeigaku = karibaraiShohizeigaku

        ' Each figure adds the national and the regional part taken from the prior-period row.
        ' When that row was created blank above, these fields keep whatever defaults the typed row
        ' supplies.
        kentoInyoInfoRow.HonsokuZeigaku = zenkiZenzenkiShohizeigakuRow.ShohizeiHonsoku + zenkiZenzenkiShohizeigakuRow.ChihoShohizeiHonsoku
        kentoInyoInfoRow.KaniZeigaku = zenkiZenzenkiShohizeigakuRow.ShohizeiKanni + zenkiZenzenkiShohizeigakuRow.ChihoShohizeiKanni

        shohizeiKentoInfoDs.C_ZaiShohizeiKentoInyoInfo.AddC_ZaiShohizeiKentoInyoInfoRow(kentoInyoInfoRow)

        Return shohizeiKentoInfoDs
    End Function

    ''' <summary>
    ''' A thin wrapper: the flag goes through unchanged to the data-access call, and the untyped
    ''' result is cast to the typed dataset.
    ''' </summary>
    Public Function KamikiKazeiUriageKyuyoShiharaiShukei(ByVal userContext As UserContextData, ByVal isFromShiwakeInput As Boolean) As CZaiShohizeiKentoTokuteiKikanData
        Dim shohizeiCalcLogic = New ZaiShShohizeiCalcLogicDac()
        Return DirectCast(shohizeiCalcLogic.GetKamikiKazeiUriageKyuyoShiharai(userContext, isFromShiwakeInput, Nothing, Nothing, 0), CZaiShohizeiKentoTokuteiKikanData)
    End Function

    ''' <summary>
    ''' Returns a percentage with at most two decimals, clamped to the range 0 to 100. The numerator
    ''' is built per ZeiritsuKbn from the rows with KamokuKbn '0'. The denominator adds a few
    ''' amounts that are not split by ZeiritsuKbn.
    ''' </summary>
    Public Function KazeiUriageWariaiCalc(ByVal userContext As UserContextData, ByVal shohizeiUchiwakeShukeiInfoDs As CZaiShohizeiUchiwakeShukeiInfoData) As Decimal
        Const MAX_PER As Decimal = 100

        ' Maps each ZeiritsuKbn to the divisor percent used to scale amounts. For example, 108
        ' scales a 10800 total by 100 / 108, which gives 10000.
        Dim DEFAULT_SHIIRE_PER As New Dictionary(Of String, Decimal)

        DEFAULT_SHIIRE_PER.Add("1", 103)
        DEFAULT_SHIIRE_PER.Add("2", 105)
        DEFAULT_SHIIRE_PER.Add("3", 108)
        DEFAULT_SHIIRE_PER.Add("4", 108)
        DEFAULT_SHIIRE_PER.Add("5", 110)

        ' Only ShohizeiCalcMethodKbn of row 0 is read from this dataset. It picks the formula used
        ' in the summing loop.
        Dim zaiBasicInfoDs = DirectCast(New ZaiBasicInfoDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiBasicInfoData)

        Dim zeiritsuKbnList As New List(Of String)

        ' Collects each distinct ZeiritsuKbn among the rows whose Zeiritsu is not 0, in the order
        ' first seen. All the arrays below are indexed in parallel with this list. When it is
        ' empty, the arrays have no elements, the sum stays 0 and the result is 0.
        For Each row As CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow In CType(DirectCast(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo, DataTable).Select("Zeiritsu <> 0"), CZaiShohizeiUchiwakeShukeiInfoData.C_ZaiShohizeiUchiwakeShukeiInfoRow())
            If Not zeiritsuKbnList.Contains(row.ZeiritsuKbn) Then
                zeiritsuKbnList.Add(row.ZeiritsuKbn)
            End If
        Next

        Dim zeiritsuKbnTypes As String() = zeiritsuKbnList.ToArray()

        '課売上の税率ごと
        Dim kauriageJidoShiwakeCount(zeiritsuKbnTypes.Length - 1) As Decimal

        Dim kauriageShohizei(zeiritsuKbnTypes.Length - 1) As Decimal

        Dim kauriageKazeiFurikae(zeiritsuKbnTypes.Length - 1) As Decimal
        Dim kauriageKazeiFurikaeShohizei(zeiritsuKbnTypes.Length - 1) As Decimal

        '非課売上の税率ごと
        Dim hikauriageKazeiFurikae(zeiritsuKbnTypes.Length - 1) As Decimal
        Dim hikauriageKazeiFurikaeShohizei(zeiritsuKbnTypes.Length - 1) As Decimal

        '課仕入の税率ごと
        Dim kashiireKazeiFurikae(zeiritsuKbnTypes.Length - 1) As Decimal

        Dim kashiireKazeiFurikaeShohizei(zeiritsuKbnTypes.Length - 1) As Decimal

        Dim hikauriageKazeiFurikae10(zeiritsuKbnTypes.Length - 1) As Decimal
        Dim hikauriageKazeiFurikaeShohizei10(zeiritsuKbnTypes.Length - 1) As Decimal

        Dim hikashiireTadashiiShohizei1(zeiritsuKbnTypes.Length - 1) As Decimal
        Dim hikashiireTadashiiShohizei2(zeiritsuKbnTypes.Length - 1) As Decimal

        ' Each Compute sums one column over the rows with KamokuKbn '0', the current ZeiritsuKbn
        ' and a KazeiKbn range or exact value. The result goes through NullReplace.NDec before it
        ' is stored.
        For index = 0 To zeiritsuKbnTypes.Length - 1

            '課売上
            kauriageJidoShiwakeCount(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(ZeinukiTorihikiKingaku)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND 10 <= KazeiKbn AND KazeiKbn <= 16"))
            kauriageShohizei(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(ZeinukiTorihikiShohizei)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND 10 <= KazeiKbn AND KazeiKbn <= 16"))
            kauriageKazeiFurikae(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(ZeikomiTorihikiKingaku)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND 10 <= KazeiKbn AND KazeiKbn <= 16"))
            kauriageKazeiFurikaeShohizei(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(ZeikomiTorihikiFurikaeShohizei)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND 10 <= KazeiKbn AND KazeiKbn <= 16"))

            hikauriageKazeiFurikae(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(ZeinukiTorihikiKingaku)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND 20 <= KazeiKbn AND KazeiKbn <= 26"))
            hikauriageKazeiFurikaeShohizei(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(ZeinukiTorihikiShohizei)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND 20 <= KazeiKbn AND KazeiKbn <= 26"))
            kashiireKazeiFurikae(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(ZeikomiTorihikiKingaku)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND 20 <= KazeiKbn AND KazeiKbn <= 26"))
            kashiireKazeiFurikaeShohizei(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(ZeikomiTorihikiFurikaeShohizei)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND 20 <= KazeiKbn AND KazeiKbn <= 26"))

            ' These four sums each use one exact KazeiKbn value (30 to 33). They enter the total
            ' as two differences: the 30 sum minus the 31 sum, and the 32 sum minus the 33 sum.
            hikauriageKazeiFurikae10(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(Yushutsu)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND KazeiKbn = {30}"))
            hikauriageKazeiFurikaeShohizei10(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(Yushutsu)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND KazeiKbn = {31}"))

            hikashiireTadashiiShohizei1(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(HiKazeiYushutsu)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND KazeiKbn = {32}"))
            hikashiireTadashiiShohizei2(index) = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(HiKazeiYushutsu)", $"KamokuKbn = '0' AND ZeiritsuKbn = '{zeiritsuKbnTypes(index)}' AND KazeiKbn = {33}"))

        Next

        ' These three sums ignore ZeiritsuKbn, so they are counted once. They go only into the
        ' denominator, not into sum.
        Dim hikauriageKazeiFurikaeKingaku = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(HiKazeiUriage)", $"KamokuKbn = '0' AND KazeiKbn = {34}"))
        Dim hikashiireTadashiiShohizeigaku = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(HiKazeiUriage)", $"KamokuKbn = '0' AND KazeiKbn = {35}"))
        Dim hikashiireShinkokuHojoKakari = NullReplace.NDec(shohizeiUchiwakeShukeiInfoDs.C_ZaiShohizeiUchiwakeShukeiInfo.Compute("SUM(YukashokenJyoto)", $"KamokuKbn = '0' AND KazeiKbn = {36}"))

        Dim sum As Decimal = 0
        For index = 0 To zeiritsuKbnTypes.Length - 1
            ' A ZeiritsuKbn outside "1" to "5" is missing from the map and throws
            ' KeyNotFoundException here.
            Dim shiireDefaultPercent = DEFAULT_SHIIRE_PER(zeiritsuKbnTypes(index))
            ' With method "0" or "1", the first group is added unscaled. Any other value,
            ' including an unexpected one, scales that group by the divisor percent as well. In
            ' both branches the group built from KazeiKbn 20 to 26 is scaled and then subtracted.
            ' Both RoundDown calls use 0 digits.
            If "0".Equals(zaiBasicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) OrElse "1".Equals(zaiBasicInfoDs.M_ZaiBasicInfo(0).ShohizeiCalcMethodKbn) Then
                sum += (kauriageJidoShiwakeCount(index) + kauriageKazeiFurikae(index)) - Math.RoundDown((hikauriageKazeiFurikae(index) + hikauriageKazeiFurikaeShohizei(index) + kashiireKazeiFurikae(index) + kashiireKazeiFurikaeShohizei(index)) * (100 / shiireDefaultPercent), 0) + (hikauriageKazeiFurikae10(index) - hikauriageKazeiFurikaeShohizei10(index)) + (hikashiireTadashiiShohizei1(index) - hikashiireTadashiiShohizei2(index))
            Else
                ' For example, with divisor 108 and a first group of 10000 + 800 + 0 + 0, the
                ' first term is 10800 * 100 / 108 = 10000.
                sum += (Math.RoundDown((kauriageJidoShiwakeCount(index) + kauriageShohizei(index) + kauriageKazeiFurikae(index) + kauriageKazeiFurikaeShohizei(index)) * (100 / shiireDefaultPercent), 0)) - Math.RoundDown((hikauriageKazeiFurikae(index) + hikauriageKazeiFurikaeShohizei(index) + kashiireKazeiFurikae(index) + kashiireKazeiFurikaeShohizei(index)) * (100 / shiireDefaultPercent), 0) + (hikauriageKazeiFurikae10(index) - hikauriageKazeiFurikaeShohizei10(index)) + (hikashiireTadashiiShohizei1(index) - hikashiireTadashiiShohizei2(index))
            End If
        Next

        Dim ritsu As Decimal = 0

        ' Denominator: sum, plus the 34 sum minus the 35 sum, plus RoundDown of 5% of the 36 sum.
        ' For example, sum 900, a 34 sum of 200, a 35 sum of 150 and a 36 sum of 1000 give 900 +
        ' 50 + 50 = 1000.
        Dim gokei As Decimal = sum + ((hikauriageKazeiFurikaeKingaku - hikashiireTadashiiShohizeigaku) + Math.RoundDown((hikashiireShinkokuHojoKakari) * 0.05D, 0))

        ' The checks run in order. A zero or negative sum gives 0 even when gokei is also
        ' non-positive. A positive sum with a non-positive gokei gives 100 and avoids dividing by
        ' zero. Otherwise, sum 900 over gokei 1000 gives 90.00. Because gokei can be smaller than
        ' sum when the 35 sum exceeds the others, the result is capped at 100.
        If sum <= 0 Then
            ritsu = 0
        ElseIf gokei <= 0 Then
            ritsu = MAX_PER
        Else
            ritsu = Math.RoundDown((sum / gokei) * 100, 2)
            If MAX_PER < ritsu Then
                ritsu = MAX_PER
            End If
        End If

        ' The map is local and rebuilt on every call, so clearing it here does not affect other
        ' calls.
        DEFAULT_SHIIRE_PER.Clear()
        DEFAULT_SHIIRE_PER = Nothing

        Return ritsu

    End Function

    ''' <summary>
    ''' 消費税科目集計
    ''' </summary>
    ''' <param name="userContext">ユーザーアカウント情報</param>
    ''' <param name="kiKbn">現在処理年度の期区分</param>
    ''' <param name="fromMonth">集計する期間の開始月</param>
    ''' <param name="toMonth">集計する期間の終了月</param>
    ''' <param name="jigyoKbnFlg">事業区分作成の有無</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳区分</param>
    ''' <param name="hojoMeisaiKbn">補助科目明細区分</param>
    ''' <returns>科目集計明細情報データテーブル</returns>
    ''' <remarks></remarks>
    Public Function GetShohizeiKamokuShukei(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal fromMonth As Integer, ByVal toMonth As Integer, ByVal jigyoKbnFlg As Boolean, ByVal kessanShiwakeKbn As Boolean, ByVal hojoMeisaiKbn As String, ByVal errorSerialNumber() As Integer) As CZaiShKamokuShukeiMeisaiData
        Dim kamokuShukeiDataSet As CZaiShKamokuShukeiMeisaiData
        Dim errorSerialNumberStr As String
        ' Converts the serial numbers to text joined by commas, for example {5, 12} becomes
        ' "5,12", so that the data-access layer receives them as one argument. A Nothing array
        ' throws at .Length.
        Dim strkey(errorSerialNumber.Length - 1) As String
        Dim i As Integer
        For i = 0 To errorSerialNumber.Length - 1
            strkey(i) = errorSerialNumber(i).ToString()
        Next i
        errorSerialNumberStr = String.Join(",", strkey)

        ' Every other argument reaches GetKamokuShukeiMeisai unchanged, and the untyped result is
        ' cast to CZaiShKamokuShukeiMeisaiData without any further processing.
        kamokuShukeiDataSet = DirectCast(New ZaiShShohizeiCalcLogicDac().GetKamokuShukeiMeisai(userContext, kiKbn, fromMonth, toMonth, jigyoKbnFlg, kessanShiwakeKbn, hojoMeisaiKbn, errorSerialNumberStr, Nothing, Nothing, 0), CZaiShKamokuShukeiMeisaiData)

        Return kamokuShukeiDataSet

    End Function
End Class
