' Builds the result data for a multi-part report from balance tables the caller has already
' loaded. It produces one header row and five detail tables: 46 rows from HyoKbn 3 and 4, 33 rows
' from HyoKbn 1 and 2 with Zen comparisons and Mikomi projections, 8 per-head rows, 8
' BunsekiHiritsu rows, and 13 monthly uriage rows with projected months. TsukisuDs fixes a month
' window, dirTsuki to tsukisu, and many later columns are read by name as a prefix plus one of
' those month numbers. Sections run in a fixed order because later ones read earlier results. At
' the end, amounts may be scaled to thousands, all-zero rows blanked and "M" rows sign-flipped,
' and everything is packed into a ZaiGtEigyoShushihyo2NaibuResultData.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.NullReplace
Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Partial Public Class ZaiGtEigyoShushihyoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Every output table is a new typed dataset created inside this method, filled from
    ''' eigyoShushihyo2NaibuInput, usercontext and lookups through the DAC and logic classes.
    ''' Columns such as Zandaka6 or HasseiGaku13 are addressed by building the name from a prefix
    ''' and a month number, so month numbers outside 1 to 13 would name columns the code never reads
    ''' elsewhere. Thirteen-slot arrays below use slot i - 1 for month column i, so slot 12 always
    ''' holds column 13.
    ''' </summary>
    Private Function CreateEigyoShushihyo2ReportData(ByVal usercontext As UserContextData, _
                                                     ByVal eigyoShushihyo2NaibuInput As ZaiGtEigyoShushihyo2NaibuInputData) _
                                                     As ZaiGtEigyoShushihyo2NaibuResultData

        Dim zenshaNinzuDac As ZaiZenshaNinzuDac = New ZaiZenshaNinzuDac()
        Dim zenshaNinzuData As ZaiZenshaNinzuData
        Dim dateUtility As DateUtil
        Dim wareki As JapaneseEra
        Dim FusenFlg As Integer
        Dim kessanShiwakeKbn As Integer
        Dim shisanfusaiShirabeHeaderData As CZaiShisanFusaiShirabeHeaderData
        Dim shisanfusaiShirabeHeaderRow As CZaiShisanFusaiShirabeHeaderData.C_ZaiShisanFusaiShirabeHeaderRow
        Dim shisanfusaiShirabeMeisaiDs As CZaiShisanFusaiShirabeMeisaiData
        Dim shisanfusaiShirabeMeisaiRow As CZaiShisanFusaiShirabeMeisaiData.C_ZaiShisanFusaiShirabeMeisaiRow
        Dim sonnekiKoumokuMeisaiData As CZaiSonnekiKoumokuMeisaiData
        Dim sonnekiKoumokuMeisaiRow As CZaiSonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisaiRow
        Dim seisanseiMeisaiData As CZaiSeisanseiMeisaiData
        Dim seisanseiMeisaiRow As CZaiSeisanseiMeisaiData.C_ZaiSeisanseiMeisaiRow
        Dim keieiNaiyoMeisaiData As CZaiKeieiNaiyoMeisaiData
        Dim keieiNaiyoMeisaiRow As CZaiKeieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisaiRow
        Dim uriageKeikaMikomiMeisaiData As CZaiUriageKeikaMikomiMeisaiData
        Dim uriageKeikaMikomiMeisaiRow As CZaiUriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisaiRow
        Dim tsukisuRows() As DataRow
        Dim tsukisuRow As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim rows() As DataRow
        Dim zenRows() As DataRow
        Dim eigyoZandakaRows() As DataRow
        Dim eigyoShushihyoZandakaCurrentRow As CZaiEigyoShushihyoZandakaData.C_ZaiEigyoShushihyoZandakaRow
        Dim zandakaRow As CZaiEigyoShushihyoZandakaData.C_ZaiEigyoShushihyoZandakaRow
        Dim kamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim dirTsuki As Integer
        Dim kikanFrom As DateTime
        Dim tsukisu As Integer
        Dim kikanTo As DateTime
        Dim minTsukisu As Integer
        Dim zenTsuki As Integer

        dateUtility = New DateUtil()
        ' FusenFlg starts at 0 and becomes 1 only when the Fusen check below finds a non-zero
        ' count. It is returned unchanged as FusenshiKbn, so it is 0 whenever FusenCheckKbn is
        ' off.
        FusenFlg = 0
        ' This copy is passed only to the Fusen count. Later sections read KessanShiwakeKbn from
        ' the input directly to choose between a plain ZandakaN column and its KessanNashi
        ' variant.
        kessanShiwakeKbn = eigyoShushihyo2NaibuInput.KessanShiwakeKbn

        shisanfusaiShirabeHeaderData = New CZaiShisanFusaiShirabeHeaderData
        ' The header row is created detached from its table, filled field by field, and only added
        ' to the table once the period, era, unit and headcount fields are set.
        shisanfusaiShirabeHeaderRow = shisanfusaiShirabeHeaderData.C_ZaiShisanFusaiShirabeHeader.NewC_ZaiShisanFusaiShirabeHeaderRow

        shisanfusaiShirabeHeaderRow.KomonsakiName = usercontext.Komonsaki.Name
        shisanfusaiShirabeHeaderRow.KikanTsukiFrom = eigyoShushihyo2NaibuInput.OutputMonthFrom
        shisanfusaiShirabeHeaderRow.KikanTsukiTo = eigyoShushihyo2NaibuInput.OutputMonthTo

        ' The row whose Tsuki equals OutputMonthFrom gives dirTsuki, the first month number of the
        ' window, and KikanFrom, the start date for the Fusen count. Element 0 is read without a
        ' length check, so at least one row must match this filter.
        tsukisuRows = DirectCast(eigyoShushihyo2NaibuInput.TsukisuDs.C_ZaiTsukisu, DataTable).Select(String.Format("KiKbn = {0} AND Tsuki = {1} AND YukoKbn = 1", _
                              eigyoShushihyo2NaibuInput.KiKbn, eigyoShushihyo2NaibuInput.OutputMonthFrom))

        dirTsuki = DirectCast(tsukisuRows(0), CZaiTsukisuData.C_ZaiTsukisuRow).Tsukisu
        kikanFrom = DirectCast(tsukisuRows(0), CZaiTsukisuData.C_ZaiTsukisuRow).KikanFrom

        ' The row for OutputMonthTo gives tsukisu, the last month number of the window, plus
        ' kikanTo. When nothing matches, tsukisu stays 0, kikanTo keeps the DateTime default and
        ' the header era and period fields stay unset, while later sections still index arrays
        ' with tsukisu - 1.
        tsukisuRows = DirectCast(eigyoShushihyo2NaibuInput.TsukisuDs.C_ZaiTsukisu, DataTable).Select(String.Format("KiKbn = {0}  AND YukoKbn = 1  AND Tsuki = {1}", _
                              eigyoShushihyo2NaibuInput.KiKbn, eigyoShushihyo2NaibuInput.OutputMonthTo))

        '肩部等情報を設定
        If Not tsukisuRows Is Nothing AndAlso tsukisuRows.Length <> 0 Then

            tsukisuRow = DirectCast(tsukisuRows(0), CZaiTsukisuData.C_ZaiTsukisuRow)

            tsukisu = tsukisuRow.Tsukisu
            kikanTo = tsukisuRow.KikanTo
            ' The era conversion uses KikanTo of the end row, so the header shows the year and
            ' month of the window's end rather than its start.
            wareki = dateUtility.ToJapaneseEra(tsukisuRow.KikanTo)

            shisanfusaiShirabeHeaderRow.OutputEra = wareki.Era
            shisanfusaiShirabeHeaderRow.OutputNen = wareki.Year
            shisanfusaiShirabeHeaderRow.OutputTsuki = wareki.Month

            ' Tsukisu 13 is the only period labelled with fixed text instead of a count followed
            ' by a suffix. Throughout the method, 13 is also the column suffix read for the
            ' full-year figures of the Zen and Zenzen datasets.
            If tsukisuRow.Tsukisu = 13 Then
                shisanfusaiShirabeHeaderRow.OutputTsukisu = "決算"
            Else
                shisanfusaiShirabeHeaderRow.OutputTsukisu = tsukisuRow.Tsukisu.ToString() + "ヶ"
            End If

        End If

        ' Only KingakuTanni 0 and 1 are handled, and any other value leaves Tanni unset. Value 1
        ' also triggers the division of amounts by 1000 near the end of the method.
        If eigyoShushihyo2NaibuInput.KingakuTanni = 0 Then
            shisanfusaiShirabeHeaderRow.Tanni = "円"
        ElseIf eigyoShushihyo2NaibuInput.KingakuTanni = 1 Then
            shisanfusaiShirabeHeaderRow.Tanni = "千円"
        End If

        '事業年度
        For i As Integer = 0 To eigyoShushihyo2NaibuInput.JigyoNendoData.Length - 1
            ' Only the first JigyoNendoData element whose KiKbn matches the input is converted,
            ' because of Exit For. If none matches, all eight From and To era fields stay unset
            ' and the header still gets added.
            If eigyoShushihyo2NaibuInput.JigyoNendoData(i).KiKbn = eigyoShushihyo2NaibuInput.KiKbn Then
                wareki = dateUtility.ToJapaneseEra(eigyoShushihyo2NaibuInput.JigyoNendoData(i).FromJigyoNendo)
                shisanfusaiShirabeHeaderRow.FromJigyoNendoEra = wareki.Era
                shisanfusaiShirabeHeaderRow.FromJigyoNendoYear = wareki.Year
                shisanfusaiShirabeHeaderRow.FromJigyoNendoMonth = wareki.Month
                shisanfusaiShirabeHeaderRow.FromJigyoNendoDay = wareki.Day
                wareki = dateUtility.ToJapaneseEra(eigyoShushihyo2NaibuInput.JigyoNendoData(i).ToJigyoNendo)
                shisanfusaiShirabeHeaderRow.ToJigyoNendoEra = wareki.Era
                shisanfusaiShirabeHeaderRow.ToJigyoNendoYear = wareki.Year
                shisanfusaiShirabeHeaderRow.ToJigyoNendoMonth = wareki.Month
                shisanfusaiShirabeHeaderRow.ToJigyoNendoDay = wareki.Day
                Exit For
            End If
        Next

        ' minTsukisu is the lowest Tsukisu among rows with KiKbn 1 and YukoKbn 1, passed through
        ' NInt. The filter uses the literal value 1, and minTsukisu is used only as the start
        ' month of the two mode-1 headcount averages.
        minTsukisu = NInt(DirectCast(eigyoShushihyo2NaibuInput.TsukisuDs.C_ZaiTsukisu, DataTable).Compute("Min(Tsukisu)", _
                                                        "KiKbn = 1 And YukoKbn = 1"))

        ' 社員の人数平均を求める
        zenshaNinzuData = DirectCast(zenshaNinzuDac.SelectInfo(usercontext.JimushoID, usercontext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiZenshaNinzuData)
        Dim ZTonen As Decimal
        ' Six averages come from the same zenshaNinzuData, varying the mode (1, 2 or 3), the month
        ' range and the Boolean. ZTonen, JTonen and Ktonen (True) divide the uriage, arari and
        ' fukakachi productivity rows for current, Zen and Zenzen. ZZenzen, JZenzen and Kzenzen
        ' (False) divide only the jinkenhi rows. Mode 1 spans minTsukisu to tsukisu, while modes 2
        ' and 3 span 1 to 13.
        ZTonen = GetNinzutAverage(eigyoShushihyo2NaibuInput.KiKbn, zenshaNinzuData, 1, minTsukisu, tsukisu, True)
        Dim ZZenzen As Decimal
        ZZenzen = GetNinzutAverage(eigyoShushihyo2NaibuInput.KiKbn, zenshaNinzuData, 1, minTsukisu, tsukisu, False)
        Dim JTonen As Decimal
        JTonen = GetNinzutAverage(eigyoShushihyo2NaibuInput.KiKbn, zenshaNinzuData, 2, 1, 13, True)
        Dim JZenzen As Decimal
        JZenzen = GetNinzutAverage(eigyoShushihyo2NaibuInput.KiKbn, zenshaNinzuData, 2, 1, 13, False)
        Dim Ktonen As Decimal
        Ktonen = GetNinzutAverage(eigyoShushihyo2NaibuInput.KiKbn, zenshaNinzuData, 3, 1, 13, True)
        Dim Kzenzen As Decimal
        Kzenzen = GetNinzutAverage(eigyoShushihyo2NaibuInput.KiKbn, zenshaNinzuData, 3, 1, 13, False)

        ' The header shows ZTonen, the same average that divides the current-year productivity
        ' rows. JimushoName is taken from element 0 of M_CmmJimushoInfo, so that table must hold
        ' at least one row.
        shisanfusaiShirabeHeaderRow.JugyoinSuTonen = ZTonen
        shisanfusaiShirabeHeaderRow.JimushoName = eigyoShushihyo2NaibuInput.JimushoInfoDs.M_CmmJimushoInfo(0).JimushoName

        ' The row is added before the Fusen field is set. Writing to a DataRow after Add still
        ' updates the row held by the table, so the later assignment reaches the output.
        shisanfusaiShirabeHeaderData.C_ZaiShisanFusaiShirabeHeader.AddC_ZaiShisanFusaiShirabeHeaderRow(shisanfusaiShirabeHeaderRow)

        '付箋情報
        If eigyoShushihyo2NaibuInput.OutputStyleDs.M_ZaiOutputStyle(0).FusenCheckKbn Then
            ' The check is skipped entirely when FusenCheckKbn is off, leaving Fusen unset and
            ' FusenFlg at 0. ColorKbn from element 0 of M_ZaiOutputStyle selects which markers are
            ' counted.
            Dim colorKbn As Integer = CInt(eigyoShushihyo2NaibuInput.OutputStyleDs.M_ZaiOutputStyle(0).ColorKbn)

            Dim zaiFw2ShiwakeDenpyoDac As ZaiFw2ShiwakeDenpyoDac = New ZaiFw2ShiwakeDenpyoDac
            ' The count covers the dates kikanFrom to kikanTo and the months dirTsuki to tsukisu,
            ' for the chosen color and kessanShiwakeKbn. Only zero versus non-zero matters: any
            ' non-zero count sets the marker text and FusenFlg 1.
            Dim maxcount As Integer = zaiFw2ShiwakeDenpyoDac.GetFusenDenpyoCount(usercontext.JimushoID, _
                                                            usercontext.Komonsaki.NaibuID, _
                                                            kikanFrom, kikanTo, _
                                                            colorKbn, _
                                                            kessanShiwakeKbn, _
                                                            dirTsuki, tsukisu, _
                                                            Nothing, Nothing, 0)

            If maxcount <> 0 Then
                shisanfusaiShirabeHeaderRow.Fusen = "付箋有り"
                FusenFlg = 1
            Else
                shisanfusaiShirabeHeaderRow.Fusen = ""
                FusenFlg = 0
            End If
        End If

        ' These source rows feed the 46-row table. Sorting by HyoKbn and then GyoRenban fixes the
        ' order of overwrites when two source rows map to the same position.
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("3 = HyoKbn OR 4 = HyoKbn", "HyoKbn,GyoRenban")

        shisanfusaiShirabeMeisaiDs = New CZaiShisanFusaiShirabeMeisaiData
        ' Pre-creating all 46 rows lets any source row be addressed by position. Rows 1 to 23
        ' carry HyoKbn 3 and rows 24 to 46 carry HyoKbn 4, and every row's GyoRenban equals its
        ' position plus 1. Lines without a source row keep only HyoKbn and GyoRenban.
        For i As Integer = 1 To 23 + 23

            shisanfusaiShirabeMeisaiRow = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai.NewC_ZaiShisanFusaiShirabeMeisaiRow

            If i < 24 Then
                shisanfusaiShirabeMeisaiRow.HyoKbn = 3
            Else
                shisanfusaiShirabeMeisaiRow.HyoKbn = 4
            End If
            shisanfusaiShirabeMeisaiRow.GyoRenban = i
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai.AddC_ZaiShisanFusaiShirabeMeisaiRow(shisanfusaiShirabeMeisaiRow)

        Next

        ' For Each casts each DataRow to the typed row declared above. A row that is not of that
        ' type would throw an invalid cast here.
        For Each eigyoShushihyoZandakaCurrentRow In rows
            ' HyoKbn 3 GyoRenban g lands at position g - 1. HyoKbn 4 GyoRenban g lands at position
            ' g + 22, whose meisai GyoRenban is g + 23. For example, HyoKbn 4 GyoRenban 14 lands
            ' at position 36 with meisai GyoRenban 37. The sign pass near the end relies on this
            ' same offset.
            If eigyoShushihyoZandakaCurrentRow.HyoKbn = 3 Then
                shisanfusaiShirabeMeisaiRow = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(eigyoShushihyoZandakaCurrentRow.GyoRenban - 1)
            Else
                shisanfusaiShirabeMeisaiRow = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(eigyoShushihyoZandakaCurrentRow.GyoRenban + 22)
            End If

            shisanfusaiShirabeMeisaiRow.KamokuName = eigyoShushihyoZandakaCurrentRow.KamokuName
            ' The GassanKbn Boolean becomes display text, either "*" or empty.
            If eigyoShushihyoZandakaCurrentRow.GassanKbn = False Then
                shisanfusaiShirabeMeisaiRow.GassanKbn = ""
            Else
                shisanfusaiShirabeMeisaiRow.GassanKbn = "*"
            End If

            shisanfusaiShirabeMeisaiRow.KishuZandaka = eigyoShushihyoZandakaCurrentRow.KishuZandaka

            ' ZenZandaka is the closing column of the month before the window. At dirTsuki 1 there
            ' is no earlier month column, so KishuZandaka is used instead; at dirTsuki 4 the code
            ' reads Zandaka3.
            If dirTsuki = 1 Then
                shisanfusaiShirabeMeisaiRow.ZenZandaka = eigyoShushihyoZandakaCurrentRow.KishuZandaka
            Else
                zenTsuki = dirTsuki - 1
                shisanfusaiShirabeMeisaiRow.ZenZandaka = NDec(eigyoShushihyoZandakaCurrentRow.Item("Zandaka" + zenTsuki.ToString()))
            End If

            ' Debit and credit activity are summed separately over the window. For window 4 to 6,
            ' the code adds KarikataHasseiGaku4, 5 and 6, each through NDec. When tsukisu is below
            ' dirTsuki the loop does not run and the total is 0.
            Dim Karikata As Decimal = 0
            For i As Integer = dirTsuki To tsukisu
                Karikata += NDec(eigyoShushihyoZandakaCurrentRow.Item("KarikataHasseiGaku" + i.ToString()))
            Next
            shisanfusaiShirabeMeisaiRow.KarikataHasseiGaku = Karikata

            Dim Kashikata As Decimal = 0
            For i As Integer = dirTsuki To tsukisu
                Kashikata += NDec(eigyoShushihyoZandakaCurrentRow.Item("KashikataHasseiGaku" + i.ToString()))
            Next
            shisanfusaiShirabeMeisaiRow.KashikataHasseiGaku = Kashikata

            ' Zandaka is the column for tsukisu, the closing amount at the window's end, which may
            ' be column 13.
            shisanfusaiShirabeMeisaiRow.Zandaka = NDec(eigyoShushihyoZandakaCurrentRow.Item("Zandaka" + tsukisu.ToString()))
            ' Only meisai GyoRenban 37 (source HyoKbn 4 GyoRenban 14) has KishuZandaka and Zandaka
            ' negated here; ZenZandaka and both activity totals keep their sign. This runs before
            ' the subtotals, so the negated values flow into positions 44 and 45.
            If shisanfusaiShirabeMeisaiRow.GyoRenban = 37 Then
                shisanfusaiShirabeMeisaiRow.KishuZandaka *= -1
                shisanfusaiShirabeMeisaiRow.Zandaka *= -1
            End If

        Next

        '＜流動資産計＞
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KishuZandaka = 0
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).ZenZandaka = 0
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KarikataHasseiGaku = 0
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KashikataHasseiGaku = 0
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).Zandaka = 0

        ' Position 22 (GyoRenban 23) is reset and overwritten with the sum of positions 0 to 21,
        ' replacing anything a source row put there. The reset is required because the loop
        ' accumulates with +=.
        For i As Integer = 0 To 21
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KishuZandaka += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KishuZandaka
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).ZenZandaka += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).ZenZandaka
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KarikataHasseiGaku += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KarikataHasseiGaku
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KashikataHasseiGaku += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KashikataHasseiGaku
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).Zandaka += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).Zandaka
        Next

        '＜流動負債計＞
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KishuZandaka = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KishuZandaka
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).ZenZandaka = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).ZenZandaka
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KarikataHasseiGaku = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KarikataHasseiGaku
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KashikataHasseiGaku = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KashikataHasseiGaku
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).Zandaka = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).Zandaka

        ' Position 44 starts from position 22's totals and subtracts positions 23 to 43, so it
        ' holds position 22 minus the HyoKbn 4 lines above it. It must run after position 22 has
        ' been summed.
        For i As Integer = 23 To 43
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KishuZandaka -= shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KishuZandaka
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).ZenZandaka -= shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).ZenZandaka
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KarikataHasseiGaku -= shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KarikataHasseiGaku
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KashikataHasseiGaku -= shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KashikataHasseiGaku
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).Zandaka -= shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).Zandaka
        Next

        ' The activity columns of position 44 are replaced by the change in its balance. A
        ' positive change goes to Kashikata, and a zero or negative change goes, negated, to
        ' Karikata. Zandaka 500 against ZenZandaka 300 gives Kashikata 200 and Karikata 0; Zandaka
        ' 100 against 250 gives Karikata 150 and Kashikata 0.
        Dim ShisanfusaiShirabeMeisaiGenzenkoumoku As Decimal = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).Zandaka - shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).ZenZandaka
        If 0 < ShisanfusaiShirabeMeisaiGenzenkoumoku Then
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KarikataHasseiGaku = 0
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KashikataHasseiGaku = ShisanfusaiShirabeMeisaiGenzenkoumoku
        Else
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KarikataHasseiGaku = ShisanfusaiShirabeMeisaiGenzenkoumoku * -1
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(44).KashikataHasseiGaku = 0
        End If

        '＜固定資産計＞
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).KishuZandaka = 0
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).ZenZandaka = 0
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).KarikataHasseiGaku = 0
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).KashikataHasseiGaku = 0
        shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).Zandaka = 0

        ' Position 45 sums positions 23 to 44, including the derived position 44, so it must
        ' follow that step. Position 44 equals position 22 minus positions 23 to 43 for
        ' KishuZandaka, ZenZandaka and Zandaka, so for those three columns position 45 ends equal
        ' to position 22. Only the two activity columns differ.
        For i As Integer = 23 To 44
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).KishuZandaka += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KishuZandaka
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).ZenZandaka += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).ZenZandaka
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).KarikataHasseiGaku += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KarikataHasseiGaku
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).KashikataHasseiGaku += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KashikataHasseiGaku
            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).Zandaka += shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).Zandaka
        Next

        '損益項目
        sonnekiKoumokuMeisaiData = New CZaiSonnekiKoumokuMeisaiData
        ' All 33 rows are pre-created and addressed by position 0 to 32. Positions 0 and 1 are
        ' uriage for current and Zen, 2 and 3 genka, and 4 and 5 their differences. Positions 6 to
        ' 25 and 30 come from GyoRenban 18 to 37 and 42, 26 and 27 hold their totals, and 28, 29,
        ' 31 and 32 are derived.
        For i As Integer = 1 To 33
            sonnekiKoumokuMeisaiRow = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai.NewC_ZaiSonnekiKoumokuMeisaiRow
            sonnekiKoumokuMeisaiRow.GyoRenban = i
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai.AddC_ZaiSonnekiKoumokuMeisaiRow(sonnekiKoumokuMeisaiRow)
        Next

        '売上高（当年）
        Dim hasseiGaku(12) As Decimal
        Dim zandaka(12) As Decimal
        ' Every HyoKbn 1 row with GyoRenban 1 to 7 is added slot by slot, so the arrays hold the
        ' month-by-month totals of that band from the current dataset.
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (1 <= GyoRenban AND GyoRenban <= 7)")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                hasseiGaku(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                zandaka(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        ' Position 0 HasseiGaku adds the window's months, and Ruikei reads the cumulative slot at
        ' tsukisu. For window 4 to 6, slots 3, 4 and 5 are added and Ruikei reads slot 5.
        For i As Integer = dirTsuki To tsukisu
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(0).HasseiGaku += hasseiGaku(i - 1)
        Next
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(0).Ruikei = zandaka(tsukisu - 1)

        '売上高（前年）
        Dim hasseiGakuZen(12) As Decimal
        Dim zandakaZen(12) As Decimal
        ' The same band from the Zen dataset feeds position 1, using the same window months so
        ' both positions cover matching periods.
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (1 <= GyoRenban AND GyoRenban <= 7)")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                hasseiGakuZen(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                zandakaZen(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        For i As Integer = dirTsuki To tsukisu
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).HasseiGaku += hasseiGakuZen(i - 1)
        Next
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).Ruikei = zandakaZen(tsukisu - 1)
        ' Position 1 Mikomi projects the current cumulative to a full year. When the Zen
        ' cumulative at tsukisu is 0, it scales by 12 / tsukisu, with 13 treated as 12. Otherwise
        ' it scales by Zen slot 11 over Zen slot tsukisu - 1. Current 600 at tsukisu 6, with Zen
        ' 500 and slot 11 at 1200, gives 1440; with Zen 0 it gives 1200.
        If zandakaZen(tsukisu - 1) = 0 Then
            If tsukisu <> 13 Then
                sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).Mikomi = RoundDown(zandaka(tsukisu - 1) * 12 / tsukisu, 0)
            Else
                sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).Mikomi = RoundDown(zandaka(tsukisu - 1) * 12 / 12, 0)
            End If
        Else
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).Mikomi = RoundDown(zandaka(tsukisu - 1) * zandakaZen(11) / zandakaZen(tsukisu - 1), 0)
        End If
        ' Position 0 ZennenTaihi is the current cumulative as a percentage of Zen, cut to 2
        ' places. Current 600 against Zen 500 gives 120.00, and a zero Zen cumulative gives 0
        ' instead of dividing.
        If zandakaZen(tsukisu - 1) <> 0 Then
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(0).ZennenTaihi = RoundDown(zandaka(tsukisu - 1) * 100 / zandakaZen(tsukisu - 1), 2)
        Else
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(0).ZennenTaihi = 0
        End If

        '売上原価（当年）
        Dim genkaHasseiGaku(12) As Decimal
        Dim genkaZandaka(12) As Decimal
        ' Genka combines HyoKbn 2 GyoRenban 1 to 24 with HyoKbn 1 GyoRenban 9 to 14 into one set
        ' of arrays. Both selects add into the same slots, so the order of the two loops does not
        ' matter.
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 2 AND (1 <= GyoRenban AND GyoRenban <= 24)")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                genkaHasseiGaku(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                genkaZandaka(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (9 <= GyoRenban AND GyoRenban <= 14)")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                genkaHasseiGaku(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                genkaZandaka(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        For i As Integer = dirTsuki To tsukisu
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(2).HasseiGaku += genkaHasseiGaku(i - 1)
        Next
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(2).Ruikei = genkaZandaka(tsukisu - 1)

        '売上原価（前年）
        Dim genkaHasseiGakuZen(12) As Decimal
        Dim genkaZandakaZen(12) As Decimal
        ' The same two bands from the Zen dataset feed position 3. The Mikomi rule of position 1
        ' is repeated for position 3, and the percentage for position 2.
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 2 AND (1 <= GyoRenban AND GyoRenban <= 24)")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                genkaHasseiGakuZen(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                genkaZandakaZen(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (9 <= GyoRenban AND GyoRenban <= 14)")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                genkaHasseiGakuZen(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                genkaZandakaZen(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        For i As Integer = dirTsuki To tsukisu
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(3).HasseiGaku += genkaHasseiGakuZen(i - 1)
        Next
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(3).Ruikei = genkaZandakaZen(tsukisu - 1)
        If genkaZandakaZen(tsukisu - 1) = 0 Then
            If tsukisu <> 13 Then
                sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(3).Mikomi = RoundDown(genkaZandaka(tsukisu - 1) * 12 / tsukisu, 0)
            Else
                sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(3).Mikomi = RoundDown(genkaZandaka(tsukisu - 1) * 12 / 12, 0)
            End If
        Else
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(3).Mikomi = RoundDown(genkaZandaka(tsukisu - 1) * genkaZandakaZen(11) / genkaZandakaZen(tsukisu - 1), 0)
        End If
        If genkaZandakaZen(tsukisu - 1) <> 0 Then
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(2).ZennenTaihi = RoundDown(genkaZandaka(tsukisu - 1) * 100 / genkaZandakaZen(tsukisu - 1), 2)
        Else
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(2).ZennenTaihi = 0
        End If

        '売上総利益
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(4).HasseiGaku = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(0).HasseiGaku - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(2).HasseiGaku
        ' Positions 4 and 5 are uriage minus genka for current and Zen. Only position 5 gets a
        ' Mikomi, from positions 1 and 3. Position 4's ZennenTaihi compares its Ruikei with
        ' position 5's Ruikei.
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(4).Ruikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(0).Ruikei - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(2).Ruikei
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).HasseiGaku = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).HasseiGaku - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(3).HasseiGaku
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).Ruikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).Ruikei - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(3).Ruikei
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).Mikomi = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).Mikomi - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(3).Mikomi
        If sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).Ruikei <> 0 Then
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(4).ZennenTaihi = RoundDown(sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(4).Ruikei * 100 / sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).Ruikei, 2)
        Else
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(4).ZennenTaihi = 0
        End If

        '販売費及び一般管理費
        Dim keihiHasseiGaku(12) As Decimal
        ' These arrays are reused per line rather than summed across lines. The Gokei scalars
        ' accumulate the totals for positions 26 and 27 and start at 0 as Decimal locals.
        Dim keihiZandaka(12) As Decimal
        Dim keihiHasseiGakuZen(12) As Decimal
        Dim keihiZandakaZen(12) As Decimal
        Dim keihiHasseiGokei As Decimal
        Dim keihiRuikeiGokei As Decimal
        Dim keihiHasseiGokeiZen As Decimal
        Dim keihiRuikeiGokeiZen As Decimal
        Dim keihiMikomiGokei As Decimal
        ' Both selects take HyoKbn 1 rows GyoRenban 18 to 37 plus 42, sorted. Each line lands at
        ' position GyoRenban - 12: 18 goes to 6, 37 to 25 and 42 to 30.
        zenRows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND ((18 <= GyoRenban AND GyoRenban <= 37) OR 42 = GyoRenban)", "GyoRenban")
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND ((18 <= GyoRenban AND GyoRenban <= 37) OR 42 = GyoRenban)", "GyoRenban")
        For Each zandakaRow In rows
            ' Clearing per row keeps each line's slots separate, because the inner loop adds with
            ' +=.
            Array.Clear(keihiHasseiGaku, 0, keihiHasseiGaku.Length)
            Array.Clear(keihiZandaka, 0, keihiZandaka.Length)
            For i As Integer = 1 To 13
                keihiHasseiGaku(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                keihiZandaka(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
            For i As Integer = dirTsuki To tsukisu
                sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).HasseiGaku += keihiHasseiGaku(i - 1)
                If 42 <> zandakaRow.GyoRenban Then
                    keihiHasseiGokei += keihiHasseiGaku(i - 1)
                End If
            Next
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).Ruikei = keihiZandaka(tsukisu - 1)
            If 42 <> zandakaRow.GyoRenban Then
                keihiRuikeiGokei += keihiZandaka(tsukisu - 1)
            End If
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).KamokuName = zandakaRow.KamokuName

            ' DataTable.Select returns an array, which may be empty but is never Nothing. The
            ' prior-year table may lack a row for a current GyoRenban, and then no prior-year
            ' figures are set for that line.
            zenRows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select(String.Format("HyoKbn = 1 AND GyoRenban = {0}", zandakaRow.GyoRenban))
            If Not zenRows Is Nothing AndAlso zenRows.Length <> 0 Then
                ' The loop variable is reassigned to the Zen row. The filter matched the same
                ' GyoRenban, so GyoRenban - 12 still addresses the same position, and the
                ' enumeration goes on with the next current row.
                zandakaRow = DirectCast(zenRows(0), CZaiEigyoShushihyoZandakaData.C_ZaiEigyoShushihyoZandakaRow)
                ' For GyoRenban 42 no Zen total, Mikomi or ZennenTaihi is computed, so position 30
                ' keeps none of these from this loop.
                If 42 <> zandakaRow.GyoRenban Then
                    Array.Clear(keihiHasseiGakuZen, 0, keihiHasseiGakuZen.Length)
                    Array.Clear(keihiZandakaZen, 0, keihiZandakaZen.Length)
                    For i As Integer = 1 To 13
                        keihiHasseiGakuZen(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                        keihiZandakaZen(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
                    Next
                    For i As Integer = dirTsuki To tsukisu
                        keihiHasseiGokeiZen += keihiHasseiGakuZen(i - 1)
                    Next
                    keihiRuikeiGokeiZen += keihiZandakaZen(tsukisu - 1)
                    ' Each line gets the same Mikomi rule as positions 1 and 3, using its own
                    ' current and Zen slots. Each Mikomi is also summed into keihiMikomiGokei,
                    ' which becomes position 27's Mikomi.
                    If keihiZandakaZen(tsukisu - 1) = 0 Then
                        If tsukisu <> 13 Then
                            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).Mikomi = RoundDown(keihiZandaka(tsukisu - 1) * 12 / tsukisu, 0)
                        Else
                            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).Mikomi = RoundDown(keihiZandaka(tsukisu - 1) * 12 / 12, 0)
                        End If
                    Else
                        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).Mikomi = RoundDown(keihiZandaka(tsukisu - 1) * keihiZandakaZen(11) / keihiZandakaZen(tsukisu - 1), 0)
                    End If
                    keihiMikomiGokei += sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).Mikomi
                    If keihiZandakaZen(tsukisu - 1) <> 0 Then
                        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).ZennenTaihi = RoundDown(keihiZandaka(tsukisu - 1) * 100 / keihiZandakaZen(tsukisu - 1), 2)
                    Else
                        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).ZennenTaihi = 0
                    End If
                End If
            End If
        Next
        ' Position 26 receives the current totals and position 27 the Zen totals with the summed
        ' Mikomi. Position 26's ZennenTaihi compares the two Ruikei totals and is 0 when the Zen
        ' total is 0.
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(26).HasseiGaku = keihiHasseiGokei
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(26).Ruikei = keihiRuikeiGokei
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(27).HasseiGaku = keihiHasseiGokeiZen
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(27).Ruikei = keihiRuikeiGokeiZen
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(27).Mikomi = keihiMikomiGokei
        If keihiRuikeiGokeiZen <> 0 Then
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(26).ZennenTaihi = RoundDown(keihiRuikeiGokei * 100 / keihiRuikeiGokeiZen, 2)
        Else
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(26).ZennenTaihi = 0
        End If

        ' Position 28 is 4 minus 26 and position 29 is 5 minus 27, including Mikomi for 29.
        ' Position 28's ZennenTaihi is set only when 29's Ruikei is non-zero, and it is computed
        ' without RoundDown.
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(28).HasseiGaku = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(4).HasseiGaku - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(26).HasseiGaku
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(28).Ruikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(4).Ruikei - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(26).Ruikei
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(29).HasseiGaku = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).HasseiGaku - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(27).HasseiGaku
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(29).Ruikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).Ruikei - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(27).Ruikei
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(29).Mikomi = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).Mikomi - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(27).Mikomi
        If sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(29).Ruikei <> 0 Then
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(28).ZennenTaihi = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(28).Ruikei * 100 / sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(29).Ruikei
        End If

        ' Positions 31 and 32 both subtract position 30, the GyoRenban 42 line filled from the
        ' current dataset, from positions 28 and 29. Position 32's Mikomi subtracts position 30's
        ' Mikomi, which this method does not assign.
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(31).HasseiGaku = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(28).HasseiGaku - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(30).HasseiGaku
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(31).Ruikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(28).Ruikei - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(30).Ruikei
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(32).HasseiGaku = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(29).HasseiGaku - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(30).HasseiGaku
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(32).Ruikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(29).Ruikei - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(30).Ruikei
        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(32).Mikomi = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(29).Mikomi - sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(30).Mikomi
        If sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(32).Ruikei <> 0 Then
            sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(31).ZennenTaihi = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(31).Ruikei * 100 / sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(32).Ruikei
        End If

        '売上高・売上総利益に対する割合
        Dim uriageHassei As Decimal
        Dim uriageRuikei As Decimal
        Dim arariHassei As Decimal
        Dim arariRuikei As Decimal
        ' Each of the 33 positions gets four shares: HasseiGaku and Ruikei against uriage and
        ' against arari. Positions 1, 3, 5, 27, 29 and 32 are measured against positions 1 and 5;
        ' all others against 0 and 4. HasseiGaku 250 against 1000 gives 25.00. A zero base gives
        ' 0, and all shares use yen before any scaling.
        For i As Integer = 0 To 32
            Select Case i
                Case 1, 3, 5, 27, 29, 32
                    uriageHassei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).HasseiGaku
                    uriageRuikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(1).Ruikei
                    arariHassei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).HasseiGaku
                    arariRuikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(5).Ruikei
                Case Else
                    uriageHassei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(0).HasseiGaku
                    uriageRuikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(0).Ruikei
                    arariHassei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(4).HasseiGaku
                    arariRuikei = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(4).Ruikei
            End Select
            sonnekiKoumokuMeisaiRow = sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i)
            If uriageHassei <> 0 Then
                sonnekiKoumokuMeisaiRow.HasseiGakuWariaiUriage = RoundDown(sonnekiKoumokuMeisaiRow.HasseiGaku * 100 / uriageHassei, 2)
            Else
                sonnekiKoumokuMeisaiRow.HasseiGakuWariaiUriage = 0
            End If
            If uriageRuikei <> 0 Then
                sonnekiKoumokuMeisaiRow.RuikeiGakuWariaiUriage = RoundDown(sonnekiKoumokuMeisaiRow.Ruikei * 100 / uriageRuikei, 2)
            Else
                sonnekiKoumokuMeisaiRow.RuikeiGakuWariaiUriage = 0
            End If
            If arariHassei <> 0 Then
                sonnekiKoumokuMeisaiRow.HasseiGakuWariaiArari = RoundDown(sonnekiKoumokuMeisaiRow.HasseiGaku * 100 / arariHassei, 2)
            Else
                sonnekiKoumokuMeisaiRow.HasseiGakuWariaiArari = 0
            End If
            If arariRuikei <> 0 Then
                sonnekiKoumokuMeisaiRow.RuikeiGakuWariaiArari = RoundDown(sonnekiKoumokuMeisaiRow.Ruikei * 100 / arariRuikei, 2)
            Else
                sonnekiKoumokuMeisaiRow.RuikeiGakuWariaiArari = 0
            End If
        Next

        '生産性
        seisanseiMeisaiData = New CZaiSeisanseiMeisaiData
        ' There are eight positions: 0 and 1 uriage, 2 and 3 arari, 4 and 5 fukakachi, 6 and 7
        ' jinkenhi. Even positions are current over tsukisu months and odd positions are Zen over
        ' 13. Each Zenzen figure is kept only in a local as the odd row's ZennenTaihi base.
        For i As Integer = 1 To 8
            seisanseiMeisaiRow = seisanseiMeisaiData.C_ZaiSeisanseiMeisai.NewC_ZaiSeisanseiMeisaiRow
            seisanseiMeisaiRow.GyoRenban = i
            seisanseiMeisaiData.C_ZaiSeisanseiMeisai.AddC_ZaiSeisanseiMeisaiRow(seisanseiMeisaiRow)
        Next

        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (1 <= GyoRenban AND GyoRenban <= 7)", "GyoRenban")
        ' uriageZandaka repeats the current uriage band sums by month; only slot tsukisu - 1 is
        ' read afterwards.
        Dim uriageZandaka(12) As Decimal
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                uriageZandaka(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        Dim uriageZandakaZen As Decimal
        Dim uriageZandakaZenzen As Decimal
        Dim seisanseiZenzen As Decimal
        ' Zen and Zenzen take column 13 summed through DataTable.Compute. Compute returns DBNull
        ' when no row matches the filter, and NDec wraps each result.
        uriageZandakaZen = NDec(DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Compute("sum(Zandaka13)", "HyoKbn = 1 AND (1 <= GyoRenban AND GyoRenban <= 7)"))
        uriageZandakaZenzen = NDec(DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenzenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Compute("sum(Zandaka13)", "HyoKbn = 1 AND (1 <= GyoRenban AND GyoRenban <= 7)"))
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(0).Kingaku = SeisanseiTonenGakuCalc(uriageZandaka(tsukisu - 1), tsukisu, ZTonen)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(1).Kingaku = SeisanseiTonenGakuCalc(uriageZandakaZen, 13, JTonen)
        seisanseiZenzen = 0
        seisanseiZenzen = SeisanseiTonenGakuCalc(uriageZandakaZenzen, 13, Ktonen)
        ' Row 0 is compared with row 1, and row 1 with the Zenzen figure. The same pairing repeats
        ' for arari, fukakachi and jinkenhi below.
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(0).ZennenTaihi = ZennenTaihiCalc(seisanseiMeisaiData.C_ZaiSeisanseiMeisai(0).Kingaku, seisanseiMeisaiData.C_ZaiSeisanseiMeisai(1).Kingaku)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(1).ZennenTaihi = ZennenTaihiCalc(seisanseiMeisaiData.C_ZaiSeisanseiMeisai(1).Kingaku, seisanseiZenzen)

        ' genkaZandakaGokei repeats the two genka bands. Arari for a period is uriage minus this
        ' at the same slot, for example 600 minus 400 gives 200 before division by headcount.
        Dim genkaZandakaGokei(12) As Decimal
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 2 AND (1 <= GyoRenban AND GyoRenban <= 24)", "GyoRenban")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                genkaZandakaGokei(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (9 <= GyoRenban AND GyoRenban <= 14)", "GyoRenban")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                genkaZandakaGokei(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        Dim genkaZandakaGokeiZen As Decimal
        Dim genkaZandakaGokeiZenzen As Decimal
        Dim arariSeisanseiZenzen As Decimal
        genkaZandakaGokeiZen = NDec(DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Compute("sum(Zandaka13)", "HyoKbn = 2 AND (1 <= GyoRenban AND GyoRenban <= 24)"))
        genkaZandakaGokeiZen += NDec(DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Compute("sum(Zandaka13)", "HyoKbn = 1 AND (9 <= GyoRenban AND GyoRenban <= 14)"))
        genkaZandakaGokeiZenzen = NDec(DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenzenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Compute("sum(Zandaka13)", "HyoKbn = 2 AND (1 <= GyoRenban AND GyoRenban <= 24)"))
        genkaZandakaGokeiZenzen += NDec(DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenzenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Compute("sum(Zandaka13)", "HyoKbn = 1 AND (9 <= GyoRenban AND GyoRenban <= 14)"))
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(2).Kingaku = SeisanseiTonenGakuCalc(uriageZandaka(tsukisu - 1) - genkaZandakaGokei(tsukisu - 1), tsukisu, ZTonen)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(3).Kingaku = SeisanseiTonenGakuCalc(uriageZandakaZen - genkaZandakaGokeiZen, 13, JTonen)
        arariSeisanseiZenzen = SeisanseiTonenGakuCalc(uriageZandakaZenzen - genkaZandakaGokeiZenzen, 13, Ktonen)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(2).ZennenTaihi = ZennenTaihiCalc(seisanseiMeisaiData.C_ZaiSeisanseiMeisai(2).Kingaku, seisanseiMeisaiData.C_ZaiSeisanseiMeisai(3).Kingaku)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(3).ZennenTaihi = ZennenTaihiCalc(seisanseiMeisaiData.C_ZaiSeisanseiMeisai(3).Kingaku, arariSeisanseiZenzen)

        '付加価値
        Dim fukakachiTonen As Decimal
        Dim fukakachiZen As Decimal
        Dim fukakachiZenzen As Decimal
        Dim kanjoKamokuLogic As ZaiFwKanjoKamokuLogic
        Dim kanjoKamokuData As ZaiKanjoKamokuData
        Dim kamokuZandaka As Decimal
        Dim kamokuNaibuId As Integer
        Dim kamokuZandakaRows() As DataRow
        Dim zenKamokuZandakaRows() As DataRow
        fukakachiTonen = 0
        fukakachiZen = 0
        fukakachiZenzen = 0
        kanjoKamokuLogic = New ZaiFwKanjoKamokuLogic
        kamokuZandaka = 0
        ' Every account returned for "RangeEigyoShushiFukakachi" contributes its matching
        ' KamokuZandakaDs rows to the current, Zen and Zenzen totals. When the lookup returns
        ' Nothing, only the gokei amount below can add to them.
        kanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(usercontext, "RangeEigyoShushiFukakachi")
        If Not kanjoKamokuData Is Nothing Then
            For i As Integer = 0 To kanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
                kamokuNaibuId = kanjoKamokuData.M_ZaiKanjoKamoku(i).KamokuNaibuID
                kamokuZandakaRows = Nothing
                kamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.KamokuZandakaDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0}", kamokuNaibuId))
                For Each kamokuZandakaRow In kamokuZandakaRows
                    ' KessanShiwakeKbn 1 reads the plain column and any other value reads the
                    ' KessanNashi variant, so tsukisu 6 reads Zandaka6 or Zandaka6KessanNashi.
                    If eigyoShushihyo2NaibuInput.KessanShiwakeKbn = 1 Then
                        kamokuZandaka = NDec(kamokuZandakaRow.Item("Zandaka" + tsukisu.ToString()))
                    Else
                        kamokuZandaka = NDec(kamokuZandakaRow.Item("Zandaka" + tsukisu.ToString() + "KessanNashi"))
                    End If
                    ' The negation test reads TotalSeifuKbn from element 0 of M_ZaiKanjoKamoku, so
                    ' one setting governs every account in this list.
                    If kanjoKamokuData.M_ZaiKanjoKamoku(0).TotalSeifuKbn.Equals("M") Then
                        kamokuZandaka *= -1
                    End If
                    fukakachiTonen += kamokuZandaka
                Next
                ' Pass 1 reads KamokuZandakaZenDs into fukakachiZen and pass 2 reads
                ' KamokuZandakaZenzenDs into fukakachiZenzen, both from column 13 with the same
                ' column choice and sign rule.
                For nen As Integer = 1 To 2
                    zenKamokuZandakaRows = Nothing
                    If nen = 1 Then
                        zenKamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.KamokuZandakaZenDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0}", kamokuNaibuId))
                    ElseIf nen = 2 Then
                        zenKamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.KamokuZandakaZenzenDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0}", kamokuNaibuId))
                    End If
                    For Each kamokuZandakaRow In zenKamokuZandakaRows
                        If eigyoShushihyo2NaibuInput.KessanShiwakeKbn = 1 Then
                            kamokuZandaka = NDec(kamokuZandakaRow.Item("Zandaka13"))
                        Else
                            kamokuZandaka = NDec(kamokuZandakaRow.Item("Zandaka13KessanNashi"))
                        End If
                        If kanjoKamokuData.M_ZaiKanjoKamoku(0).TotalSeifuKbn.Equals("M") Then
                            kamokuZandaka *= -1
                        End If
                        If nen = 1 Then
                            fukakachiZen += kamokuZandaka
                        ElseIf nen = 2 Then
                            fukakachiZenzen += kamokuZandaka
                        End If
                    Next
                Next
            Next
        End If

        Dim gokeiKamokuLogic As ZaiFwGokeiKamokuLogic
        Dim gokeiKamokuData As ZaiGokeiKamokuData
        Dim gokeiNaibuId As Integer
        Dim gokeiKamokuZandakaRows() As DataRow
        Dim eigyoSonnekiZandaka As Decimal
        Dim gokeiZandaka As Decimal
        gokeiKamokuLogic = New ZaiFwGokeiKamokuLogic
        eigyoSonnekiZandaka = 0
        ' One total line is added, using the GokeiNaibuID of element 0 returned for
        ' "EigyoSonneki". From each dataset only the first matching row is read.
        gokeiKamokuData = gokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(usercontext, "EigyoSonneki")
        If Not gokeiKamokuData Is Nothing Then
            gokeiNaibuId = gokeiKamokuData.M_ZaiGokeiKamoku(0).GokeiNaibuID
            gokeiKamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.GokeiKamokuZandakaDs.C_ZaiGokeiKamokuZandaka, DataTable).Select(String.Format("GokeiNaibuID = {0}", gokeiNaibuId))
            If Not gokeiKamokuZandakaRows Is Nothing AndAlso gokeiKamokuZandakaRows.Length <> 0 Then
                If eigyoShushihyo2NaibuInput.KessanShiwakeKbn = 1 Then
                    eigyoSonnekiZandaka = NDec(gokeiKamokuZandakaRows(0).Item("Zandaka" + tsukisu.ToString()))
                Else
                    eigyoSonnekiZandaka = NDec(gokeiKamokuZandakaRows(0).Item("Zandaka" + tsukisu.ToString() + "KessanNashi"))
                End If
            End If
            ' eigyoSonnekiZandaka stays 0 when no row matches, so nothing is then added to the
            ' current fukakachi total.
            fukakachiTonen += eigyoSonnekiZandaka
            For nen As Integer = 1 To 2
                ' Resetting gokeiZandaka for each year means a year without a matching row adds 0
                ' rather than the previous year's value.
                gokeiZandaka = 0
                If nen = 1 Then
                    gokeiKamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.GokeiKamokuZandakaZenDs.C_ZaiGokeiKamokuZandaka, DataTable).Select(String.Format("GokeiNaibuID = {0}", gokeiNaibuId))
                ElseIf nen = 2 Then
                    gokeiKamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.GokeiKamokuZandakaZenzenDs.C_ZaiGokeiKamokuZandaka, DataTable).Select(String.Format("GokeiNaibuID = {0}", gokeiNaibuId))
                End If
                If Not gokeiKamokuZandakaRows Is Nothing AndAlso gokeiKamokuZandakaRows.Length <> 0 Then
                    If eigyoShushihyo2NaibuInput.KessanShiwakeKbn = 1 Then
                        gokeiZandaka = NDec(gokeiKamokuZandakaRows(0).Item("Zandaka13"))
                    Else
                        gokeiZandaka = NDec(gokeiKamokuZandakaRows(0).Item("Zandaka13KessanNashi"))
                    End If
                End If
                If nen = 1 Then
                    fukakachiZen += gokeiZandaka
                ElseIf nen = 2 Then
                    fukakachiZenzen += gokeiZandaka
                End If
            Next
        End If

        Dim fukakachiSeisanseiZenzen As Decimal
        ' Fukakachi fills positions 4 and 5 through the same calculation and comparison pattern as
        ' uriage and arari, with the True-mode averages.
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(4).Kingaku = SeisanseiTonenGakuCalc(fukakachiTonen, tsukisu, ZTonen)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(5).Kingaku = SeisanseiTonenGakuCalc(fukakachiZen, 13, JTonen)
        fukakachiSeisanseiZenzen = SeisanseiTonenGakuCalc(fukakachiZenzen, 13, Ktonen)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(4).ZennenTaihi = ZennenTaihiCalc(seisanseiMeisaiData.C_ZaiSeisanseiMeisai(4).Kingaku, seisanseiMeisaiData.C_ZaiSeisanseiMeisai(5).Kingaku)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(5).ZennenTaihi = ZennenTaihiCalc(seisanseiMeisaiData.C_ZaiSeisanseiMeisai(5).Kingaku, fukakachiSeisanseiZenzen)

        '人件費
        Dim jinkenhiKamokuIds() As String
        Dim jinkenhiZandaka As Decimal
        Dim jinkenhiSeisanseiZenzen As Decimal
        ' Three range ids are processed in turn, each adding its accounts' current, Zen and Zenzen
        ' amounts with the same column choice and "M" sign rule.
        jinkenhiKamokuIds = {"RangeKyuryochingin", "RangeSenjushakyuyo", "RangeRomuhi"}
        ' The fukakachi variables are reused as jinkenhi accumulators. The reset is required
        ' because their fukakachi values were already consumed at positions 4 and 5.
        fukakachiTonen = 0
        fukakachiZen = 0
        fukakachiZenzen = 0
        For k As Integer = 0 To 2
            kanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(usercontext, jinkenhiKamokuIds(k))
            If Not kanjoKamokuData Is Nothing Then
                For i As Integer = 0 To kanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
                    kamokuNaibuId = kanjoKamokuData.M_ZaiKanjoKamoku(i).KamokuNaibuID
                    kamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.KamokuZandakaDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0}", kamokuNaibuId))
                    For Each kamokuZandakaRow In kamokuZandakaRows
                        If eigyoShushihyo2NaibuInput.KessanShiwakeKbn = 1 Then
                            jinkenhiZandaka = NDec(kamokuZandakaRows(0).Item("Zandaka" + tsukisu.ToString()))
                        Else
                            jinkenhiZandaka = NDec(kamokuZandakaRows(0).Item("Zandaka" + tsukisu.ToString() + "KessanNashi"))
                        End If
                        If kanjoKamokuData.M_ZaiKanjoKamoku(0).TotalSeifuKbn.Equals("M") Then
                            jinkenhiZandaka *= -1
                        End If
                        fukakachiTonen += jinkenhiZandaka
                    Next
                    For nen As Integer = 1 To 2
                        If nen = 1 Then
                            kamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.KamokuZandakaZenDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0}", kamokuNaibuId))
                        ElseIf nen = 2 Then
                            kamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.KamokuZandakaZenzenDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0}", kamokuNaibuId))
                        End If
                        For Each kamokuZandakaRow In kamokuZandakaRows
                            If eigyoShushihyo2NaibuInput.KessanShiwakeKbn = 1 Then
                                jinkenhiZandaka = NDec(kamokuZandakaRows(0).Item("Zandaka13"))
                            Else
                                jinkenhiZandaka = NDec(kamokuZandakaRows(0).Item("Zandaka13KessanNashi"))
                            End If
                            If kanjoKamokuData.M_ZaiKanjoKamoku(0).TotalSeifuKbn.Equals("M") Then
                                jinkenhiZandaka *= -1
                            End If
                            If nen = 1 Then
                                fukakachiZen += jinkenhiZandaka
                            ElseIf nen = 2 Then
                                fukakachiZenzen += jinkenhiZandaka
                            End If
                        Next
                    Next
                Next
            End If
        Next
        ' Positions 6 and 7 are divided by ZZenzen and JZenzen, and the Zenzen base by Kzenzen:
        ' the False-mode averages, unlike positions 0 to 5.
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(6).Kingaku = SeisanseiTonenGakuCalc(fukakachiTonen, tsukisu, ZZenzen)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(7).Kingaku = SeisanseiTonenGakuCalc(fukakachiZen, 13, JZenzen)
        jinkenhiSeisanseiZenzen = SeisanseiTonenGakuCalc(fukakachiZenzen, 13, Kzenzen)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(6).ZennenTaihi = ZennenTaihiCalc(seisanseiMeisaiData.C_ZaiSeisanseiMeisai(6).Kingaku, seisanseiMeisaiData.C_ZaiSeisanseiMeisai(7).Kingaku)
        seisanseiMeisaiData.C_ZaiSeisanseiMeisai(7).ZennenTaihi = ZennenTaihiCalc(seisanseiMeisaiData.C_ZaiSeisanseiMeisai(7).Kingaku, jinkenhiSeisanseiZenzen)

        '経営内容
        keieiNaiyoMeisaiData = New CZaiKeieiNaiyoMeisaiData
        ' Eight BunsekiHiritsu rows are created: even positions hold current ratios and odd
        ' positions Zen ratios.
        For i As Integer = 1 To 8
            keieiNaiyoMeisaiRow = keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai.NewC_ZaiKeieiNaiyoMeisaiRow
            keieiNaiyoMeisaiRow.GyoRenban = i
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai.AddC_ZaiKeieiNaiyoMeisaiRow(keieiNaiyoMeisaiRow)
        Next

        Dim gokei1To7 As Decimal
        Dim gokei9To14 As Decimal
        Dim gokei18To37 As Decimal
        Dim gokei42 As Decimal
        Dim gokei45To47 As Decimal
        Dim gokei48To50 As Decimal
        ' Current HyoKbn 1 rows are summed into bands from the tsukisu column. GyoRenban 8, 15 to
        ' 17, 38 to 41, 43, 44 and 51 match no case and are ignored.
        eigyoZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (1 <= GyoRenban AND GyoRenban <= 51)", "GyoRenban")
        For Each zandakaRow In eigyoZandakaRows
            Select Case zandakaRow.GyoRenban
                Case 1 To 7
                    gokei1To7 += NDec(zandakaRow.Item("Zandaka" + tsukisu.ToString()))
                Case 9 To 14
                    gokei9To14 += NDec(zandakaRow.Item("Zandaka" + tsukisu.ToString()))
                Case 18 To 37
                    gokei18To37 += NDec(zandakaRow.Item("Zandaka" + tsukisu.ToString()))
                Case 42
                    gokei42 += NDec(zandakaRow.Item("Zandaka" + tsukisu.ToString()))
                Case 45 To 47
                    gokei45To47 += NDec(zandakaRow.Item("Zandaka" + tsukisu.ToString()))
                Case 48, 49, 50
                    gokei48To50 += NDec(zandakaRow.Item("Zandaka" + tsukisu.ToString()))
            End Select
        Next

        Dim genkaHasseiGakuGokei As Decimal
        genkaHasseiGakuGokei = 0
        eigyoZandakaRows = Nothing
        ' For HyoKbn 2 GyoRenban 1 to 24, only the HasseiGaku column of month tsukisu is added
        ' into gokei9To14.
        eigyoZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 2 AND (1 <= GyoRenban AND GyoRenban <= 24)", "GyoRenban")
        For Each zandakaRow In eigyoZandakaRows
            genkaHasseiGakuGokei += NDec(zandakaRow.Item("HasseiGaku" + tsukisu.ToString()))
        Next
        gokei9To14 += genkaHasseiGakuGokei

        Dim arari As Decimal
        Dim eigyoRieki As Decimal
        Dim rieki42Go As Decimal
        Dim keijoRieki As Decimal
        Dim nenkanKeijoRieki As Decimal
        ' Arari is band 1 to 7 minus band 9 to 14, then 18 to 37 and 42 are subtracted, 45 to 47
        ' added and 48 to 50 subtracted. Bands 1000, 600, 250, 20, 30 and 10 give arari 400, then
        ' 150, 130 and keijoRieki 150.
        arari = gokei1To7 - gokei9To14
        eigyoRieki = arari - gokei18To37
        rieki42Go = eigyoRieki - gokei42
        keijoRieki = rieki42Go + gokei45To47 - gokei48To50
        ' Annualising uses 12 / tsukisu, with 13 as 12 / 12 and 0 giving 0. keijoRieki 150 at
        ' tsukisu 6 becomes 300.
        Select Case tsukisu
            Case 13
                nenkanKeijoRieki = RoundDown(keijoRieki * 12 / 12, 0)
            Case 0
                nenkanKeijoRieki = 0
            Case Else
                nenkanKeijoRieki = RoundDown(keijoRieki * 12 / tsukisu, 0)
        End Select

        ' The Zen bands use column 13, with HasseiGaku13 for the HyoKbn 2 part, and keijoRiekiZen
        ' is not annualised.
        Dim gokei1To7Zen As Decimal
        Dim gokei9To14Zen As Decimal
        Dim gokei18To37Zen As Decimal
        Dim gokei42Zen As Decimal
        Dim gokei45To47Zen As Decimal
        Dim gokei48To50Zen As Decimal
        eigyoZandakaRows = Nothing
        eigyoZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (1 <= GyoRenban AND GyoRenban <= 51)", "GyoRenban")
        For Each zandakaRow In eigyoZandakaRows
            Select Case zandakaRow.GyoRenban
                Case 1 To 7
                    gokei1To7Zen += NDec(zandakaRow.Item("Zandaka13"))
                Case 9 To 14
                    gokei9To14Zen += NDec(zandakaRow.Item("Zandaka13"))
                Case 18 To 37
                    gokei18To37Zen += NDec(zandakaRow.Item("Zandaka13"))
                Case 42
                    gokei42Zen += NDec(zandakaRow.Item("Zandaka13"))
                Case 45 To 47
                    gokei45To47Zen += NDec(zandakaRow.Item("Zandaka13"))
                Case 48, 49, 50
                    gokei48To50Zen += NDec(zandakaRow.Item("Zandaka13"))
            End Select
        Next

        Dim genkaHasseiGakuGokeiZen As Decimal
        eigyoZandakaRows = Nothing
        eigyoZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 2 AND (1 <= GyoRenban AND GyoRenban <= 24)", "GyoRenban")
        For Each zandakaRow In eigyoZandakaRows
            genkaHasseiGakuGokeiZen += NDec(zandakaRow.Item("HasseiGaku13"))
        Next
        gokei9To14Zen += genkaHasseiGakuGokeiZen

        Dim arariZen As Decimal
        Dim eigyoRiekiZen As Decimal
        Dim rieki42GoZen As Decimal
        Dim keijoRiekiZen As Decimal
        arariZen = gokei1To7Zen - gokei9To14Zen
        eigyoRiekiZen = arariZen - gokei18To37Zen
        rieki42GoZen = eigyoRiekiZen - gokei42Zen
        keijoRiekiZen = rieki42GoZen + gokei45To47Zen - gokei48To50Zen

        ' This reads position 22's Zandaka before the thousand scaling and sign flips below, so it
        ' is in yen with the sign computed above. Zandaka 1200 at tsukisu 4 gives 3600.
        Dim nenkanRyudoShisan As Decimal
        If tsukisu <> 13 Then
            nenkanRyudoShisan = RoundDown(shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).Zandaka * 12 / tsukisu, 0)
        Else
            nenkanRyudoShisan = RoundDown(shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).Zandaka * 12 / 12, 0)
        End If

        Dim ryudoShisanZen As Decimal
        eigyoZandakaRows = Nothing
        ' ryudoShisanZen sums Zandaka13 of every Zen HyoKbn 3 row directly, not a computed
        ' subtotal like position 22.
        eigyoZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 3", "GyoRenban")
        For Each zandakaRow In eigyoZandakaRows
            ryudoShisanZen += NDec(zandakaRow.Item("Zandaka13"))
        Next

        Dim keieiKingaku(10) As Decimal
        Dim keieiKingakuZen(10) As Decimal
        Dim keieiKamokuIds() As String
        Dim keieiZandaka As Decimal
        ' Eleven ids map to slots 0 to 10 of keieiKingaku and keieiKingakuZen. "Motoirekin" is the
        ' only id exempt from the "M" negation.
        keieiKamokuIds = {"RangeTozashisan", "RangeRyudoFusai", "RangeChokikariirekin", "RangeJigyonushiKari", "Motoirekin", _
                          "RangeUketoritegata", "RangeUrikakekin", "RangeUriage", "RangeShiharaitegata", "Rangekaikakekin", "RangeShiiredaka"}
        ' Each id adds current values from the tsukisu column, or its KessanNashi variant, into
        ' slot k, and Zen values from column 13 into the matching Zen slot.
        For k As Integer = 0 To 10
            kanjoKamokuData = kanjoKamokuLogic.GetKamokuDataByYosoShikibetsuID(usercontext, keieiKamokuIds(k))
            If Not kanjoKamokuData Is Nothing Then
                For i As Integer = 0 To kanjoKamokuData.M_ZaiKanjoKamoku.Count - 1
                    kamokuNaibuId = kanjoKamokuData.M_ZaiKanjoKamoku(i).KamokuNaibuID
                    kamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.KamokuZandakaDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0} ", kamokuNaibuId))
                    For Each kamokuZandakaRow In kamokuZandakaRows
                        If eigyoShushihyo2NaibuInput.KessanShiwakeKbn = 1 Then
                            keieiZandaka = NDec(kamokuZandakaRows(0).Item("Zandaka" + tsukisu.ToString()))
                        Else
                            keieiZandaka = NDec(kamokuZandakaRows(0).Item("Zandaka" + tsukisu.ToString() + "KessanNashi"))
                        End If
                        If kanjoKamokuData.M_ZaiKanjoKamoku(0).TotalSeifuKbn.Equals("M") AndAlso keieiKamokuIds(k) <> "Motoirekin" Then
                            keieiZandaka *= -1
                        End If
                        keieiKingaku(k) += keieiZandaka
                    Next
                    kamokuZandakaRows = DirectCast(eigyoShushihyo2NaibuInput.KamokuZandakaZenDs.C_ZaiKamokuZandaka, DataTable).Select(String.Format("KamokuNaibuID = {0} ", kamokuNaibuId))
                    For Each kamokuZandakaRow In kamokuZandakaRows
                        If eigyoShushihyo2NaibuInput.KessanShiwakeKbn = 1 Then
                            keieiZandaka = NDec(kamokuZandakaRows(0).Item("Zandaka13"))
                        Else
                            keieiZandaka = NDec(kamokuZandakaRows(0).Item("Zandaka13KessanNashi"))
                        End If
                        If kanjoKamokuData.M_ZaiKanjoKamoku(0).TotalSeifuKbn.Equals("M") AndAlso keieiKamokuIds(k) <> "Motoirekin" Then
                            keieiZandaka *= -1
                        End If
                        keieiKingakuZen(k) += keieiZandaka
                    Next
                Next
            End If
        Next

        ' keisanTsukisu is tsukisu, except that 13 is treated as 12.
        Dim keisanTsukisu As Integer
        If tsukisu <> 13 Then
            keisanTsukisu = tsukisu
        Else
            keisanTsukisu = 12
        End If

        ' Current amounts are annualised by 12 / keisanTsukisu without rounding, and Zen amounts
        ' are used as they are. In ratios 0, 4 and 6 both sides carry the same factor, so it
        ' cancels apart from decimal rounding.
        Dim nenTozaShisan As Decimal = keieiKingaku(0) * 12 / keisanTsukisu
        Dim nenRyudoFusai As Decimal = keieiKingaku(1) * 12 / keisanTsukisu
        Dim nenChokiKariire As Decimal = keieiKingaku(2) * 12 / keisanTsukisu
        Dim nenJigyonushiKari As Decimal = keieiKingaku(3) * 12 / keisanTsukisu
        Dim nenMotoirekin As Decimal = keieiKingaku(4) * 12 / keisanTsukisu
        Dim nenUketoriTegata As Decimal = keieiKingaku(5) * 12 / keisanTsukisu
        Dim nenUrikakekin As Decimal = keieiKingaku(6) * 12 / keisanTsukisu
        Dim nenUriage As Decimal = keieiKingaku(7) * 12 / keisanTsukisu
        Dim nenShiharaiTegata As Decimal = keieiKingaku(8) * 12 / keisanTsukisu
        Dim nenKaikakekin As Decimal = keieiKingaku(9) * 12 / keisanTsukisu
        Dim nenShiiredaka As Decimal = keieiKingaku(10) * 12 / keisanTsukisu
        Dim zenTozaShisan As Decimal = keieiKingakuZen(0)
        Dim zenRyudoFusai As Decimal = keieiKingakuZen(1)
        Dim zenChokiKariire As Decimal = keieiKingakuZen(2)
        Dim zenJigyonushiKari As Decimal = keieiKingakuZen(3)
        Dim zenMotoirekin As Decimal = keieiKingakuZen(4)
        Dim zenUketoriTegata As Decimal = keieiKingakuZen(5)
        Dim zenUrikakekin As Decimal = keieiKingakuZen(6)
        Dim zenUriage As Decimal = keieiKingakuZen(7)
        Dim zenShiharaiTegata As Decimal = keieiKingakuZen(8)
        Dim zenKaikakekin As Decimal = keieiKingakuZen(9)
        Dim zenShiiredaka As Decimal = keieiKingakuZen(10)

        ' Row 0 divides slot 0 by slot 1 minus slot 2, as a percentage cut to 2 places, and a zero
        ' denominator gives 0. Values 500, 400 and 150 give 200.00.
        If nenRyudoFusai - nenChokiKariire <> 0 Then
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(0).BunsekiHiritsu = RoundDown(nenTozaShisan * 100 / (nenRyudoFusai - nenChokiKariire), 2)
        Else
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(0).BunsekiHiritsu = 0
        End If
        If zenRyudoFusai - zenChokiKariire <> 0 Then
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(1).BunsekiHiritsu = RoundDown(zenTozaShisan * 100 / (zenRyudoFusai - zenChokiKariire), 2)
        Else
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(1).BunsekiHiritsu = 0
        End If
        If nenkanRyudoShisan <> 0 Then
            ' The annualised ordinary profit is used, matching the 12 / keisanTsukisu scaling
            ' of the other two terms.
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(2).BunsekiHiritsu = RoundDown((nenJigyonushiKari + nenMotoirekin + nenkanKeijoRieki) * 100 / nenkanRyudoShisan, 2)
        Else
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(2).BunsekiHiritsu = 0
        End If
        ' The Zen ratio uses keijoRiekiZen without annualising and divides by ryudoShisanZen, the
        ' summed Zen HyoKbn 3 column.
        If ryudoShisanZen <> 0 Then
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(3).BunsekiHiritsu = RoundDown((zenJigyonushiKari + zenMotoirekin + keijoRiekiZen) * 100 / ryudoShisanZen, 2)
        Else
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(3).BunsekiHiritsu = 0
        End If
        ' Rows 4 and 5 divide slots 5 and 6 by slot 7 and multiply by 365. For example 200 plus
        ' 100 against 3650 gives 30.00.
        If nenUriage <> 0 Then
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(4).BunsekiHiritsu = RoundDown((nenUketoriTegata + nenUrikakekin) * 365 / nenUriage, 2)
        Else
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(4).BunsekiHiritsu = 0
        End If
        If zenUriage <> 0 Then
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(5).BunsekiHiritsu = RoundDown((zenUketoriTegata + zenUrikakekin) * 365 / zenUriage, 2)
        Else
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(5).BunsekiHiritsu = 0
        End If
        ' Rows 6 and 7 follow the same pattern with slots 8 and 9 over slot 10.
        If nenShiiredaka <> 0 Then
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(6).BunsekiHiritsu = RoundDown((nenShiharaiTegata + nenKaikakekin) * 365 / nenShiiredaka, 2)
        Else
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(6).BunsekiHiritsu = 0
        End If
        If zenShiiredaka <> 0 Then
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(7).BunsekiHiritsu = RoundDown((zenShiharaiTegata + zenKaikakekin) * 365 / zenShiiredaka, 2)
        Else
            keieiNaiyoMeisaiData.C_ZaiKeieiNaiyoMeisai(7).BunsekiHiritsu = 0
        End If

        '売上経過見込
        uriageKeikaMikomiMeisaiData = New CZaiUriageKeikaMikomiMeisaiData
        ' Positions 0 to 11 hold Tsukisu 1 to 12, and position 12 is the average row filled after
        ' the monthly loop.
        For i As Integer = 1 To 13
            uriageKeikaMikomiMeisaiRow = uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai.NewC_ZaiUriageKeikaMikomiMeisaiRow
            uriageKeikaMikomiMeisaiRow.GyoRenban = i
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai.AddC_ZaiUriageKeikaMikomiMeisaiRow(uriageKeikaMikomiMeisaiRow)
        Next

        ' The keika arrays repeat the current and Zen uriage band sums by month. The projection
        ' loop below overwrites some current cumulative slots.
        Dim keikaHasseiGaku(12) As Decimal
        Dim keikaZandaka(12) As Decimal
        rows = Nothing
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (1 <= GyoRenban AND GyoRenban <= 7)")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                keikaHasseiGaku(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                keikaZandaka(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next

        Dim keikaHasseiGakuZen(12) As Decimal
        Dim keikaZandakaZen(12) As Decimal
        Dim keikaHasseiGakuZenGokei As Decimal
        keikaHasseiGakuZenGokei = 0
        rows = Nothing
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaZenDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1 AND (1 <= GyoRenban AND GyoRenban <= 7)")
        For Each zandakaRow In rows
            For i As Integer = 1 To 13
                keikaHasseiGakuZen(i - 1) += NDec(zandakaRow.Item("HasseiGaku" + i.ToString()))
                keikaZandakaZen(i - 1) += NDec(zandakaRow.Item("Zandaka" + i.ToString()))
            Next
        Next
        For i As Integer = dirTsuki To tsukisu
            keikaHasseiGakuZenGokei += keikaHasseiGakuZen(i - 1)
        Next

        ' The month list is YukoKbn 1 rows with SortNumber up to 12, sorted by SortNumber. Each
        ' row fills position Tsukisu - 1, so the Tsukisu values must lie within 1 to 12.
        tsukisuRows = DirectCast(eigyoShushihyo2NaibuInput.TsukisuDs.C_ZaiTsukisu, DataTable).Select("SortNumber <= 12 AND YukoKbn = 1", "SortNumber")

        Dim mikomiRuikei As Decimal
        mikomiRuikei = 0
        ' mikomiRuikei is the projected full-year cumulative, using the same rule as position 1's
        ' Mikomi. It anchors month 12 and the spread of projected amounts.
        If keikaZandakaZen(tsukisu - 1) = 0 Then
            If tsukisu <> 13 Then
                mikomiRuikei = RoundDown(keikaZandaka(tsukisu - 1) * 12 / tsukisu, 0)
            Else
                mikomiRuikei = RoundDown(keikaZandaka(tsukisu - 1) * 12 / 12, 0)
            End If
        Else
            mikomiRuikei = RoundDown(keikaZandaka(tsukisu - 1) * keikaZandakaZen(11) / keikaZandakaZen(tsukisu - 1), 0)
        End If

        Dim tsukiCount As Integer
        Dim mikomiTsukisu As Integer
        Dim mikomiHasseiGaku As Decimal
        Dim hasseiGakuGokei As Decimal
        Dim hasseiGakuZennenGokei As Decimal
        Dim lastTsukisu As Integer
        tsukiCount = 0
        ' mikomiTsukisu starts at tsukisu and advances by one per projected month except month 12,
        ' so each projection reads the cumulative slot the previous one wrote.
        mikomiTsukisu = tsukisu
        For Each tsukisuRow In tsukisuRows
            tsukiCount += 1
            wareki = dateUtility.ToJapaneseEra(tsukisuRow.KikanTo)
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).Abbreviation = wareki.Abbreviation
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).Nen = wareki.Year
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).Tsuki = tsukisuRow.Tsuki
            ' Months up to tsukisu show actual amounts. When tsukisu is 13, month 12 also absorbs
            ' slot 12's amount, and its Ruikei is the column-13 cumulative.
            If tsukisuRow.Tsukisu <= tsukisu Then
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).MikomiKubun = ""
                If tsukisuRow.Tsukisu <> 12 Then
                    uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGaku = keikaHasseiGaku(tsukisuRow.Tsukisu - 1)
                ElseIf tsukisu <> 13 Then
                    uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGaku = keikaHasseiGaku(tsukisuRow.Tsukisu - 1)
                Else
                    uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGaku = keikaHasseiGaku(tsukisuRow.Tsukisu - 1) + keikaHasseiGaku(12)
                End If
                If tsukisuRow.Tsukisu <> 12 Then
                    uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).Ruikei = keikaZandaka(tsukisuRow.Tsukisu - 1)
                ElseIf tsukisu <> 13 Then
                    uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).Ruikei = keikaZandaka(tsukisuRow.Tsukisu - 1)
                Else
                    uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).Ruikei = keikaZandaka(12)
                End If
            Else
                ' A projected month spreads the remaining mikomiRuikei by the Zen month's share of
                ' the Zen remainder. zandakaZen and keikaZandakaZen hold the same sums. At tsukisu
                ' 10, with mikomiRuikei 1200, current cumulative 1000, Zen 900 at month 10, 1100
                ' in slot 11 and Zen month 11 of 100, month 11 gets 100. A zero remainder gives
                ' mikomiRuikei / 12.
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).MikomiKubun = "*"
                If zandakaZen(11) - zandakaZen(mikomiTsukisu - 1) = 0 Then
                    mikomiHasseiGaku = RoundDown(mikomiRuikei / 12, 0)
                Else
                    mikomiHasseiGaku = RoundDown((mikomiRuikei - keikaZandaka(mikomiTsukisu - 1)) * keikaHasseiGakuZen(mikomiTsukisu) / (keikaZandakaZen(11) - keikaZandakaZen(mikomiTsukisu - 1)), 0)
                End If
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGaku = mikomiHasseiGaku
                ' Writing the projected cumulative back into keikaZandaka lets the next projected
                ' month start from it. The last-month adjustment below reads these updated slots.
                keikaZandaka(mikomiTsukisu) = keikaZandaka(mikomiTsukisu - 1) + mikomiHasseiGaku
                ' Month 12 takes mikomiRuikei directly, so the year ends at the projection. Other
                ' projected months add to the previous position's Ruikei, which must already have
                ' been filled by an earlier iteration.
                If tsukisuRow.Tsukisu = 12 Then
                    uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).Ruikei = mikomiRuikei
                Else
                    uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).Ruikei = RoundDown(uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 2).Ruikei + uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGaku, 0)
                    mikomiTsukisu += 1
                End If
            End If
            ' Zen columns follow the same month-12 rule: with tsukisu 13, month 12 adds slot 12 of
            ' HasseiGaku and takes slot 12 as its cumulative.
            If tsukisuRow.Tsukisu <> 12 Then
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGakuZennen = keikaHasseiGakuZen(tsukisuRow.Tsukisu - 1)
            ElseIf tsukisu <> 13 Then
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGakuZennen = keikaHasseiGakuZen(tsukisuRow.Tsukisu - 1)
            Else
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGakuZennen = keikaHasseiGakuZen(tsukisuRow.Tsukisu - 1) + keikaHasseiGakuZen(12)
            End If
            If tsukisuRow.Tsukisu <> 12 Then
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).RuikeiZennen = keikaZandakaZen(tsukisuRow.Tsukisu - 1)
            ElseIf tsukisu <> 13 Then
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).RuikeiZennen = keikaZandakaZen(tsukisuRow.Tsukisu - 1)
            Else
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).RuikeiZennen = keikaZandakaZen(12)
            End If
            ' Both monthly comparisons are percentages cut to 2 places, and a zero Zen base gives
            ' 0.
            If uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGakuZennen <> 0 Then
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).ZennenTaihiHasseiGaku = RoundDown(uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGaku * 100 / uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGakuZennen, 2)
            Else
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).ZennenTaihiHasseiGaku = 0
            End If
            If uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).RuikeiZennen <> 0 Then
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).ZennenTaihiRuikei = RoundDown(uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).Ruikei * 100 / uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).RuikeiZennen, 2)
            Else
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).ZennenTaihiRuikei = 0
            End If
            ' The average-row totals accumulate each month's values as they stand at this point in
            ' the loop.
            hasseiGakuGokei += uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGaku
            hasseiGakuZennenGokei += uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(tsukisuRow.Tsukisu - 1).HasseiGakuZennen
        Next

        ' This assumes tsukisuRows is not empty. Except for the settlement period, the last
        ' month's amount is replaced by the difference of the last two cumulatives.
        ' hasseiGakuGokei and hasseiGakuZennenGokei were accumulated before this step, so the
        ' average row does not see the replacement.
        lastTsukisu = NInt(tsukisuRows(tsukisuRows.Length - 1).Item("Tsukisu"))
        If lastTsukisu > 1 AndAlso tsukisu <> 13 Then
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(lastTsukisu - 1).HasseiGaku = keikaZandaka(lastTsukisu - 1) - keikaZandaka(lastTsukisu - 2)
        End If
        ' The average divides the totals by the number of listed months, so 1200 over 12 months
        ' gives 100. An empty list gives 0, and Ruikei of position 12 is not set.
        If tsukiCount <> 0 Then
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(12).HasseiGaku = RoundDown(hasseiGakuGokei / tsukiCount, 0)
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(12).HasseiGakuZennen = RoundDown(hasseiGakuZennenGokei / tsukiCount, 0)
        Else
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(12).HasseiGaku = 0
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(12).HasseiGakuZennen = 0
        End If
        ' The average row's comparison uses the two totals, not the averages; the result is the
        ' same because both were divided by tsukiCount.
        If hasseiGakuZennenGokei <> 0 Then
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(12).ZennenTaihiHasseiGaku = RoundDown(hasseiGakuGokei * 100 / hasseiGakuZennenGokei, 2)
        Else
            uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(12).ZennenTaihiHasseiGaku = 0
        End If

        ' With KingakuTanni 1, amount columns are divided by 1000 through RoundDown. Percentages,
        ' shares, ZennenTaihi values and all eight BunsekiHiritsu rows keep the values computed
        ' from yen amounts.
        If eigyoShushihyo2NaibuInput.KingakuTanni = 1 Then
            For i As Integer = 0 To shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai.Count - 1
                shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KishuZandaka = RoundDown(shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KishuZandaka / 1000, 0)
                shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).ZenZandaka = RoundDown(shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).ZenZandaka / 1000, 0)
                shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KarikataHasseiGaku = RoundDown(shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KarikataHasseiGaku / 1000, 0)
                shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KashikataHasseiGaku = RoundDown(shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KashikataHasseiGaku / 1000, 0)
                shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).Zandaka = RoundDown(shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).Zandaka / 1000, 0)
            Next

            For i As Integer = 0 To sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai.Count - 1
                sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).HasseiGaku = RoundDown(sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).HasseiGaku / 1000, 0)
                sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).Ruikei = RoundDown(sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).Ruikei / 1000, 0)
                sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).Mikomi = RoundDown(sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).Mikomi / 1000, 0)
            Next

            For i As Integer = 0 To seisanseiMeisaiData.C_ZaiSeisanseiMeisai.Count - 1
                seisanseiMeisaiData.C_ZaiSeisanseiMeisai(i).Kingaku = RoundDown(seisanseiMeisaiData.C_ZaiSeisanseiMeisai(i).Kingaku / 1000, 0)
            Next

            For i As Integer = 0 To uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai.Count - 1
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(i).HasseiGaku = RoundDown(uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(i).HasseiGaku / 1000, 0)
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(i).HasseiGakuZennen = RoundDown(uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(i).HasseiGakuZennen / 1000, 0)
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(i).Ruikei = RoundDown(uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(i).Ruikei / 1000, 0)
                uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(i).RuikeiZennen = RoundDown(uriageKeikaMikomiMeisaiData.C_ZaiUriageKeikaMikomiMeisai(i).RuikeiZennen / 1000, 0)
            Next

        End If

        ' When ShisanhyoZandakaNashiKamokuKbn is False, rows whose five amounts are all zero are
        ' blanked. The test runs after scaling, so it sees the scaled values.
        If eigyoShushihyo2NaibuInput.OutputStyleDs.M_ZaiOutputStyle(0).ShisanhyoZandakaNashiKamokuKbn = False Then
            For i As Integer = 0 To shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai.Count - 1
                If shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KishuZandaka = 0 AndAlso _
                   shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).ZenZandaka = 0 AndAlso _
                   shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KarikataHasseiGaku = 0 AndAlso _
                   shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KashikataHasseiGaku = 0 AndAlso _
                   shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).Zandaka = 0 Then

                    ' The two activity columns are not set to null. The OutputDataFlg test below
                    ' reads them directly, without null checks.
                    shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).SetKamokuNameNull()
                    shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).SetKishuZandakaNull()
                    shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).SetZenZandakaNull()
                    shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).SetZandakaNull()
                End If
            Next

            ' For the 33 positions, a row with zero HasseiGaku, Ruikei and Mikomi loses its name,
            ' Ruikei and Mikomi. HasseiGaku and the share columns stay.
            For i As Integer = 0 To 32
                If sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).HasseiGaku = 0 AndAlso _
                    sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).Ruikei = 0 AndAlso _
                    sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).Mikomi = 0 Then
                    sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).SetKamokuNameNull()
                    sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).SetRuikeiNull()
                    sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(i).SetMikomiNull()
                End If
            Next

        End If

        Dim eigyoShushihyoZandakaRow As CZaiEigyoShushihyoZandakaData.C_ZaiEigyoShushihyoZandakaRow
        Dim gyoRenBanTasu As Integer

        rows = Nothing
        ' Source rows with SeifuKbn "M" locate their meisai row by GyoRenban plus 0 for HyoKbn 3
        ' or 23 for HyoKbn 4, the same mapping as the first fill.
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 3 OR HyoKbn = 4", "HyoKbn,GyoRenban")
        For Each eigyoShushihyoZandakaRow In rows

            If eigyoShushihyoZandakaRow.HyoKbn = 3 Then
                gyoRenBanTasu = 0
            ElseIf eigyoShushihyoZandakaRow.HyoKbn = 4 Then
                gyoRenBanTasu = 23
            End If

            ' This runs after blanking, so each column is negated only when it is not null. For
            ' GyoRenban 37 it combines with the earlier negation of KishuZandaka and Zandaka.
            If eigyoShushihyoZandakaRow.SeifuKbn.Equals("M") Then

                For i As Integer = 0 To shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai.Count - 1

                    If eigyoShushihyoZandakaRow.GyoRenban + gyoRenBanTasu = shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).GyoRenban Then
                        If shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).IsKishuZandakaNull = False Then
                            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).KishuZandaka *= -1
                        End If

                        If shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).IsZenZandakaNull = False Then
                            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).ZenZandaka *= -1
                        End If

                        If shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).IsZandakaNull = False Then
                            shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(i).Zandaka *= -1
                        End If
                        Exit For
                    End If

                Next
            End If

        Next

        rows = Nothing
        rows = DirectCast(eigyoShushihyo2NaibuInput.EigyoShushihyoZandakaDs.C_ZaiEigyoShushihyoZandaka, DataTable).Select("HyoKbn = 1", "GyoRenban")
        For Each zandakaRow In rows
            If (18 <= zandakaRow.GyoRenban AndAlso zandakaRow.GyoRenban <= 37) OrElse zandakaRow.GyoRenban = 42 Then
                If zandakaRow.SeifuKbn.Equals("M") Then
                    If sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).IsRuikeiNull = False Then
                        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).Ruikei *= -1
                    End If
                    If sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).IsMikomiNull = False Then
                        sonnekiKoumokuMeisaiData.C_ZaiSonnekiKoumokuMeisai(zandakaRow.GyoRenban - 12).Mikomi *= -1
                    End If
                End If
            End If
        Next

        ' OutputDataFlg is False only when positions 22 and 45 both have null or zero KishuZandaka
        ' and ZenZandaka, and zero activity columns. Zandaka is not part of the test.
        Dim resultData As ZaiGtEigyoShushihyo2NaibuResultData
        resultData = New ZaiGtEigyoShushihyo2NaibuResultData
        If (shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).IsKishuZandakaNull OrElse shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KishuZandaka = 0) AndAlso _
           (shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).IsZenZandakaNull OrElse shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).ZenZandaka = 0) AndAlso _
           shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KarikataHasseiGaku = 0 AndAlso _
           shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(22).KashikataHasseiGaku = 0 AndAlso _
           (shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).IsKishuZandakaNull OrElse shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).KishuZandaka = 0) AndAlso _
           (shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).IsZenZandakaNull OrElse shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).ZenZandaka = 0) AndAlso _
           shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).KarikataHasseiGaku = 0 AndAlso _
           shisanfusaiShirabeMeisaiDs.C_ZaiShisanFusaiShirabeMeisai(45).KashikataHasseiGaku = 0 Then
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True
        End If
        ' The result returns OutputStyleDs from the input and the six datasets built here.
        ' FusenshiKbn carries FusenFlg as 0 or 1.
        resultData.OutputStyleDs = eigyoShushihyo2NaibuInput.OutputStyleDs
        resultData.ShisanFusaiShirabeHeaderDs = shisanfusaiShirabeHeaderData
        resultData.ShisanFusaiShirabeMeisaiDs = shisanfusaiShirabeMeisaiDs
        resultData.SonnekiKoumokuMeisaiDs = sonnekiKoumokuMeisaiData
        resultData.SeisanseiMeisaiDs = seisanseiMeisaiData
        resultData.KeieiNaiyoMeisaiDs = keieiNaiyoMeisaiData
        resultData.UriageKeikaMikomiMeisaiDs = uriageKeikaMikomiMeisaiData
        resultData.FusenshiKbn = FusenFlg
        Return resultData

    End Function

End Class
