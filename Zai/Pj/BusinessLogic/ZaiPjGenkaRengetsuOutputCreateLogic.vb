' Builds the monthly cost report for projects: each project becomes six rows (work received,
' materials, labour, subcontracting, expenses, and their sum) with twelve month columns, a
' carried-over balance and a running total. CreateReportData runs the steps in order. It first
' fills the header data: output style, title, fiscal period, month labels and unit. It then
' chooses the projects by output mode, loads every project's element amounts once, and writes them
' into the rows for the months up to the requested one. Last come one group of grand-total rows
' and an optional conversion to thousand-yen units. The private helpers map a month number or
' element code onto a column or field, and SetOutputKingaku and GetOutputKingakuName must keep the
' same column mapping.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Zai.Pj.DataAccess

Public Class ZaiPjGenkaRengetsuOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Passed as the sort kind to the project and balance queries, and reused as TotalRowKbn "0" on
    ''' per-project rows, as opposed to "1" on the grand-total rows.
    ''' </summary>
    Private Const BumonSortKbn As String = "0"
    Private Const BumonDataKbn As String = "0"
    ''' <summary>
    ''' Period kind, kept as a string for the query calls and turned into an integer by
    ''' NullReplace.NInt wherever it goes into a DataTable filter such as "KiKbn = 1".
    ''' </summary>
    Private Const Kikbn As String = "1"
    ''' <summary>
    ''' Value of KessanShiwake that makes the balance query run with Hassaizumi True; any other
    ''' value gives False.
    ''' </summary>
    Private Const KessanAri As Integer = 1
    ''' <summary>
    ''' Passed to SelectYosoZandakaData and also used as the YukoKbn value in every Tsukisu filter,
    ''' where String.Format writes it as True.
    ''' </summary>
    Private Const HaifuKbn As Boolean = True
    Private Const KeihiMeisaiKbn As Boolean = False
    Private Const YukoKbn As Boolean = True
    Private Const ZenkiKanryoKbn As Boolean = True
    ''' <summary>
    ''' Flag values for GetYosoZandaka: Hassei picks a month's occurrence amount, Zandaka the
    ''' prior-month balance used for the carried-over column.
    ''' </summary>
    Private Const Hassei As Boolean = True
    Private Const Zandaka As Boolean = False
    ''' <summary>
    ''' Values of OutPutProjectKbn: 2 narrows to up to eight listed project codes, 1 restricts to
    ''' the FromProject..ToProject range, and any other value runs the query with both bounds empty.
    ''' </summary>
    Private Const OutPutShiteiProject As Integer = 2
    Private Const OutPutHaniShitei As Integer = 1
    ''' <summary>
    ''' KingakuTanni 0 labels amounts in yen; the thousand-yen conversion itself runs only for
    ''' KingakuTanni 1.
    ''' </summary>
    Private Const TaniYen As Integer = 0
    ''' <summary>
    ''' FromTsuki value for the settlement period, and also the highest column index (Ruikei) in
    ''' SetOutputKingaku and GetOutputKingakuName; maxTsukisu is the last regular month.
    ''' </summary>
    Private Const KessanTsuki As Integer = 13
    Private Const maxTsukisu As Integer = 12
    ''' <summary>
    ''' Row kinds written to RowKbn in this order, six rows per project. Codes 1 to 5 are also
    ''' element codes for GetYosoZandaka, while Kei (6) has no field there and would return zero.
    ''' </summary>
    Private Const Misei As Integer = 1
    Private Const Zairyo As Integer = 2
    Private Const Romu As Integer = 3
    Private Const Gaichu As Integer = 4
    Private Const Keihi As Integer = 5
    Private Const Kei As Integer = 6

    ''' <summary>
    ''' Each project's KingakuN columns hold monthly occurrence amounts, its KurikoshiZan holds the
    ''' first month's prior-month balance, and its Ruikei holds the carry-over plus all shown
    ''' months. The final six rows sum each row kind over all projects.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal GenkaRengetsuInputData As ZaiPjGenkaRengetsuInputData) As ZaiPjGenkaRengetsuOutputResultData
        Dim ResultData As New ZaiPjGenkaRengetsuOutputResultData

        '出力スタイルデータを取得
        Dim outputStyleDac As New Fw.DataAccess.ZaiOutputStyleDac
        ' Output style for the current office and client, stored unchanged in the result.
        ResultData.OutputStyleDs = outputStyleDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '事業部情報を取得
        Dim SelectPjBasicInfoDac As New ZaiPjBasicInfoResultDac
        Dim FromProject As String = String.Empty
        Dim ToProject As String = String.Empty
        Dim BumonInfoData As CZaiProjectBumonInfoData
        ' In specified mode all projects are fetched with empty bounds and then narrowed in memory
        ' to the eight codes from GetShiteiProject. An unused slot formats as an empty string and
        ' matches only a project with an empty code.
        If GenkaRengetsuInputData.OutPutProjectKbn = OutPutShiteiProject Then
            ' Eight slots, indexes 0 to 7, one per ShiteiProject1..8; the format string below
            ' expects exactly eight arguments.
            Dim shiteiProjectList(7) As String
            Dim result As CZaiProjectBumonInfoData = _
            SelectPjBasicInfoDac.SelectProjectBumonInfo(userContext, BumonSortKbn, BumonDataKbn, FromProject, ToProject, "", "", False, Nothing, Nothing, 0)
            BumonInfoData = New CZaiProjectBumonInfoData
            For projectNo As Integer = 1 To 8
                shiteiProjectList(projectNo - 1) = Me.GetShiteiProject(projectNo, GenkaRengetsuInputData)
            Next

            With result.C_ZaiProjectBumonInfo
                ' Matches come back sorted by BumonCode, so the report follows code order and not
                ' the order in which the codes were entered. ImportRow copies each row into the
                ' new dataset.
                For Each Row As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In _
                    .Select(String.Format("BumonCode in('{0}','{1}','{2}','{3}','{4}','{5}','{6}','{7}') ", _
                                          shiteiProjectList), "BumonCode")
                    BumonInfoData.C_ZaiProjectBumonInfo.ImportRow(Row)
                Next
            End With
        Else
            ' FromProject and ToProject stay empty unless range mode is chosen. In
            ' specified-project mode they also stay empty for the balance query below.
            If GenkaRengetsuInputData.OutPutProjectKbn = OutPutHaniShitei Then
                FromProject = GenkaRengetsuInputData.FromProject
                ToProject = GenkaRengetsuInputData.ToProject
            End If
            BumonInfoData = _
            SelectPjBasicInfoDac.SelectProjectBumonInfo(userContext, BumonSortKbn, BumonDataKbn, FromProject, ToProject, "", "", False, Nothing, Nothing, 0)
        End If
        Dim chohyoNameDac As New Fw.DataAccess.ZaiProjectChohyoNameDac
        Dim chohyoName As Fw.Data.ZaiProjectChohyoNameData _
            = chohyoNameDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' The title comes from the first row of the report-name table, so that table needs at
        ' least one row; Trim removes padding.
        ResultData.Title = Trim(chohyoName.M_ZaiProjectChohyoName(0).ChohyoNameGenkaRengetsu)

        Dim zandakaResultDac As New ZaiPjZandakaResultDac
        Dim Hassaizumi As Boolean = False
        If GenkaRengetsuInputData.KessanShiwake = KessanAri Then
            Hassaizumi = Hassei
        Else
            Hassaizumi = Zandaka
        End If

        ' Balances are loaded once for all projects within the FromProject..ToProject bounds. They
        ' are later filtered per project and month by BumonNaibuID and Tsukisu.
        Dim YosoZandakaData As CZaiProjectYosoZandakaData = _
            zandakaResultDac.SelectYosoZandakaData(userContext, Kikbn, Hassaizumi, HaifuKbn, KeihiMeisaiKbn, YukoKbn, BumonSortKbn, FromProject, ToProject, "", "", Nothing, Nothing, 0)

        '事業年度内月数情報を設定する。
        Dim ZaiFw2OutputCommonLogic As New ZaiFw2OutputCommonLogic
        ' Fiscal period and month table for period kind 1; its From/To era, year, month and day
        ' are copied into the header.
        Dim JigyoNendoInfoData As Fw2.Data.ZaiFw2OutputJigyoNendoInfoData = ZaiFw2OutputCommonLogic.GetOutputJigyoNendo(userContext, NullReplace.NInt(Kikbn))
        ResultData.FromJigyoNendoEra = JigyoNendoInfoData.FromJigyoNendoEra
        ResultData.FromJigyoNendoYY = JigyoNendoInfoData.FromJigyoNendoYear
        ResultData.FromJigyoNendoMM = JigyoNendoInfoData.FromJigyoNendoMonth
        ResultData.FromJigyoNendoDD = JigyoNendoInfoData.FromJigyoNendoDay
        ResultData.ToJigyoNendoEra = JigyoNendoInfoData.ToJigyoNendoEra
        ResultData.ToJigyoNendoYY = JigyoNendoInfoData.ToJigyoNendoYear
        ResultData.ToJigyoNendoMM = JigyoNendoInfoData.ToJigyoNendoMonth
        ResultData.ToJigyoNendoDD = JigyoNendoInfoData.ToJigyoNendoDay

        Dim TsukisuRows() As Fw2.Data.CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow
        ' All valid month rows of the period, ordered by Tsukisu. Start takes the lowest Tsukisu,
        ' the month whose prior-month balance fills KurikoshiZan.
        TsukisuRows = JigyoNendoInfoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select( _
            String.Format("KiKbn = {0} AND YukoKbn = {1}", _
                          NullReplace.NInt(Kikbn), HaifuKbn), "Tsukisu")

        Dim Start As Integer = TsukisuRows(0).Tsukisu
        ' Row for the requested closing month (FromTsuki). Its period end gives the submission
        ' era, year and month, and reading index 0 requires that such a row exists.
        TsukisuRows = JigyoNendoInfoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select( _
            String.Format("KiKbn = {0} AND Tsuki = {1} AND  YukoKbn={2}", _
                          NullReplace.NInt(Kikbn), GenkaRengetsuInputData.FromTsuki, HaifuKbn), "Tsukisu")
        ResultData.TeishutsuEra = TsukisuRows(0).KikanToEra
        ResultData.TeishutsuYear = TsukisuRows(0).KikanToYear
        ResultData.TeishutsuMonth = TsukisuRows(0).KikanToMonth
        Dim FirstLoopTsukisu As Integer
        ' Settlement (13) is labelled 決算; otherwise the label is the month count, e.g. Tsukisu 5
        ' gives "5ヶ".
        If GenkaRengetsuInputData.FromTsuki = KessanTsuki Then
            FirstLoopTsukisu = maxTsukisu
            ResultData.TeishutsuTsukiSu = "決算"
        Else
            FirstLoopTsukisu = TsukisuRows(0).Tsukisu
            ResultData.TeishutsuTsukiSu = CType(FirstLoopTsukisu, String) & "ヶ"
        End If


        ' Selects the months up to the requested one, leaving out 13. The Format arguments are
        ' evaluated before the assignment, so TsukisuRows(0) is still the FromTsuki row. Tsukisu 5
        ' keeps the rows with Tsukisu 1 to 5, and a settlement row with Tsukisu 13 keeps those up
        ' to 12.
        TsukisuRows = JigyoNendoInfoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select( _
        String.Format("KiKbn = {0} AND Tsukisu <> 13 AND  Tsukisu <={1} AND YukoKbn = {2}", _
                      NullReplace.NInt(Kikbn), TsukisuRows(0).Tsukisu, HaifuKbn), "Tsukisu")

        ' Month headers are filled only for the months that will be printed; header slots after
        ' the requested month are left untouched.
        For Each Row As Fw2.Data.CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow In TsukisuRows

            SetOutputYearMonth(Row, ResultData)

        Next

        If GenkaRengetsuInputData.KingakuTanni = TaniYen Then
            ResultData.Tanni = "円"
        Else
            ResultData.Tanni = "千円"
        End If

        ' Gokei* are per-project running totals, reset for each project; the unprefixed amounts
        ' hold a single month and are reset for each month.
        Dim ProjectMeisaiData As New CZaiGenkaRengetsuMeisaiData
        Dim RenbanCount As Integer = 0
        Dim RowNumberCount As Integer = 0
        Dim GokeiMiseiKojiUkeireKin As Decimal = 0
        Dim GokeiZairyohi As Decimal = 0
        Dim GokeiRomuhi As Decimal = 0
        Dim GokeiGaichuhi As Decimal = 0
        Dim GokeiKeihi As Decimal = 0
        Dim GokeiRuikei As Decimal = 0

        Dim MiseiKojiUkeireKin As Decimal = 0
        Dim Zairyohi As Decimal = 0
        Dim Romuhi As Decimal = 0
        Dim Gaichuhi As Decimal = 0
        Dim KeihiGaku As Decimal = 0
        Dim RuikeiZandaka As Decimal = 0

        ' The six rows of the current project are created detached, filled across all months, and
        ' added to the table only after the month loop.
        Dim MiseiRow As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow = Nothing
        Dim ZairyoRow As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow = Nothing
        Dim RomuRow As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow = Nothing
        Dim GaichuRow As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow = Nothing
        Dim KeihiRow As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow = Nothing
        Dim KeiRow As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow = Nothing

        For Each BumonRow As CZaiProjectBumonInfoData.C_ZaiProjectBumonInfoRow In _
            BumonInfoData.C_ZaiProjectBumonInfo.Rows

            ' RowNumber cycles 1..8: the first project gets 1, the eighth 8, the ninth 1 again.
            ' The grand-total rows always use 8.
            If RowNumberCount = 8 Then
                RowNumberCount = 1
            Else
                RowNumberCount += 1
            End If


            GokeiMiseiKojiUkeireKin = 0
            GokeiZairyohi = 0
            GokeiRomuhi = 0
            GokeiGaichuhi = 0
            GokeiKeihi = 0
            GokeiRuikei = 0

            ' Renban runs across the whole report: the first project's rows get 1..6, the second's
            ' 7..12, and the grand-total rows continue after the last project.
            For MeisaiRowNum As Integer = Misei To Kei

                RenbanCount += 1

                Select Case MeisaiRowNum
                    Case Misei
                        MiseiRow = ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.NewC_ZaiGenkaRengetsuMeisaiRow
                        MiseiRow.Renban = RenbanCount
                        MiseiRow.RowNumber = RowNumberCount
                        MiseiRow.TotalRowKbn = BumonSortKbn
                        MiseiRow.RowKbn = NullReplace.NStr(Misei)
                        MiseiRow.BumonCode = BumonRow.BumonCode
                        MiseiRow.BumonName = BumonRow.BumonName
                    Case Zairyo
                        ZairyoRow = ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.NewC_ZaiGenkaRengetsuMeisaiRow
                        ZairyoRow.Renban = RenbanCount
                        ZairyoRow.RowNumber = RowNumberCount
                        ZairyoRow.TotalRowKbn = BumonSortKbn
                        ZairyoRow.RowKbn = NullReplace.NStr(Zairyo)
                        ZairyoRow.BumonCode = BumonRow.BumonCode
                        ZairyoRow.BumonName = BumonRow.BumonName
                    Case Romu
                        RomuRow = ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.NewC_ZaiGenkaRengetsuMeisaiRow
                        RomuRow.Renban = RenbanCount
                        RomuRow.RowNumber = RowNumberCount
                        RomuRow.TotalRowKbn = BumonSortKbn
                        RomuRow.RowKbn = NullReplace.NStr(Romu)
                        RomuRow.BumonCode = BumonRow.BumonCode
                        RomuRow.BumonName = BumonRow.BumonName
                    Case Gaichu
                        GaichuRow = ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.NewC_ZaiGenkaRengetsuMeisaiRow
                        GaichuRow.Renban = RenbanCount
                        GaichuRow.RowNumber = RowNumberCount
                        GaichuRow.TotalRowKbn = BumonSortKbn
                        GaichuRow.RowKbn = NullReplace.NStr(Gaichu)
                        GaichuRow.BumonCode = BumonRow.BumonCode
                        GaichuRow.BumonName = BumonRow.BumonName
                    Case Keihi
                        KeihiRow = ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.NewC_ZaiGenkaRengetsuMeisaiRow
                        KeihiRow.Renban = RenbanCount
                        KeihiRow.RowNumber = RowNumberCount
                        KeihiRow.TotalRowKbn = BumonSortKbn
                        KeihiRow.RowKbn = NullReplace.NStr(Keihi)
                        KeihiRow.BumonCode = BumonRow.BumonCode
                        KeihiRow.BumonName = BumonRow.BumonName
                    Case Kei
                        KeiRow = ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.NewC_ZaiGenkaRengetsuMeisaiRow
                        KeiRow.Renban = RenbanCount
                        KeiRow.RowNumber = RowNumberCount
                        KeiRow.TotalRowKbn = BumonSortKbn
                        KeiRow.RowKbn = NullReplace.NStr(Kei)
                        KeiRow.BumonCode = BumonRow.BumonCode
                        KeiRow.BumonName = BumonRow.BumonName
                End Select
            Next

            For Each TsukisuRow As Fw2.Data.CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow In _
                TsukisuRows


                MiseiKojiUkeireKin = 0
                Zairyohi = 0
                Romuhi = 0
                Gaichuhi = 0
                KeihiGaku = 0
                RuikeiZandaka = 0
                '12の月に等しい数値の場合
                Dim YosoZandakaRows() As CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow
                ' In settlement mode month 12 also takes in this project's month-13 row, so column
                ' 12 shows both amounts. The sum reads indexes 0 and 1, so two matching rows must
                ' exist.
                If maxTsukisu = TsukisuRow.Tsukisu AndAlso _
                    GenkaRengetsuInputData.FromTsuki = KessanTsuki Then
                    YosoZandakaRows = YosoZandakaData.C_ZaiProjectYosoZandaka.Select( _
                        String.Format("(Tsukisu = {0} OR Tsukisu = 13) AND BumonNaibuID ={1}", _
                                      TsukisuRow.Tsukisu, BumonRow.BumonNaibuID))

                    MiseiKojiUkeireKin = GetYosoZandaka(Misei, Hassei, YosoZandakaRows(0)) + _
                        GetYosoZandaka(Misei, Hassei, YosoZandakaRows(1))
                    Zairyohi = GetYosoZandaka(Zairyo, Hassei, YosoZandakaRows(0)) + _
                     GetYosoZandaka(Zairyo, Hassei, YosoZandakaRows(1))
                    Romuhi = GetYosoZandaka(Romu, Hassei, YosoZandakaRows(0)) + _
                     GetYosoZandaka(Romu, Hassei, YosoZandakaRows(1))
                    Gaichuhi = GetYosoZandaka(Gaichu, Hassei, YosoZandakaRows(0)) + _
                     GetYosoZandaka(Gaichu, Hassei, YosoZandakaRows(1))
                    KeihiGaku = GetYosoZandaka(Keihi, Hassei, YosoZandakaRows(0)) + _
                     GetYosoZandaka(Keihi, Hassei, YosoZandakaRows(1))
                Else
                    ' A single balance row for the month is read at index 0 without a check, so
                    ' every project needs a row for each printed month.
                    YosoZandakaRows = YosoZandakaData.C_ZaiProjectYosoZandaka.Select( _
                        String.Format("Tsukisu = {0} AND BumonNaibuID ={1}", _
                                      TsukisuRow.Tsukisu, BumonRow.BumonNaibuID))
                    MiseiKojiUkeireKin = GetYosoZandaka(Misei, Hassei, YosoZandakaRows(0))
                    Zairyohi = GetYosoZandaka(Zairyo, Hassei, YosoZandakaRows(0))
                    Romuhi = GetYosoZandaka(Romu, Hassei, YosoZandakaRows(0))
                    Gaichuhi = GetYosoZandaka(Gaichu, Hassei, YosoZandakaRows(0))
                    KeihiGaku = GetYosoZandaka(Keihi, Hassei, YosoZandakaRows(0))
                End If

                ' Kei sums the four cost elements only and leaves out Misei, e.g. 100 + 200 + 50 +
                ' 30 gives 380.
                RuikeiZandaka = Zairyohi + Romuhi + Gaichuhi + KeihiGaku

                ' Each month's amount goes into the KingakuN column that matches Tsukisu and is
                ' added to the project's running total for that row kind.
                SetOutputKingaku(TsukisuRow.Tsukisu, MiseiKojiUkeireKin, MiseiRow)
                GokeiMiseiKojiUkeireKin += MiseiKojiUkeireKin
                SetOutputKingaku(TsukisuRow.Tsukisu, Zairyohi, ZairyoRow)
                GokeiZairyohi += Zairyohi
                SetOutputKingaku(TsukisuRow.Tsukisu, Romuhi, RomuRow)
                GokeiRomuhi += Romuhi
                SetOutputKingaku(TsukisuRow.Tsukisu, Gaichuhi, GaichuRow)
                GokeiGaichuhi += Gaichuhi
                SetOutputKingaku(TsukisuRow.Tsukisu, KeihiGaku, KeihiRow)
                GokeiKeihi += KeihiGaku
                SetOutputKingaku(TsukisuRow.Tsukisu, RuikeiZandaka, KeiRow)
                GokeiRuikei += RuikeiZandaka

                ' For the first month of the period, KurikoshiZan takes the prior-month balances
                ' and is added to the totals. So Ruikei is the carry-over plus all shown months: a
                ' carry of 1,000 with months of 200 and 300 gives 1,500.
                If Start = TsukisuRow.Tsukisu Then
                    MiseiRow.KurikoshiZan = GetYosoZandaka(Misei, Zandaka, YosoZandakaRows(0))
                    ZairyoRow.KurikoshiZan = GetYosoZandaka(Zairyo, Zandaka, YosoZandakaRows(0))
                    RomuRow.KurikoshiZan = GetYosoZandaka(Romu, Zandaka, YosoZandakaRows(0))
                    GaichuRow.KurikoshiZan = GetYosoZandaka(Gaichu, Zandaka, YosoZandakaRows(0))
                    KeihiRow.KurikoshiZan = GetYosoZandaka(Keihi, Zandaka, YosoZandakaRows(0))
                    KeiRow.KurikoshiZan = ZairyoRow.KurikoshiZan + _
                    RomuRow.KurikoshiZan + _
                    GaichuRow.KurikoshiZan + _
                    KeihiRow.KurikoshiZan

                    GokeiMiseiKojiUkeireKin += MiseiRow.KurikoshiZan
                    GokeiZairyohi += ZairyoRow.KurikoshiZan
                    GokeiRomuhi += RomuRow.KurikoshiZan
                    GokeiGaichuhi += GaichuRow.KurikoshiZan
                    GokeiKeihi += KeihiRow.KurikoshiZan
                    GokeiRuikei += KeiRow.KurikoshiZan
                End If

            Next

            ' Ruikei is written from the totals after all months, then the six rows are added in
            ' row-kind order.
            MiseiRow.Ruikei = GokeiMiseiKojiUkeireKin
            ZairyoRow.Ruikei = GokeiZairyohi
            RomuRow.Ruikei = GokeiRomuhi
            GaichuRow.Ruikei = GokeiGaichuhi
            KeihiRow.Ruikei = GokeiKeihi
            KeiRow.Ruikei = GokeiRuikei
            ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.AddC_ZaiGenkaRengetsuMeisaiRow(MiseiRow)
            ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.AddC_ZaiGenkaRengetsuMeisaiRow(ZairyoRow)
            ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.AddC_ZaiGenkaRengetsuMeisaiRow(RomuRow)
            ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.AddC_ZaiGenkaRengetsuMeisaiRow(GaichuRow)
            ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.AddC_ZaiGenkaRengetsuMeisaiRow(KeihiRow)
            ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.AddC_ZaiGenkaRengetsuMeisaiRow(KeiRow)
        Next

        ' Grand totals are added only when at least one project produced rows. With none,
        ' OutputDataFlg is False and the table stays empty.
        If ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.Rows.Count > 0 Then
            For i As Integer = Misei To Kei

                RenbanCount += 1
                Dim MeisaiRow As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow
                MeisaiRow = ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.NewC_ZaiGenkaRengetsuMeisaiRow
                MeisaiRow.Renban = RenbanCount
                MeisaiRow.RowNumber = 8
                MeisaiRow.RowKbn = NullReplace.NStr(i)
                MeisaiRow.TotalRowKbn = "1"
                MeisaiRow.BumonCode = ""
                MeisaiRow.BumonName = ""
                ' Columns 0 (KurikoshiZan) to 13 (Ruikei) are each summed over every row with this
                ' RowKbn. The total row is added only after its own sums, and earlier total rows
                ' have another RowKbn, so no total counts itself or another total.
                For j As Integer = 0 To KessanTsuki

                    SetOutputKingaku(j, NullReplace.NDec(ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.Compute("Sum(" & GetOutputKingakuName(j) & ")", "RowKbn = " & i)), MeisaiRow)

                Next

                ProjectMeisaiData.C_ZaiGenkaRengetsuMeisai.AddC_ZaiGenkaRengetsuMeisaiRow(MeisaiRow)
            Next

            ' Conversion runs last, so per-project and total rows are all computed in yen first.
            If GenkaRengetsuInputData.KingakuTanni = 1 Then
                ProjectMeisaiData = ConvertSenYenTani(ProjectMeisaiData)
            End If

            ResultData.OutputDataFlg = True
        Else
            ResultData.OutputDataFlg = False
        End If

        ResultData.ProjectGenkaRengetsuMeisai = ProjectMeisaiData

        BumonInfoData.Dispose()
        chohyoName.Dispose()
        YosoZandakaData.Dispose()
        ProjectMeisaiData.Dispose()
        Return ResultData
    End Function

    ''' <summary>
    ''' 指定事業部表示用
    ''' </summary>
    ''' <param name="Number">出力順</param>
    ''' <param name="GenkaRengetsuInputData">入力パラメータ</param>
    ''' <returns>事業部コード</returns>
    Private Function GetShiteiProject(ByVal Number As Integer, ByVal GenkaRengetsuInputData As ZaiPjGenkaRengetsuInputData) As String
        ' Maps 1..8 to ShiteiProject1..8; any other number returns the empty string.
        Dim reval As String = String.Empty
        Select Case Number
            Case 1
                reval = GenkaRengetsuInputData.ShiteiProject1
            Case 2
                reval = GenkaRengetsuInputData.ShiteiProject2
            Case 3
                reval = GenkaRengetsuInputData.ShiteiProject3
            Case 4
                reval = GenkaRengetsuInputData.ShiteiProject4
            Case 5
                reval = GenkaRengetsuInputData.ShiteiProject5
            Case 6
                reval = GenkaRengetsuInputData.ShiteiProject6
            Case 7
                reval = GenkaRengetsuInputData.ShiteiProject7
            Case 8
                reval = GenkaRengetsuInputData.ShiteiProject8
        End Select
        Return reval
    End Function

    ''' <summary>
    ''' 年月表示用
    ''' </summary>
    ''' <param name="Row">CZaiOutputTsukisuData行</param>
    ''' <param name="ResultData">出力データ</param>
    Private Sub SetOutputYearMonth(ByVal Row As Fw2.Data.CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow, ByVal ResultData As ZaiPjGenkaRengetsuOutputResultData)

        ' Tsukisu 1..12 fill the matching Era/Year/Month header slot with that month's period end;
        ' any other Tsukisu, such as 13, sets nothing.
        Select Case Row.Tsukisu
            Case 1
                ResultData.Era1 = Row.KikanToEra
                ResultData.Year1 = Row.KikanToYear
                ResultData.Month1 = Row.KikanToMonth
            Case 2
                ResultData.Era2 = Row.KikanToEra
                ResultData.Year2 = Row.KikanToYear
                ResultData.Month2 = Row.KikanToMonth
            Case 3
                ResultData.Era3 = Row.KikanToEra
                ResultData.Year3 = Row.KikanToYear
                ResultData.Month3 = Row.KikanToMonth
            Case 4
                ResultData.Era4 = Row.KikanToEra
                ResultData.Year4 = Row.KikanToYear
                ResultData.Month4 = Row.KikanToMonth
            Case 5
                ResultData.Era5 = Row.KikanToEra
                ResultData.Year5 = Row.KikanToYear
                ResultData.Month5 = Row.KikanToMonth
            Case 6
                ResultData.Era6 = Row.KikanToEra
                ResultData.Year6 = Row.KikanToYear
                ResultData.Month6 = Row.KikanToMonth
            Case 7
                ResultData.Era7 = Row.KikanToEra
                ResultData.Year7 = Row.KikanToYear
                ResultData.Month7 = Row.KikanToMonth
            Case 8
                ResultData.Era8 = Row.KikanToEra
                ResultData.Year8 = Row.KikanToYear
                ResultData.Month8 = Row.KikanToMonth
            Case 9
                ResultData.Era9 = Row.KikanToEra
                ResultData.Year9 = Row.KikanToYear
                ResultData.Month9 = Row.KikanToMonth
            Case 10
                ResultData.Era10 = Row.KikanToEra
                ResultData.Year10 = Row.KikanToYear
                ResultData.Month10 = Row.KikanToMonth
            Case 11
                ResultData.Era11 = Row.KikanToEra
                ResultData.Year11 = Row.KikanToYear
                ResultData.Month11 = Row.KikanToMonth
            Case 12
                ResultData.Era12 = Row.KikanToEra
                ResultData.Year12 = Row.KikanToYear
                ResultData.Month12 = Row.KikanToMonth
        End Select

    End Sub

    ''' <summary>
    ''' 金額出力
    ''' </summary>
    ''' <param name="Column">月数、０から１３まで</param>
    ''' <param name="Kingaku">金額</param>
    ''' <param name="MeisaiRow">明細行</param>
    Private Sub SetOutputKingaku(ByVal Column As Integer, ByVal Kingaku As Decimal, ByVal MeisaiRow As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow)

        ' 0 maps to KurikoshiZan, 1..12 to Kingaku1..12 and 13 to Ruikei; other values write
        ' nothing. GetOutputKingakuName uses the same mapping to build the Compute sums.
        Select Case Column
            Case 0
                MeisaiRow.KurikoshiZan = Kingaku
            Case 1
                MeisaiRow.Kingaku1 = Kingaku
            Case 2
                MeisaiRow.Kingaku2 = Kingaku
            Case 3
                MeisaiRow.Kingaku3 = Kingaku
            Case 4
                MeisaiRow.Kingaku4 = Kingaku
            Case 5
                MeisaiRow.Kingaku5 = Kingaku
            Case 6
                MeisaiRow.Kingaku6 = Kingaku
            Case 7
                MeisaiRow.Kingaku7 = Kingaku
            Case 8
                MeisaiRow.Kingaku8 = Kingaku
            Case 9
                MeisaiRow.Kingaku9 = Kingaku
            Case 10
                MeisaiRow.Kingaku10 = Kingaku
            Case 11
                MeisaiRow.Kingaku11 = Kingaku
            Case 12
                MeisaiRow.Kingaku12 = Kingaku
            Case 13
                MeisaiRow.Ruikei = Kingaku
        End Select

    End Sub

    ''' <summary>
    ''' 列名を取得する
    ''' </summary>
    ''' <param name="Column">月数、０から１３まで</param>
    ''' <returns>列名</returns>
    Private Function GetOutputKingakuName(ByVal Column As Integer) As String

        ' Returns the column name matching SetOutputKingaku for the same index; outside 0..13 it
        ' returns an empty string.
        Select Case Column
            Case 0
                Return "KurikoshiZan"
            Case 1
                Return "Kingaku1"
            Case 2
                Return "Kingaku2"
            Case 3
                Return "Kingaku3"
            Case 4
                Return "Kingaku4"
            Case 5
                Return "Kingaku5"
            Case 6
                Return "Kingaku6"
            Case 7
                Return "Kingaku7"
            Case 8
                Return "Kingaku8"
            Case 9
                Return "Kingaku9"
            Case 10
                Return "Kingaku10"
            Case 11
                Return "Kingaku11"
            Case 12
                Return "Kingaku12"
            Case 13
                Return "Ruikei"
            Case Else
                Return ""
        End Select

    End Function

    ''' <summary>
    ''' 要素別金額の取得
    ''' </summary>
    ''' <param name="Column">要素区分</param>
    ''' <param name="isHassei">発生額フラグ（False:前月残高）</param>
    ''' <param name="yosoZandakaRow">要素残高データ行</param>
    ''' <returns>金額</returns>
    Private Function GetYosoZandaka(ByVal Column As Integer, ByVal isHassei As Boolean, _
                                    ByVal yosoZandakaRow As CZaiProjectYosoZandakaData.C_ZaiProjectYosoZandakaRow) As Decimal
        ' isHassei True reads the month's occurrence amount and False the prior-month balance.
        ' Element codes outside 1..5, such as Kei, fall through to Decimal.Zero.
        If isHassei Then
            Select Case Column
                Case 1 ' 未成工事受入
                    Return yosoZandakaRow.MiseiKojiUkeireKinHasseiGaku
                Case 2 ' 材料費
                    Return yosoZandakaRow.ZairyohiHasseiGaku
                Case 3 ' 労務費
                    Return yosoZandakaRow.RomuhiHasseiGaku
                Case 4 ' 外注費
                    Return yosoZandakaRow.GaichuhiHasseiGaku
                Case 5 ' 経費
                    Return yosoZandakaRow.KeihiHasseiGaku
            End Select
        Else
            Select Case Column
                Case 1 ' 未成工事受入
                    Return yosoZandakaRow.MiseiKojiUkeireKinZengetsuZandaka
                Case 2 ' 材料費
                    Return yosoZandakaRow.ZairyohiZengetsuZandaka
                Case 3 ' 労務費
                    Return yosoZandakaRow.RomuhiZengetsuZandaka
                Case 4 ' 外注費
                    Return yosoZandakaRow.GaichuhiZengetsuZandaka
                Case 5 ' 経費
                    Return yosoZandakaRow.KeihiZengetsuZandaka
            End Select
        End If
        Return Decimal.Zero
    End Function

    ''' <summary>
    ''' 千円単位に変更する
    ''' </summary>
    ''' <param name="MeisaiData">明細データ</param>
    ''' <returns>明細データ</returns>
    Private Function ConvertSenYenTani(ByVal MeisaiData As CZaiGenkaRengetsuMeisaiData) As CZaiGenkaRengetsuMeisaiData
        ' 金額　千円単位にする
        For Each Row As CZaiGenkaRengetsuMeisaiData.C_ZaiGenkaRengetsuMeisaiRow In _
            MeisaiData.C_ZaiGenkaRengetsuMeisai.Rows
            ' Every row is converted on its own, grand-total rows included, so totals are not
            ' recomputed from the converted detail values. Each amount is divided by 1000
            ' (1,234,567 becomes 1234.567) and passed to Math.RoundDownAfterPoint with 0.
            Row.KurikoshiZan = Math.RoundDownAfterPoint((Row.KurikoshiZan / 1000), 0)
            Row.Kingaku1 = Math.RoundDownAfterPoint((Row.Kingaku1 / 1000), 0)
            Row.Kingaku2 = Math.RoundDownAfterPoint((Row.Kingaku2 / 1000), 0)
            Row.Kingaku3 = Math.RoundDownAfterPoint((Row.Kingaku3 / 1000), 0)
            Row.Kingaku4 = Math.RoundDownAfterPoint((Row.Kingaku4 / 1000), 0)
            Row.Kingaku5 = Math.RoundDownAfterPoint((Row.Kingaku5 / 1000), 0)
            Row.Kingaku6 = Math.RoundDownAfterPoint((Row.Kingaku6 / 1000), 0)
            Row.Kingaku7 = Math.RoundDownAfterPoint((Row.Kingaku7 / 1000), 0)
            Row.Kingaku8 = Math.RoundDownAfterPoint((Row.Kingaku8 / 1000), 0)
            Row.Kingaku9 = Math.RoundDownAfterPoint((Row.Kingaku9 / 1000), 0)
            Row.Kingaku10 = Math.RoundDownAfterPoint((Row.Kingaku10 / 1000), 0)
            Row.Kingaku11 = Math.RoundDownAfterPoint((Row.Kingaku11 / 1000), 0)
            Row.Kingaku12 = Math.RoundDownAfterPoint((Row.Kingaku12 / 1000), 0)
            Row.Ruikei = Math.RoundDownAfterPoint((Row.Ruikei / 1000), 0)
        Next
        ' AcceptChanges marks all edited rows as unchanged before the data is returned.
        MeisaiData.AcceptChanges()
        Return MeisaiData
    End Function

End Class
