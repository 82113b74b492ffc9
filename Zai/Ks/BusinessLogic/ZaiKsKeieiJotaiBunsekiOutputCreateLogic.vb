' Builds the data set for an analysis report from account balance data. CreateReportData loads the
' settings, chooses which two periods fill the Toki and Zenki balance fields, and turns the
' requested months into balance column names. It then calls the Make* builders, which add summary
' rows (HyoKbn 0 to 3), before ratios and rounding are applied. A second set of detail rows is
' driven by the display-order table and built by MakeBunsekihyoMeisaiData. Every amount lookup
' reads the instance fields set at the start of CreateReportData (balance sets, YosoData, column
' names, month range), and the BS and PL builders store the totals that the ratio steps divide by,
' so the call order in CreateReportData must be kept.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Cf.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data

'''-----------------------------------------------------------------------
''' <summary>
''' ZaiKsKeieiJotaiBunsekiOutputCreateLogicクラス
''' </summary>
''' <remarks>帳票データ作成-経営状態分析データ作成</remarks>
'''-----------------------------------------------------------------------
Public Class ZaiKsKeieiJotaiBunsekiOutputCreateLogic
    Inherits BusinessLogicBase


#Region "定数宣言"
#End Region

#Region "変数宣言"

    ''' <summary>
    ''' Suffix appended to every balance and movement column name. It is empty when kessanKbn is "0"
    ''' and "KessanNashi" otherwise, so the same lookups read a second family of columns.
    ''' </summary>
    Dim KessanKbnstr As String = ""
    ''' <summary>
    ''' Month counts (Tsukisu) of the rows matched for fromTsuki and toTsuki. They choose the
    ''' balance columns and bound the month loop in IsHasseiUmu, and they keep their old value when
    ''' no row matches.
    ''' </summary>
    Dim OutputTsukisuFrom As Integer
    Dim OutputTsukisuTo As Integer
    ''' <summary>
    ''' True when the first basic-info row has KamokuTaikeiID 2 or 3. It switches the SeizoGenka
    ''' item list and makes the PL builder drop rows 13 to 16.
    ''' </summary>
    Dim IsIgyo As Boolean = False


    ''' <summary>
    ''' Balance sets filled in CreateReportData. With hikakuNendo "0" the Toki fields get period
    ''' code 1 and the Zenki fields code 2; with any other value they get codes 2 and 3. Every
    ''' builder reads them, so they must be set before any Make* call.
    ''' </summary>
    Private ZandakaDataToki As CZaiKamokuZandakaData
    Private ZandakaDataZenki As CZaiKamokuZandakaData
    Private GokeiZandakaDataToki As CZaiGokeiKamokuZandakaData
    Private GokeiZandakaDataZenki As CZaiGokeiKamokuZandakaData
    ''' <summary>
    ''' Item-key table that maps a YosoShikibetsuID to zero or more YosoKbn prefixes for the two
    ''' amount lookups. It is disposed at the end of CreateReportData.
    ''' </summary>
    Private YosoData As ZaiYosoShikibetsuData

    ''' <summary>
    ''' Balance column names built in CreateReportData. For example, OutputTsukisuFrom 4,
    ''' OutputTsukisuTo 6 and kessanKbn "1" give "Zandaka3KessanNashi" and "Zandaka6KessanNashi".
    ''' The From name points at the month just before the range, so subtracting it yields the
    ''' movement inside the range.
    ''' </summary>
    Private ZandakaTargetFieldFromZentsuki As String
    Private ZandakaTargetFieldTo As String
    ''' <summary>
    ''' Prefixes for the debit and credit movement columns. IsHasseiUmu adds the month number and
    ''' KessanKbnstr to them, giving names such as "KarikataHasseiGaku5".
    ''' </summary>
    Private KariHasseigakuTargetField As String = "KarikataHasseiGaku"
    Private KashiHasseigakuTargetField As String = "KashikataHasseiGaku"
    ''' <summary>
    ''' Ratio denominators. The BS builder adds into the ShisanGokei fields and the PL builder sets
    ''' the Uriagedaka fields; SetBunsekihyoKoseihi and MakeBunsekihyoMeisaiData then divide by
    ''' whatever they hold.
    ''' </summary>
    Private ShisanGokeiZenki As Decimal = 0
    Private ShisanGokeiToki As Decimal = 0
    Private UriagedakaZenki As Decimal = 0
    Private UriagedakaToki As Decimal = 0

#End Region


    ''' <summary>
    ''' Returns the report result for one client. hikakuNendo picks the period pair, fromTsuki and
    ''' toTsuki pick the month range, kessanKbn picks the column family, and the four date parts
    ''' give the printed creation date. Summary rows go to BunsekiHyoData and detail rows to
    ''' BunsekiHyoMeisaiData; CF rows go to CFMeisaiData only when CF use is on.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, _
                                   ByVal hikakuNendo As String, _
                                   ByVal fromTsuki As Integer, _
                                   ByVal toTsuki As Integer, _
                                   ByVal kessanKbn As String, _
                                   ByVal createDateEra As String, _
                                   ByVal createDateYear As Integer, _
                                   ByVal createDateMonth As Integer, _
                                   ByVal createDateDay As Integer) _
                                   As ZaiKsBunsekihyoResultData

        '帳票出力用データをデータベースから取得する                                       

        Dim outputData As New ZaiKsBunsekihyoResultData()
        '出力形式 
        Dim styleDac As New ZaiOutputStyleDac()
        outputData.OutputStyleDs = DirectCast(styleDac.SelectInfo(userContext.JimushoID,
                                                           userContext.Komonsaki.NaibuID), ZaiOutputStyleData)
        '事務所情報
        Dim jimushoInfoDac As New CmmJimushoInfoDac()
        ' Only JimushoName from the first row of this set is used later.
        Dim jimushoInfoData As CmmJimushoInfoData = DirectCast(jimushoInfoDac.SelectInfo(userContext.JimushoID,
                                                           userContext.Komonsaki.NaibuID), CmmJimushoInfoData)
        '広域連合情報
        Dim kNInfoDac As New CmmKomonsakiInfoDac()
        Dim kNInfoData As CmmKomonsakiInfoData = DirectCast(kNInfoDac.SelectInfo(userContext.JimushoID,
                                                              userContext.Komonsaki.NaibuID), CmmKomonsakiInfoData)

        '出力対象事業年度を取得する
        Dim targetOptionInfoData As ZaiFw2OutputJigyoNendoInfoData
        Dim kikbn As Integer

        Dim basicInfoDac As New ZaiBasicInfoDac()
        ' Row 0 of the basic info supplies KamokuTaikeiID, CFShiyoKbn and the calculation period
        ' dates, so at least one row is expected.
        Dim basicInfoData As ZaiBasicInfoData = DirectCast(basicInfoDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBasicInfoData)
        Dim YosoDataDac As New ZaiYosoShikibetsuDac
        ' Must be loaded before any Make* call, because both amount lookups filter this field.
        YosoData = DirectCast(YosoDataDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiYosoShikibetsuData)
        If basicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 2 OrElse basicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 3 Then
            IsIgyo = True
        End If


        Dim kamokuZandakaLogic As New ZaiFw2ZandakaLogic()


        '比較年度を確認
        If hikakuNendo = "0" Then
            ' kikbn equals the Toki period code. It is used both to fetch the output periods and
            ' as the KiKbn in the month filters below.
            kikbn = 1
            ZandakaDataToki = kamokuZandakaLogic.GetKamokuZandakaInfo(userContext, 1)
            ZandakaDataZenki = kamokuZandakaLogic.GetKamokuZandakaInfo(userContext, 2)
            GokeiZandakaDataToki = kamokuZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)
            GokeiZandakaDataZenki = kamokuZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
        Else
            kikbn = 2
            ZandakaDataToki = kamokuZandakaLogic.GetKamokuZandakaInfo(userContext, 2)
            ZandakaDataZenki = kamokuZandakaLogic.GetKamokuZandakaInfo(userContext, 3)
            GokeiZandakaDataToki = kamokuZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 2)
            GokeiZandakaDataZenki = kamokuZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 3)
        End If


        targetOptionInfoData = New ZaiFw2OutputCommonLogic().GetOutputJigyoNendo(userContext, kikbn)

        '決算の処理
        'kessan=0:決算を含む
        'kessan=1：決算を含まない

        If kessanKbn = "0" Then
            '決算を含む
            KessanKbnstr = ""
        Else
            '決算を含まない
            KessanKbnstr = "KessanNashi"
        End If


        ' Looks up the output-month row for the first requested month. Its KikanFrom becomes the
        ' printed start date and its Tsukisu the start of the range; if nothing matches, the label
        ' stays unset and OutputTsukisuFrom keeps its earlier value.
        Dim targetRows As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow()
        targetRows = DirectCast(targetOptionInfoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select(String.Format("KiKbn={0} AND Tsuki={1}",
                                                    kikbn,
                                                    fromTsuki)), CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow())

        If Not targetRows Is Nothing AndAlso targetRows.Length > 0 Then
            '対象事業年度を設定
            outputData.FromDateStr = GetJigyoNendo(targetRows(0).KikanFrom)
            OutputTsukisuFrom = targetRows(0).Tsukisu
        End If

        ' Same lookup for toTsuki. KikanTo becomes the printed end date and Tsukisu the end of the
        ' range.
        targetRows = DirectCast(targetOptionInfoData.OutputTsukisuData.C_ZaiOutputTsukisu.Select(String.Format("KiKbn={0} AND Tsuki={1}",
                                                                                                                   kikbn,
                                                                                                                   toTsuki)), CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow())

        If Not targetRows Is Nothing AndAlso targetRows.Length > 0 Then
            '対象事業年度を設定

            outputData.ToDataStr = GetJigyoNendo(targetRows(0).KikanTo)
            OutputTsukisuTo = targetRows(0).Tsukisu
        End If

        '出力対象月数が決算月の場合
        If toTsuki = 13 Then
            ' With toTsuki 13 the suffix is appended to whatever end label was set above.
            outputData.ToDataStr = outputData.ToDataStr & " （決算）"
        End If

        ' In "Zandaka" & OutputTsukisuFrom - 1 the subtraction runs first, because & binds more
        ' loosely than -. From 1 gives "Zandaka0"; the amount lookups never read it, since they
        ' take the To column alone when OutputTsukisuFrom is 1.
        ZandakaTargetFieldTo = "Zandaka" & OutputTsukisuTo & KessanKbnstr
        ZandakaTargetFieldFromZentsuki = "Zandaka" & OutputTsukisuFrom - 1 & KessanKbnstr

        ' Order matters here. The BS builder fills the ShisanGokei fields and the PL builder sets
        ' the Uriagedaka fields, while every builder appends to one table whose rows are told
        ' apart by HyoKbn 0, 1, 2 and, below, 3.
        Dim bunsekihyoData As New CZaiKsBunsekihyoData
        Dim meisaiBunsekihyoData As New CZaiKsBunsekihyoData
        bunsekihyoData = MakeBunsekihyoBSMaiesaiData(userContext, bunsekihyoData)
        bunsekihyoData = MakeBunsekihyoPLMaiesaiData(userContext, bunsekihyoData)
        bunsekihyoData = MakeBunsekihyoSeizoGenkaMaiesaiData(userContext, bunsekihyoData)

        ' CF summary rows (HyoKbn 3), CF detail and the CF period labels exist only when
        ' CFShiyoKbn is on. Otherwise those outputs stay unset.
        If basicInfoData.M_ZaiBasicInfo(0).CFShiyoKbn = True Then
            Dim cfDataLogic = New ZaiCf3kiHikakuCFKeisanshoOutputCreateLogic()
            Dim cfData = cfDataLogic.CreateReportData(userContext, 0)

            ' Becomes True if any CF detail row has a nonzero Toki or Zenki amount after the shift
            ' below.
            Dim meisaiUmu As Boolean = False
            'CFの合計をチェックし0件の場合、明細をクリアする
            For Each row As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow In
                        cfData.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.Rows()

                ' With hikakuNendo "1" the CF amounts move one period back, Zenki into Toki and
                ' Zenzenki into Zenki. This test checks for "1" exactly, while the balance choice
                ' above treats every value other than "0" alike.
                If hikakuNendo = "1" Then
                    row.TokiKingaku = row.ZenkiKingaku
                    row.ZenkiKingaku = row.ZenzenkiKingaku
                End If

                If row.TokiKingaku <> 0 OrElse row.ZenkiKingaku <> 0 Then
                    meisaiUmu = True
                End If

            Next

            ' CF summary rows are built from the yen amounts, before the thousand scaling just
            ' below. SetBunsekihyoKoseihi later scales every summary row, HyoKbn 3 included.
            bunsekihyoData = MakeBunsekihyoCFMeisaiData(userContext, cfData.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs, bunsekihyoData)

            ' When every amount is zero the detail rows are dropped, but the summary rows already
            ' built stay, all showing zero.
            If meisaiUmu = False Then
                cfData.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.Rows.Clear()
            Else
                For Each row As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow In
                            cfData.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.Rows()
                    ' Detail amounts are shown in thousands, so 1,234,567 becomes 1,234.
                    row.TokiKingaku = Math.RoundDown(row.TokiKingaku / 1000, 0)
                    row.ZenkiKingaku = Math.RoundDown(row.ZenkiKingaku / 1000, 0)
                Next
                cfData.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs = SetCFMeisaiKasenKbn(cfData.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs)

            End If

            ' The CF period label follows the same choice: hikakuNendo "0" reads the KeisanKikan
            ' dates, and any other value reads the ZenkiKeisanKikan dates. A null date leaves that
            ' label unset.
            If hikakuNendo = "0" Then

                '算定期間（From）
                If Not basicInfoData.M_ZaiBasicInfo(0).IsKeisanKikanFromNull Then
                    outputData.CFKeisanKikanFromStr = GetJigyoNendo(basicInfoData.M_ZaiBasicInfo(0).KeisanKikanFrom)

                End If

                '算定期間（To）
                If Not basicInfoData.M_ZaiBasicInfo(0).IsKeisanKikanToNull Then
                    outputData.CFKeisanKikanToStr = GetJigyoNendo(basicInfoData.M_ZaiBasicInfo(0).KeisanKikanTo)

                End If
            Else
                '算定期間（From）
                If Not basicInfoData.M_ZaiBasicInfo(0).IsZenkiKeisanKikanFromNull Then
                    outputData.CFKeisanKikanFromStr = GetJigyoNendo(basicInfoData.M_ZaiBasicInfo(0).ZenkiKeisanKikanFrom)
                End If

                '算定期間（To）
                If Not basicInfoData.M_ZaiBasicInfo(0).IsZenkiKeisanKikanToNull Then
                    outputData.CFKeisanKikanToStr = GetJigyoNendo(basicInfoData.M_ZaiBasicInfo(0).ZenkiKeisanKikanTo)
                End If

            End If

            outputData.CFMeisaiData = cfData.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs
        End If

        ' Ratios are taken from yen amounts and the amounts are then scaled to thousands in the
        ' same pass. This must therefore run after every builder and only once.
        bunsekihyoData = SetBunsekihyoKoseihi(userContext, bunsekihyoData)

        '明細部分の表示
        meisaiBunsekihyoData = MakeBunsekihyoMeisaiData(userContext, hikakuNendo)
        meisaiBunsekihyoData = SetbunsekihyoMeisaiKasenKbn(meisaiBunsekihyoData)

        '作成日付

        outputData.OutputDataFlg = True


        ' The creation date is printed unless all four parts are empty or zero. Any single
        ' nonempty part prints the whole pattern.
        If Not (createDateEra = "" AndAlso
            createDateYear = 0 AndAlso
            createDateMonth = 0 AndAlso
            createDateDay = 0) Then

            Dim createDateYearStr As String = ""
            Dim createDateMonthStr As String = ""
            Dim createDateDayStr As String = ""
            ' {1,2} pads to two characters on the left. Era text E, year 5, month 4 and day 1 give
            ' "E  5年 4月 1日", and a zero month or day prints as two spaces.
            Dim fmt As String = "{0} {1,2}年{2,2}月{3,2}日"

            Select Case createDateYear
                Case 0
                    createDateYearStr = ""
                Case 1
                    ' Year 1 prints as "元" without padding.
                    createDateYearStr = "元"
                    fmt = "{0} {1}年{2,2}月{3,2}日"
                Case Else
                    createDateYearStr = createDateYear.ToString()
            End Select

            If createDateMonth <> 0 Then
                createDateMonthStr = createDateMonth.ToString()
            End If

            If createDateDay <> 0 Then
                createDateDayStr = createDateDay.ToString()
            End If


            outputData.CreateDateStr = String.Format(fmt, _
                                                     createDateEra, _
                                                     createDateYearStr, _
                                                     createDateMonthStr, _
                                                     createDateDayStr)

        End If

        '勘定科目体系区分
        outputData.KamokuTaikeiID = basicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID

        '事務所名
        outputData.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName

        outputData.BunsekiHyoData = bunsekihyoData
        outputData.BunsekiHyoMeisaiData = meisaiBunsekihyoData

        ' The loaded sets are disposed once their values are in outputData. The style set stays in
        ' use as OutputStyleDs and is not disposed here.
        jimushoInfoData.Dispose()
        kNInfoData.Dispose()
        basicInfoData.Dispose()
        YosoData.Dispose()

        Return outputData

    End Function

    ''' <summary>
    ''' Adds 27 BS rows with HyoKbn 0 and GyoRenban 11 to 37, one per array entry (GyoRenban = index
    ''' + 11). Most rows read a summed balance for an item key; a few are computed from running
    ''' totals of earlier rows, so the rows must be produced in ascending order. It also adds rows
    ''' 16, 20 and 21 into the ShisanGokei fields.
    ''' </summary>
    Private Function MakeBunsekihyoBSMaiesaiData(ByVal userContext As UserContextData, _
                                         ByVal bunsekihyoData As CZaiKsBunsekihyoData) As CZaiKsBunsekihyoData

        Dim row As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow
        ' Entries 17, 21 and 23 are empty because their rows (28, 32 and 34) are filled by their
        ' own cases below and never look up an item key.
        Dim yosoShubetsuArray(26) As String
        yosoShubetsuArray(0) = "RangeGenkinYokin"
        yosoShubetsuArray(1) = "RangeEigyoSaiken"
        yosoShubetsuArray(2) = "RangeYukaShoken"
        yosoShubetsuArray(3) = "RangeTanaOroshiShisan"
        yosoShubetsuArray(4) = "RangeRyudoShisanSonota"
        yosoShubetsuArray(5) = "RyudoShisan"
        yosoShubetsuArray(6) = "RangeYukeiKoteiShisan"
        yosoShubetsuArray(7) = "RangeMukeiKoteiShisan"
        yosoShubetsuArray(8) = "RangeToshiSonotaShisan"
        yosoShubetsuArray(9) = "KoteiShisan"
        yosoShubetsuArray(10) = "RangeKurinobeShisan"
        yosoShubetsuArray(11) = "Shisan"
        yosoShubetsuArray(12) = "RangeShiharaitegata"
        yosoShubetsuArray(13) = "Rangekaikakekin"
        yosoShubetsuArray(14) = "RangeBunsekihyoTankiKariirekin"
        yosoShubetsuArray(15) = "RangeMibaraikin"
        yosoShubetsuArray(16) = "RyudoFusai"
        yosoShubetsuArray(17) = ""
        yosoShubetsuArray(18) = "RangeBunsekihyoShasai"
        yosoShubetsuArray(19) = "RangeChokikariirekin"
        yosoShubetsuArray(20) = "KoteiFusai"
        yosoShubetsuArray(21) = ""
        yosoShubetsuArray(22) = "Fusai"
        yosoShubetsuArray(23) = ""
        yosoShubetsuArray(24) = "RangeJunShisanSonota"
        yosoShubetsuArray(25) = "JunShisan"
        yosoShubetsuArray(26) = "Fusaijunsisan"
        '流動負債
        Dim zenRyudoFusai As Decimal = 0
        Dim tokiRyudoFusai As Decimal = 0
        Dim zenRyudoFusaiKei As Decimal = 0
        Dim tokiRyudoFusaiKei As Decimal = 0
        '固定負債
        Dim zenKoteiFusai As Decimal = 0
        Dim tokiKoteiFusai As Decimal = 0
        Dim zenKoteiFusaiKei As Decimal = 0
        Dim tokiKoteiFusaiKei As Decimal = 0
        '純資産合計
        Dim zenJunShisan As Decimal = 0
        Dim tokiJunShisan As Decimal = 0
        Dim shotokuKingakuBSZenki As Decimal = 0
        Dim shotokuKingakuBSToki As Decimal = 0

        ' Despite the names, shisan always carries the Zenki amount and fusai the Toki amount of
        ' the current row.
        Dim shisan As Decimal
        Dim fusai As Decimal
        '退職引当金
        Dim fusaiTaishokuHikiate As Decimal = 0
        Dim shisanTaishokuHikiate As Decimal = 0

        Dim i As Integer = 0
' Loop label: each pass makes one row, and control returns here until i passes 26.
Again:      row = bunsekihyoData.C_ZaiKsBunsekihyo.NewC_ZaiKsBunsekihyoRow()
        shisan = 0
        fusai = 0
        row.HyoKbn = 0
        row.GyoRenban = i + 11


        Select Case row.GyoRenban

            ' Rows 16, 20, 22, 33 and 37 read the total-level set directly. Rows reaching Case
            ' Else read the account-level set, where TotalSeifuKbn "M" rows subtract.
            Case 16
                shisan = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, yosoShubetsuArray(i))
            Case 20
                shisan = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, yosoShubetsuArray(i))
            Case 21

                shisan = GetKamokuZandakaKingaku(userContext, ZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetKamokuZandakaKingaku(userContext, ZandakaDataToki, yosoShubetsuArray(i))
                ' With Komonsaki.Kubun 1, row 21 also includes the RangeJigyonushiKashi amount,
                ' and that sum feeds the ShisanGokei fields.
                If userContext.Komonsaki.Kubun = 1 Then
                    shisan += GetKamokuZandakaKingaku(userContext, ZandakaDataZenki, "RangeJigyonushiKashi")
                    fusai += GetKamokuZandakaKingaku(userContext, ZandakaDataToki, "RangeJigyonushiKashi")
                End If

            Case 22
                shisan = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, yosoShubetsuArray(i))
            ' Row 27 is the remainder after rows 23 to 26, which were summed earlier into the
            ' RyudoFusaiKei variables. With a total of 500 and those rows summing to 420, row 27
            ' shows 80 and row 28 shows the full 500.
            Case 27
                '負債(流動)計
                zenRyudoFusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, yosoShubetsuArray(i))
                tokiRyudoFusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, yosoShubetsuArray(i))
                shisan = zenRyudoFusai - zenRyudoFusaiKei
                fusai = tokiRyudoFusai - tokiRyudoFusaiKei
            Case 28
                shisan = zenRyudoFusai
                fusai = tokiRyudoFusai

            ' Row 31 is the total less rows 29 and 30, plus the RangeBunsekihyoChosei amount; row
            ' 32 is the total plus the same amount. With a total of 300, rows 29 and 30 at 250 and
            ' an adjustment of 20, row 31 is 70 and row 32 is 320.
            Case 31
                '固定負債(合計)
                zenKoteiFusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, yosoShubetsuArray(i))
                tokiKoteiFusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, yosoShubetsuArray(i))
                shisan = zenKoteiFusai - zenKoteiFusaiKei
                fusai = tokiKoteiFusai - tokiKoteiFusaiKei
                '退職引当金
                shisanTaishokuHikiate = GetKamokuZandakaKingaku(userContext, ZandakaDataZenki, "RangeBunsekihyoChosei")
                fusaiTaishokuHikiate = GetKamokuZandakaKingaku(userContext, ZandakaDataToki, "RangeBunsekihyoChosei")
                shisan += shisanTaishokuHikiate
                fusai += fusaiTaishokuHikiate
            Case 32
                shisan = zenKoteiFusai + shisanTaishokuHikiate
                fusai = tokiKoteiFusai + fusaiTaishokuHikiate
            Case 33
                '負債合計
                shisan = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, yosoShubetsuArray(i))
            ' Row 34 is JunShisan less RangeJunShisanSonota, and with Kubun 1 also less
            ' ShotokuKingakuBS. Row 35 adds that ShotokuKingakuBS back, so rows 34 and 35 still
            ' sum to row 36. With JunShisan 1000, the other amount 100 and ShotokuKingakuBS 40,
            ' rows 34, 35 and 36 are 860, 140 and 1000.
            Case 34
                '純資産合計
                zenJunShisan = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, "JunShisan")
                tokiJunShisan = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, "JunShisan")

                shisan = zenJunShisan - GetKamokuZandakaKingaku(userContext, ZandakaDataZenki, "RangeJunShisanSonota")
                fusai = tokiJunShisan - GetKamokuZandakaKingaku(userContext, ZandakaDataToki, "RangeJunShisanSonota")

                If userContext.Komonsaki.Kubun = 1 Then
                    shotokuKingakuBSZenki = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, "ShotokuKingakuBS")
                    shotokuKingakuBSToki = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, "ShotokuKingakuBS")

                    shisan = shisan - shotokuKingakuBSZenki
                    fusai = fusai - shotokuKingakuBSToki
                End If

            Case 35

                ' 資産のう　（控除）剰余金（当期末処分剰余金）
                shisan = GetKamokuZandakaKingaku(userContext, ZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetKamokuZandakaKingaku(userContext, ZandakaDataToki, yosoShubetsuArray(i))

                If userContext.Komonsaki.Kubun = 1 Then

                    shisan += shotokuKingakuBSZenki
                    fusai += shotokuKingakuBSToki


                End If

            Case 36
                shisan = zenJunShisan
                fusai = tokiJunShisan

            Case 37
                shisan = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, yosoShubetsuArray(i))
            Case Else

                shisan = GetKamokuZandakaKingaku(userContext, ZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetKamokuZandakaKingaku(userContext, ZandakaDataToki, yosoShubetsuArray(i))

        End Select



        ' Rows 16, 20 and 21 are added into the ratio denominator used for the HyoKbn 0 summary
        ' rows and the HyoKbn 1 and 2 detail rows.
        If row.GyoRenban = 16 OrElse row.GyoRenban = 20 OrElse row.GyoRenban = 21 Then
            ShisanGokeiZenki = ShisanGokeiZenki + shisan
            ShisanGokeiToki = ShisanGokeiToki + fusai
        End If
        ' These running sums must be updated after the row's amount is known and before rows 27
        ' and 31 are reached.
        If row.GyoRenban = 23 OrElse row.GyoRenban = 24 OrElse row.GyoRenban = 25 OrElse row.GyoRenban = 26 Then
            zenRyudoFusaiKei = zenRyudoFusaiKei + shisan
            tokiRyudoFusaiKei = tokiRyudoFusaiKei + fusai
        End If

        If row.GyoRenban = 29 OrElse row.GyoRenban = 30 Then
            zenKoteiFusaiKei = zenKoteiFusaiKei + shisan
            tokiKoteiFusaiKei = tokiKoteiFusaiKei + fusai
        End If

        row.ZenkiKingaku = shisan
        row.TokiKingaku = fusai
        bunsekihyoData.C_ZaiKsBunsekihyo.AddC_ZaiKsBunsekihyoRow(row)

        i = i + 1
        If i <= 26 Then
            GoTo Again
        End If

        '一般会計の場合資産（流動）計（貸付金・未収金）と資産（流動）計にわけて出力する

        If userContext.Komonsaki.Kubun = 1 Then
            ' With Kubun 1, row 29 is removed and every later row moves up one, so the rows stay
            ' numbered 11 to 36 without a gap. Its amount has already gone into the KoteiFusaiKei
            ' sums.
            Dim rows As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow()
            rows = DirectCast(bunsekihyoData.C_ZaiKsBunsekihyo.Select(String.Format("Hyokbn=0 and GyoRenban=29"), ""), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
            If Not rows Is Nothing AndAlso rows.Length >= 1 Then
                bunsekihyoData.C_ZaiKsBunsekihyo.RemoveC_ZaiKsBunsekihyoRow(rows(0))
                For Each crows As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow In bunsekihyoData.C_ZaiKsBunsekihyo.Rows
                    If crows.GyoRenban >= 30 Then
                        crows.GyoRenban = crows.GyoRenban - 1
                    End If
                Next
            End If
        End If


        Return bunsekihyoData
    End Function
    ''' <summary>
    ''' Adds 16 PL rows with HyoKbn 1 and GyoRenban 11 to 26, then removes rows for IsIgyo and Kubun
    ''' 1 and renumbers the rest. Row 11's amounts become the Uriagedaka ratio denominators.
    ''' </summary>
    Private Function MakeBunsekihyoPLMaiesaiData(ByVal userContext As UserContextData, _
                                         ByVal bunsekihyoData As CZaiKsBunsekihyoData) As CZaiKsBunsekihyoData

        Dim row As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow
        Dim yosoShubetsuArray(15) As String

        yosoShubetsuArray(0) = "RangeBunsekihyoUriage"
        yosoShubetsuArray(1) = "RangeBunsekihyoUriageGenka"
        yosoShubetsuArray(2) = "UriageSoSoneki"
        yosoShubetsuArray(3) = "RangeSknJinkenhiEigyo"
        yosoShubetsuArray(4) = "RangeSknHankanhi"
        yosoShubetsuArray(5) = "Hankanhi"
        yosoShubetsuArray(6) = "EigyoSonneki"
        yosoShubetsuArray(7) = "RangeEigyogaiRieki"
        yosoShubetsuArray(8) = "RangeEigyogaiHiyo"
        yosoShubetsuArray(9) = "KeijoSoneki"
        yosoShubetsuArray(10) = "RangeTokubetsuRieki"
        yosoShubetsuArray(11) = "RangeTokubetsuSonshitsu"
        yosoShubetsuArray(12) = "ZeibikimaeTokiRieki"
        yosoShubetsuArray(13) = "RangeBunsekihyoHojinZei"
        yosoShubetsuArray(14) = "RangeBunsekihyoHojinZeiChosei"
        yosoShubetsuArray(15) = "TokiJunsoneki"

        Dim shisan As Decimal
        Dim fusai As Decimal
        Dim i As Integer = 0

Again:      row = bunsekihyoData.C_ZaiKsBunsekihyo.NewC_ZaiKsBunsekihyoRow()
        shisan = 0
        fusai = 0
        row.HyoKbn = 1
        row.GyoRenban = i + 11

        Select Case row.GyoRenban


            ' These six rows (keys UriageSoSoneki, Hankanhi, EigyoSonneki, KeijoSoneki,
            ' ZeibikimaeTokiRieki and TokiJunsoneki) read total-level balances without sign. The
            ' other rows read account-level sums, where TotalSeifuKbn "M" rows subtract.
            Case 13, 16, 17, 20, 23, 26

                shisan = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, yosoShubetsuArray(i))

            Case Else
                shisan = GetKamokuZandakaKingaku(userContext, ZandakaDataZenki, yosoShubetsuArray(i))
                fusai = GetKamokuZandakaKingaku(userContext, ZandakaDataToki, yosoShubetsuArray(i))

                Select Case row.GyoRenban
                    Case 11
                        UriagedakaZenki = shisan
                        UriagedakaToki = fusai
                    ' Row 12 adds TokiSeizoGenka and subtracts SonnekiChosei, so 600 + 200 − 50
                    ' gives 750.
                    Case 12
                        '売上総利益（損失）を求める場合
                        shisan = shisan + GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, "TokiSeizoGenka")
                        fusai = fusai + GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, "TokiSeizoGenka")

                        shisan = shisan + GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataZenki, "SonnekiChosei") * (-1)
                        fusai = fusai + GetGokeiKamokuZandakaKingaku(userContext, GokeiZandakaDataToki, "SonnekiChosei") * (-1)

                End Select

        End Select

        row.ZenkiKingaku = shisan
        row.TokiKingaku = fusai
        bunsekihyoData.C_ZaiKsBunsekihyo.AddC_ZaiKsBunsekihyoRow(row)

        i = i + 1
        If i <= 15 Then
            GoTo Again
        End If
        Dim kasankeisanFlag As Boolean = False

        ' Rows 13 to 16 are dropped for IsIgyo, and rows 24 to 26 for Kubun 1. kasankeisanFlag
        ' records that a gap was made.
        If IsIgyo Then
            '医療業
            Dim adrow As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow
            Dim rowArray As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow()
            rowArray = DirectCast(bunsekihyoData.C_ZaiKsBunsekihyo.Select(String.Format("Hyokbn=1 and GyoRenban in(13,14,15,16)"), ""), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
            If Not rowArray Is Nothing AndAlso rowArray.Length > 0 Then

                For Each adrow In rowArray
                    bunsekihyoData.C_ZaiKsBunsekihyo.RemoveC_ZaiKsBunsekihyoRow(adrow)
                    kasankeisanFlag = True
                Next
            End If

        End If

        If userContext.Komonsaki.Kubun = 1 Then
            Dim adrow As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow
            Dim rowArray As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow()
            rowArray = DirectCast(bunsekihyoData.C_ZaiKsBunsekihyo.Select(String.Format("Hyokbn=1 and GyoRenban in(24,25,26)"), ""), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
            If Not rowArray Is Nothing AndAlso rowArray.Length > 0 Then

                For Each adrow In rowArray
                    bunsekihyoData.C_ZaiKsBunsekihyo.RemoveC_ZaiKsBunsekihyoRow(adrow)
                    kasankeisanFlag = True
                Next
            End If

        End If

        ' The remaining HyoKbn 1 rows are renumbered from 11 in GyoRenban order; with both
        ' removals 9 rows remain and become 11 to 19. The loop walks the array returned by Select,
        ' so changing GyoRenban inside it does not disturb the loop.
        If kasankeisanFlag = True Then
            Dim sortnumber As Integer = 11
            For Each adrow As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow In bunsekihyoData.C_ZaiKsBunsekihyo.Select(String.Format("Hyokbn=1"), "GyoRenban")
                adrow.GyoRenban = sortnumber
                sortnumber = sortnumber + 1

            Next

        End If


        Return bunsekihyoData
    End Function


    ''' <summary>
    ''' Adds HyoKbn 2 rows: one per item in the chosen list, then a final row holding their sum. The
    ''' list and the starting GyoRenban depend on IsIgyo and Komonsaki.Kubun.
    ''' </summary>
    Private Function MakeBunsekihyoSeizoGenkaMaiesaiData(ByVal userContext As UserContextData, _
                                 ByVal bunsekihyoData As CZaiKsBunsekihyoData) As CZaiKsBunsekihyoData

        Dim row As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow
        Dim yosoShubetsuArray(8) As String
        Dim yosoShubetsuCount As Integer
        Dim sortNumStart As Integer


        ' With IsIgyo and Kubun 0, eight items give rows 27 to 34 and the total lands at 35. With
        ' another Kubun the count is 7, so the item at index 7 is never read and the total lands
        ' at 31. Without IsIgyo, four items plus a total give rows 31 to 35, or 28 to 32.
        If IsIgyo Then
            yosoShubetsuArray(0) = "RangeKyuyohi"
            yosoShubetsuArray(1) = "RangeZairyohi"
            yosoShubetsuArray(2) = "RangeBunsekihyoKeihi"
            yosoShubetsuArray(3) = "RangeBunsekihyoItakuhi"
            yosoShubetsuArray(4) = "RangeBunsekihyoKenkyuhi"
            yosoShubetsuArray(5) = "RangeBunsekihyoGenkaShokyakuhi"
            yosoShubetsuArray(6) = "RangeBunsekihyoHonbuhi"
            yosoShubetsuArray(7) = "RangeIgyoYakuinhoshu"
            yosoShubetsuArray(8) = ""
            If userContext.Komonsaki.Kubun = 0 Then
                sortNumStart = 27
                yosoShubetsuCount = 8
            Else
                sortNumStart = 24
                yosoShubetsuCount = 7
            End If
        Else
            yosoShubetsuArray(0) = "RangeZairyohi"
            yosoShubetsuArray(1) = "RangeRomuhi"
            yosoShubetsuArray(2) = "RangeGaichuhi"
            yosoShubetsuArray(3) = "RangeKeihi"
            yosoShubetsuArray(4) = ""
            If userContext.Komonsaki.Kubun = 0 Then
                sortNumStart = 31
            Else
                sortNumStart = 28
            End If

            yosoShubetsuCount = 4

        End If


        Dim zenkikingaku As Decimal
        Dim tokikingaku As Decimal
        Dim zenkikingakuGokei As Decimal = 0
        Dim tokikingakuGokei As Decimal = 0

        Dim i As Integer = 0

        ' The loop runs yosoShubetsuCount + 1 times. On the pass where i equals yosoShubetsuCount,
        ' the total Case matches, since it is checked before Case Else.
        Do Until i > yosoShubetsuCount
            row = bunsekihyoData.C_ZaiKsBunsekihyo.NewC_ZaiKsBunsekihyoRow()
            zenkikingaku = 0
            tokikingaku = 0
            row.HyoKbn = 2
            row.GyoRenban = i + sortNumStart
            Select Case i
                Case yosoShubetsuCount
                    zenkikingaku = zenkikingakuGokei
                    tokikingaku = tokikingakuGokei
                Case Else
                    zenkikingaku = GetKamokuZandakaKingaku(userContext, ZandakaDataZenki, yosoShubetsuArray(i))
                    tokikingaku = GetKamokuZandakaKingaku(userContext, ZandakaDataToki, yosoShubetsuArray(i))

                    '合計値
                    zenkikingakuGokei = zenkikingakuGokei + zenkikingaku
                    tokikingakuGokei = tokikingakuGokei + tokikingaku

            End Select
            row.ZenkiKingaku = zenkikingaku
            row.TokiKingaku = tokikingaku
            bunsekihyoData.C_ZaiKsBunsekihyo.AddC_ZaiKsBunsekihyoRow(row)

            i = i + 1

        Loop


        Return bunsekihyoData
    End Function

    ''' <summary>
    ''' Adds 23 CF summary rows with HyoKbn 3 and GyoRenban 11 to 33. Each row sums the Zenki and
    ''' Toki amounts of the CF detail rows whose CFKamokuNaibuID is in one list.
    ''' </summary>
    Private Function MakeBunsekihyoCFMeisaiData(ByVal userContext As UserContextData, _
                                         ByVal cfMeisaiData As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData, _
                                         ByVal bunsekihyoData As CZaiKsBunsekihyoData) As CZaiKsBunsekihyoData

        Dim row As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow
        Dim yosoShubetsuArray(22) As String

        ' Each entry is a comma-separated list placed inside the IN (...) of the filter below.
        ' Extra spaces do no harm, and a group may hold any number of IDs.
        yosoShubetsuArray(0) = "1001"
        yosoShubetsuArray(1) = "1002"
        yosoShubetsuArray(2) = "1005, 1006, 1007,1008"
        yosoShubetsuArray(3) = "1018, 1019"
        yosoShubetsuArray(4) = "1025"
        yosoShubetsuArray(5) = "1026"
        yosoShubetsuArray(6) = "1027"
        yosoShubetsuArray(7) = "1003, 1004, 1009, 1010, 1011, 1012, 1013, 1014, 1015, 1016, 1017, 1020, 1021, 1022, 1023, 1024, 1028, 1029, 1030, 1031, 1032, 1501, 1502, 1503, 1504, 1505"
        yosoShubetsuArray(8) = "1990"
        yosoShubetsuArray(9) = "2001"
        yosoShubetsuArray(10) = "2002"
        yosoShubetsuArray(11) = "2005"
        yosoShubetsuArray(12) = "2006"
        yosoShubetsuArray(13) = "2003, 2004, 2007, 2008, 2009, 2010, 2011, 2012, 2013, 2014, 2015"
        yosoShubetsuArray(14) = "2990"
        yosoShubetsuArray(15) = "3001"
        yosoShubetsuArray(16) = "3002, 3003"
        yosoShubetsuArray(17) = "3004, 3005, 3006, 3007, 3008, 3009, 3010, 3011"
        yosoShubetsuArray(18) = "3990"
        yosoShubetsuArray(19) = "4000"
        yosoShubetsuArray(20) = "5000"
        yosoShubetsuArray(21) = "6000"
        yosoShubetsuArray(22) = "7000"

        Dim zenkikingaku As Decimal = 0
        Dim tokikingaku As Decimal = 0
        Dim targetRows As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow()
        Dim i As Integer = 0

Again:      row = bunsekihyoData.C_ZaiKsBunsekihyo.NewC_ZaiKsBunsekihyoRow()
        zenkikingaku = 0
        tokikingaku = 0
        row.HyoKbn = 3
        row.GyoRenban = i + 11

        '該当行を選択する
        targetRows = DirectCast(cfMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai. _
                      Select(String.Format("CFKamokuNaibuID IN ({0})", _
                                           yosoShubetsuArray(i))), _
                      CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow())


        Dim targetRow As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow

        ' A group with no matching detail rows still gets a row with zero amounts, because Select
        ' returns an empty array.
        For Each targetRow In targetRows
            zenkikingaku = zenkikingaku + targetRow.ZenkiKingaku
            tokikingaku = tokikingaku + targetRow.TokiKingaku
        Next

        row.ZenkiKingaku = zenkikingaku
        row.TokiKingaku = tokikingaku
        bunsekihyoData.C_ZaiKsBunsekihyo.AddC_ZaiKsBunsekihyoRow(row)

        i = i + 1
        If i <= 22 Then
            GoTo Again
        End If

        Return bunsekihyoData
    End Function

    ''' <summary>
    ''' Builds the detail rows in display order. Each display-order row gives one output row for an
    ''' account (GyoKbn "0") or a total (GyoKbn "2"), read from the balance sets by
    ''' InyoKamokuNaibuID. Rows with nothing to show are skipped, and rows sharing HyoKbn and
    ''' GyoRenban are merged into one. Ratios use the denominators filled by the BS and PL builders,
    ''' and the amounts end up in thousands.
    ''' </summary>
    Private Function MakeBunsekihyoMeisaiData(ByVal userContext As UserContextData, _
                                                        ByVal hikakuNendo As String) As CZaiKsBunsekihyoData

        Dim chohyoOrderData As VZaiChohyoOrderExData = GetChohyoOrderExData(userContext)
        Dim targetKamokuZandakaRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() = Nothing
        Dim targetGokeiKamokuZandakaRows As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow() = Nothing
        Dim targetKamokuZandakaRows2 As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow() = Nothing
        Dim targetGokeiKamokuZandakaRows2 As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow() = Nothing
        Dim bunsekihyoMeisaiData As CZaiKsBunsekihyoData
        Dim targetRows As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow()
        Dim keisankijunKingaku As Decimal
        Dim zenGokeiGaku As Decimal = 0
        Dim tokiGokeiGaku As Decimal = 0

        bunsekihyoMeisaiData = New CZaiKsBunsekihyoData

        For Each chohyoOrderRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In chohyoOrderData.V_ZaiChohyoOrderEx.Rows
            Dim meisaiCSCFBunsekihyoRow As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow
            meisaiCSCFBunsekihyoRow = bunsekihyoMeisaiData.C_ZaiKsBunsekihyo.NewC_ZaiKsBunsekihyoRow()

            meisaiCSCFBunsekihyoRow.HyoKbn = chohyoOrderRow.HyoKbn
            meisaiCSCFBunsekihyoRow.GyoRenban = chohyoOrderRow.GyoRenban
            ' NameKakkoKbn picks the bracket pair; any other value leaves both bracket fields
            ' unset.
            If "0".Equals(chohyoOrderRow.NameKakkoKbn) Then
                meisaiCSCFBunsekihyoRow.NNameKakkoL = String.Empty
                meisaiCSCFBunsekihyoRow.NNameKakkoR = String.Empty
            ElseIf "1".Equals(chohyoOrderRow.NameKakkoKbn) Then
                meisaiCSCFBunsekihyoRow.NNameKakkoL = "【"
                meisaiCSCFBunsekihyoRow.NNameKakkoR = "】"

            ElseIf "2".Equals(chohyoOrderRow.NameKakkoKbn) Then
                meisaiCSCFBunsekihyoRow.NNameKakkoL = "〔"
                meisaiCSCFBunsekihyoRow.NNameKakkoR = "〕"
            ElseIf "3".Equals(chohyoOrderRow.NameKakkoKbn) Then
                meisaiCSCFBunsekihyoRow.NNameKakkoL = "（"
                meisaiCSCFBunsekihyoRow.NNameKakkoR = "）"
            End If
            meisaiCSCFBunsekihyoRow.KasenKbn = chohyoOrderRow.KasenKbn
            meisaiCSCFBunsekihyoRow.AmikakeKbn = chohyoOrderRow.KasenKbn

            ' Account rows look up the account-level balance sets by KamokuNaibuID, and a
            ' KamokuTotalSeifuKbn of "M" negates both amounts.
            If chohyoOrderRow.GyoKbn = "0" Then
                meisaiCSCFBunsekihyoRow.YosoKbn = chohyoOrderRow.KamokuYosoKbn
                meisaiCSCFBunsekihyoRow.seifuKbn = chohyoOrderRow.KamokuTotalSeifuKbn

                If chohyoOrderRow.NameKbn = "0" Then
                    meisaiCSCFBunsekihyoRow.HyojiName = Replace(Replace(chohyoOrderRow.KamokuHyojiName, " ", ""), "　", "")
                ElseIf chohyoOrderRow.NameKbn = "1" Then
                    meisaiCSCFBunsekihyoRow.HyojiName = Replace(Replace(chohyoOrderRow.ShiteiHyojiNameH, " ", ""), "　", "")

                End If

                meisaiCSCFBunsekihyoRow.KamokuCode = NullReplace.NStr(chohyoOrderRow.KamokuCode)
                targetKamokuZandakaRows2 = DirectCast(ZandakaDataZenki.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", _
                                                                                                                chohyoOrderRow.InyoKamokuNaibuID), _
                                                                                                        ""), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                keisankijunKingaku = GetBunsekihyoMeisaiKingaku(targetKamokuZandakaRows2, chohyoOrderRow)
                meisaiCSCFBunsekihyoRow.ZenkiKingaku = keisankijunKingaku

                targetKamokuZandakaRows = DirectCast(ZandakaDataToki.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", _
                                                                                                               chohyoOrderRow.InyoKamokuNaibuID), _
                                                                                                       ""), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                keisankijunKingaku = GetBunsekihyoMeisaiKingaku(targetKamokuZandakaRows, chohyoOrderRow)
                meisaiCSCFBunsekihyoRow.TokiKingaku = keisankijunKingaku

                '支払
                If meisaiCSCFBunsekihyoRow.seifuKbn = "M" Then
                    meisaiCSCFBunsekihyoRow.ZenkiKingaku = meisaiCSCFBunsekihyoRow.ZenkiKingaku * (-1)
                    meisaiCSCFBunsekihyoRow.TokiKingaku = meisaiCSCFBunsekihyoRow.TokiKingaku * (-1)
                End If

            Else
                meisaiCSCFBunsekihyoRow.YosoKbn = chohyoOrderRow.GokeiYosoKbn
                meisaiCSCFBunsekihyoRow.seifuKbn = chohyoOrderRow.GokeiSeifuKbn

                If chohyoOrderRow.NameKbn = "0" Then
                    meisaiCSCFBunsekihyoRow.HyojiName = Replace(Replace(chohyoOrderRow.GokeiHyojiName, " ", ""), "　", "")
                ElseIf chohyoOrderRow.NameKbn = "1" Then
                    meisaiCSCFBunsekihyoRow.HyojiName = Replace(Replace(chohyoOrderRow.ShiteiHyojiNameH, " ", ""), "　", "")
                End If
                ' Total rows clear the account arrays so the movement test below sees no account
                ' rows. They look up the total-level sets by GokeiNaibuID instead.
                meisaiCSCFBunsekihyoRow.SetKamokuCodeNull()
                targetKamokuZandakaRows2 = Nothing
                targetKamokuZandakaRows = Nothing

                targetGokeiKamokuZandakaRows2 = DirectCast(GokeiZandakaDataZenki.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", _
                                                                                                                                  chohyoOrderRow.InyoKamokuNaibuID), _
                                                                                                                          ""), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                keisankijunKingaku = GetBunsekihyoMeisaiKingaku(targetGokeiKamokuZandakaRows2, chohyoOrderRow)
                meisaiCSCFBunsekihyoRow.ZenkiKingaku = keisankijunKingaku

                targetGokeiKamokuZandakaRows = DirectCast(GokeiZandakaDataToki.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", _
                                                                                                                         chohyoOrderRow.InyoKamokuNaibuID), _
                                                                                                                 ""), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                keisankijunKingaku = GetBunsekihyoMeisaiKingaku(targetGokeiKamokuZandakaRows, chohyoOrderRow)
                meisaiCSCFBunsekihyoRow.TokiKingaku = keisankijunKingaku

            End If

            '金額が０かつ、貸借欄に発生額がない場合は出力しない
            If Not (chohyoOrderRow.GyoKbn = "0" AndAlso _
                    (meisaiCSCFBunsekihyoRow.ZenkiKingaku <> 0 OrElse meisaiCSCFBunsekihyoRow.TokiKingaku <> 0)) AndAlso _
               Not IsHasseiUmu(targetKamokuZandakaRows2) AndAlso _
               Not IsHasseiUmu(targetKamokuZandakaRows) Then

                ' Reaching here means no account movement was found and the row is not an account
                ' row with a nonzero amount. Account rows are therefore skipped. Total rows are
                ' skipped only when both amounts are zero and their total rows show no movement
                ' either. GetChohyoOrderExData passes only GyoKbn "0" and "2".
                If chohyoOrderRow.GyoKbn <> "2" Then
                    Continue For
                End If

                If meisaiCSCFBunsekihyoRow.ZenkiKingaku = 0 AndAlso _
                   meisaiCSCFBunsekihyoRow.TokiKingaku = 0 AndAlso _
                   Not IsHasseiUmu(targetGokeiKamokuZandakaRows2) AndAlso _
                   Not IsHasseiUmu(targetGokeiKamokuZandakaRows) Then
                    Continue For
                End If
            End If


            ' Detail HyoKbn 1 and 2 divide by the ShisanGokei fields, and other HyoKbn by the
            ' Uriagedaka fields. The summary rows use a different split in SetBunsekihyoKoseihi.
            If chohyoOrderRow.HyoKbn = 1 OrElse chohyoOrderRow.HyoKbn = 2 Then
                zenGokeiGaku = ShisanGokeiZenki
                tokiGokeiGaku = ShisanGokeiToki
            Else
                zenGokeiGaku = UriagedakaZenki
                tokiGokeiGaku = UriagedakaToki
            End If


            '明細行に出力する場合
            targetRows = DirectCast(bunsekihyoMeisaiData.C_ZaiKsBunsekihyo.Select(String.Format("HyoKbn={0} AND GyoRenban = {1}", _
                                                                                       chohyoOrderRow.HyoKbn, _
                                                                                       chohyoOrderRow.GyoRenban), _
                                                                              "kamokuCode"), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())

            ' A row already stored for this HyoKbn and GyoRenban absorbs the new amounts instead
            ' of a new row being added. With several matches, the first in kamokuCode order takes
            ' them.
            If Not targetRows Is Nothing AndAlso targetRows.Length > 0 Then
                ' With SeifuKbn "M" the stored amounts are kept negated, so they are flipped back,
                ' added to and flipped again. A stored −100 plus 30 gives 100 + 30 = 130, stored
                ' as −130.
                If chohyoOrderRow.SeifuKbn = "M" Then
                    targetRows(0).ZenkiKingaku = targetRows(0).ZenkiKingaku * (-1)
                    targetRows(0).TokiKingaku = targetRows(0).TokiKingaku * (-1)
                End If


                targetRows(0).ZenkiKingaku = targetRows(0).ZenkiKingaku + meisaiCSCFBunsekihyoRow.ZenkiKingaku
                targetRows(0).TokiKingaku = targetRows(0).TokiKingaku + meisaiCSCFBunsekihyoRow.TokiKingaku


                '-----地方版独自 Start -----
                If chohyoOrderRow.SeifuKbn = "M" Then
                    targetRows(0).ZenkiKingaku = targetRows(0).ZenkiKingaku * (-1)
                    targetRows(0).TokiKingaku = targetRows(0).TokiKingaku * (-1)
                End If

                ' Ratios are recomputed from the merged yen totals to one decimal, and are left
                ' unset when the denominator is zero.
                If zenGokeiGaku <> 0 Then
                    targetRows(0).ZenkiKoseiHi = Math.RoundDown(targetRows(0).ZenkiKingaku / zenGokeiGaku * 100, 1)
                End If

                If tokiGokeiGaku <> 0 Then
                    targetRows(0).TokiKoseiHi = Math.RoundDown(targetRows(0).TokiKingaku / tokiGokeiGaku * 100, 1)
                End If

                '地方版独自 End

                If chohyoOrderRow.CodeOutputKbn = "1" Then
                    targetRows(0).KamokuCode = targetRows(0).KamokuCode
                Else
                    ' With CodeOutputKbn "1" the merged row keeps the code of the row stored
                    ' first; otherwise the code shows as "****".
                    targetRows(0).KamokuCode = "****"
                End If

                '追加すべき行が存在する場合　あたらしい行としては追加しない
            Else
                '-----地方版独自 Start -----
                If chohyoOrderRow.SeifuKbn = "M" Then
                    ' A new row is negated here for SeifuKbn "M", in addition to any negation from
                    ' KamokuTotalSeifuKbn above.
                    meisaiCSCFBunsekihyoRow.ZenkiKingaku = meisaiCSCFBunsekihyoRow.ZenkiKingaku * (-1)
                    meisaiCSCFBunsekihyoRow.TokiKingaku = meisaiCSCFBunsekihyoRow.TokiKingaku * (-1)
                End If

                If zenGokeiGaku <> 0 Then
                    meisaiCSCFBunsekihyoRow.ZenkiKoseiHi = Math.RoundDown(meisaiCSCFBunsekihyoRow.ZenkiKingaku / _
                                                                                           zenGokeiGaku * 100, _
                                                                                           1)
                End If

                If tokiGokeiGaku <> 0 Then
                    meisaiCSCFBunsekihyoRow.TokiKoseiHi = Math.RoundDown(meisaiCSCFBunsekihyoRow.TokiKingaku / _
                                                                                          tokiGokeiGaku * 100, _
                                                                                          1)
                End If
                '地方版独自 End

                bunsekihyoMeisaiData.C_ZaiKsBunsekihyo.AddC_ZaiKsBunsekihyoRow(meisaiCSCFBunsekihyoRow)
            End If

        Next

        ' HyoKbn 4 rows are folded into HyoKbn 3. All amounts are scaled to thousands only after
        ' the ratios were computed from yen.
        For Each row As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow In bunsekihyoMeisaiData.C_ZaiKsBunsekihyo.Rows
            If row.HyoKbn = 4 Then
                row.HyoKbn = 3
            End If
            row.ZenkiKingaku = Math.RoundDown(row.ZenkiKingaku / 1000, 0)
            row.TokiKingaku = Math.RoundDown(row.TokiKingaku / 1000, 0)
        Next
        Return bunsekihyoMeisaiData
    End Function


#Region "金額取得"
    ''' <summary>
    ''' Returns the amount of the first balance row for a detail line, or 0 for Nothing or an empty
    ''' array. Balance-sheet lines (KamokuBSPLKbn or GokeiBSPLKbn "B") take the period-end column;
    ''' the others take the movement over the month range.
    ''' </summary>
    Private Function GetBunsekihyoMeisaiKingaku(ByVal targetRow As DataRow(),
                                               ByVal chohyoOrderRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As Decimal
        Dim kingaku As Decimal = 0

        If Not targetRow Is Nothing AndAlso targetRow.Length > 0 Then
            If chohyoOrderRow.GyoKbn = "0" AndAlso
                                        chohyoOrderRow.KamokuBSPLKbn = "B" Then
                ' 資産または負債の科目の場合、期末残高
                kingaku = NullReplace.NDec(targetRow(0)(ZandakaTargetFieldTo))
                Return kingaku
            ElseIf chohyoOrderRow.GyoKbn = "2" AndAlso _
                   chohyoOrderRow.GokeiBSPLKbn = "B" Then

                kingaku = NullReplace.NDec(targetRow(0)(ZandakaTargetFieldTo))
                Return kingaku
            End If

            ' A From month of 1 reads the To column alone. Otherwise the month before From is
            ' subtracted from To: Zandaka6 at 900 less Zandaka3 at 600 gives 300 for months 4 to
            ' 6.
            If OutputTsukisuFrom = 1 Then

                kingaku = NullReplace.NDec(targetRow(0)(ZandakaTargetFieldTo))
            Else
                '累積の場合
                kingaku = NullReplace.NDec(targetRow(0)(ZandakaTargetFieldTo)) - NullReplace.NDec(targetRow(0)(ZandakaTargetFieldFromZentsuki))
            End If

        End If

        Return kingaku
    End Function


    ''' <summary>
    ''' Sums the account-level balances for one item key. Every YosoKbn linked to the key in
    ''' YosoData selects the balance rows whose YosoKbn starts with it. An unknown key yields 0, and
    ''' a row matched by two prefixes is added twice.
    ''' </summary>
    Private Function GetKamokuZandakaKingaku(ByVal userContext As UserContextData,
                                       ByVal targetZandakaData As CZaiKamokuZandakaData,
                                       ByVal yosoShikibetsuID As String) As Decimal

        Dim yosoShikibetsuRows As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow()
        Dim targetRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        Dim row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim kingaku As Decimal = 0

        yosoShikibetsuRows = DirectCast(YosoData.M_ZaiYosoShikibetsu.Select(String.Format("YosoShikibetsuID='{0}'",
                                                                                         yosoShikibetsuID), ""), _
                                     ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())

        ' YosoKbn is matched as a prefix with LIKE, so a prefix 12 also picks up 123.
        For Each yosoShikibetsuRow In yosoShikibetsuRows
            targetRows = DirectCast(targetZandakaData.C_ZaiKamokuZandaka.Select(String.Format("YosoKbn like '{0}%'", _
                                                                                                  yosoShikibetsuRow.YosoKbn)), _
                                                                                                  CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

            For Each row In targetRows

                ' B rows add the period-end balance; other rows add the movement over the month
                ' range, as in GetBunsekihyoMeisaiKingaku. TotalSeifuKbn "M" rows are subtracted,
                ' so an "M" row holding 500 lowers the sum by 500.
                If row.BSPLKbn = "B" Then
                    '金額項目がBSの場合は単純に期末残高を加算
                    If row.TotalSeifuKbn = "M" Then
                        kingaku = kingaku - NullReplace.NDec(row(ZandakaTargetFieldTo))
                    Else
                        kingaku = kingaku + NullReplace.NDec(row(ZandakaTargetFieldTo))
                    End If
                Else

                    If OutputTsukisuFrom = 1 Then

                        If row.TotalSeifuKbn = "M" Then
                            kingaku = kingaku - NullReplace.NDec(row(ZandakaTargetFieldTo))
                        Else
                            kingaku = kingaku + NullReplace.NDec(row(ZandakaTargetFieldTo))
                        End If
                    Else
                        '累積の場合
                        If row.TotalSeifuKbn = "M" Then
                            kingaku = kingaku - (NullReplace.NDec(row(ZandakaTargetFieldTo)) - NullReplace.NDec(row(ZandakaTargetFieldFromZentsuki)))
                        Else
                            kingaku = kingaku + (NullReplace.NDec(row(ZandakaTargetFieldTo)) - NullReplace.NDec(row(ZandakaTargetFieldFromZentsuki)))
                        End If
                    End If

                End If

            Next

        Next


        Return kingaku


    End Function

    ''' <summary>
    ''' Works like GetKamokuZandakaKingaku but over total-level rows, and every row is added without
    ''' regard to TotalSeifuKbn.
    ''' </summary>
    Private Function GetGokeiKamokuZandakaKingaku(ByVal userContext As UserContextData,
                                       ByVal targetZandakaData As CZaiGokeiKamokuZandakaData,
                                       ByVal yosoShikibetsuID As String) As Decimal

        Dim yosoShikibetsuRows As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow()
        Dim targetRows As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        Dim row As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim kingaku As Decimal = 0

        yosoShikibetsuRows = DirectCast(YosoData.M_ZaiYosoShikibetsu.Select(String.Format("YosoShikibetsuID='{0}'",
                                                                                         yosoShikibetsuID), ""), _
                                     ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())

        For Each yosoShikibetsuRow In yosoShikibetsuRows
            targetRows = DirectCast(targetZandakaData.C_ZaiGokeiKamokuZandaka.Select(String.Format("YosoKbn like '{0}%'", _
                                                                                                  yosoShikibetsuRow.YosoKbn)), _
                                                                                                  CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

            For Each row In targetRows

                If row.BSPLKbn = "B" Then
                    '金額項目がBSの場合は単純に期末残高を加算
                    kingaku = kingaku + NullReplace.NDec(row(ZandakaTargetFieldTo))
                Else

                    If OutputTsukisuFrom = 1 Then
                        kingaku = kingaku + NullReplace.NDec(row(ZandakaTargetFieldTo))
                    Else
                        '累積の場合
                        kingaku = kingaku + (NullReplace.NDec(row(ZandakaTargetFieldTo)) - NullReplace.NDec(row(ZandakaTargetFieldFromZentsuki)))
                    End If

                End If

            Next

        Next

        Return kingaku

    End Function


    ''' <summary>
    ''' Sets each summary row's ratios and then scales its amounts to thousands, in that order so
    ''' the ratio uses yen. HyoKbn 0 rows divide by the ShisanGokei fields and every other HyoKbn by
    ''' the Uriagedaka fields. A zero denominator leaves the ratio unset.
    ''' </summary>
    Private Function SetBunsekihyoKoseihi(ByVal userContext As UserContextData,
                                      ByVal bunsekihyoData As CZaiKsBunsekihyoData) As CZaiKsBunsekihyoData
        Dim zenGokeiGaku As Decimal
        Dim tokiGokeiGaku As Decimal
        For Each row As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow In bunsekihyoData.C_ZaiKsBunsekihyo.Rows

            If row.HyoKbn = 0 Then
                zenGokeiGaku = ShisanGokeiZenki
                tokiGokeiGaku = ShisanGokeiToki
            Else
                zenGokeiGaku = UriagedakaZenki
                tokiGokeiGaku = UriagedakaToki
            End If

            ' The ratio keeps one decimal: 1,234,567 over 5,000,000 times 100 is 24.69…, shown as
            ' 24.6.
            If zenGokeiGaku <> 0 Then
                row.ZenkiKoseiHi = Math.RoundDown(row.ZenkiKingaku / zenGokeiGaku * 100, 1)
            End If

            If tokiGokeiGaku <> 0 Then
                row.TokiKoseiHi = Math.RoundDown(row.TokiKingaku / tokiGokeiGaku * 100, 1)
            End If


            row.ZenkiKingaku = Math.RoundDown(row.ZenkiKingaku / 1000, 0)
            row.TokiKingaku = Math.RoundDown(row.TokiKingaku / 1000, 0)

        Next

        Return bunsekihyoData
    End Function

#End Region

#Region "発生データ有無チェック"
    ''' <summary>
    ''' Reports whether any given row has a nonzero debit or credit movement in any month from
    ''' OutputTsukisuFrom to OutputTsukisuTo, stopping at the first one; Nothing or an empty array
    ''' gives False. With From 4, To 6 and no suffix it reads KarikataHasseiGaku4 to 6 and
    ''' KashikataHasseiGaku4 to 6.
    ''' </summary>
    Private Function IsHasseiUmu(ByVal targetRow As DataRow()) As Boolean

        If Not targetRow Is Nothing AndAlso targetRow.Length > 0 Then
            For Each row As DataRow In targetRow
                For i As Integer = OutputTsukisuFrom To OutputTsukisuTo
                    If NullReplace.NDec(row(KariHasseigakuTargetField & i & KessanKbnstr)) <> 0 Then
                        Return True
                    End If
                    If NullReplace.NDec(row(KashiHasseigakuTargetField & i & KessanKbnstr)) <> 0 Then
                        Return True
                    End If
                Next

            Next
        End If

        Return False
    End Function

#End Region

#Region "その他"

    ''' <summary>
    ''' 表示順序情報(拡張)を取得します
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetChohyoOrderExData(ByVal userContext As UserContextData) _
                            As VZaiChohyoOrderExData

        ' 表示順序情報 VZaiChohyoOrderExテーブル情報取得
        Dim orderDac As New VZaiChohyoOrderExDac()
        ' Only account rows with KamokuShiyoKbn "1" and total rows with GokeiShiyoKbn "1" survive
        ' the filter below. MakeBunsekihyoMeisaiData therefore sees only GyoKbn "0" and "2".
        Dim chohyoData As VZaiChohyoOrderExData = _
                    DirectCast(orderDac.SelectInfo(userContext.JimushoID,
                                                       userContext.Komonsaki.NaibuID,
                                                       1), VZaiChohyoOrderExData)

        ' 帳票項目見出し内部ID取得
        Dim filter = "(GyoKbn = '0' and KamokuShiyoKbn = '1') or (GyoKbn = '2' and GokeiShiyoKbn = '1')"

        ' 取得したデータを「HyoKbn,GyoRenban,KamokuCodeChar」順にソートして取得する
        Dim targetRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        ' This sort sets the order in which MakeBunsekihyoMeisaiData meets the rows, and so which
        ' row is stored first for a shared line.
        targetRows = DirectCast(chohyoData.V_ZaiChohyoOrderEx.Select(filter, "HyoKbn,GyoRenban,KamokuCodeChar"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        ' 出力対象データのクリア
        Dim outputData = New VZaiChohyoOrderExData()

        ' 行データ複写
        For rowIndex As Integer = 0 To targetRows.Length - 1
            ' ImportRow copies each row into the new set, so the loaded set can be disposed right
            ' after.
            outputData.V_ZaiChohyoOrderEx.ImportRow(targetRows(rowIndex))

        Next

        ' 一時テーブル削除
        chohyoData.Dispose()

        ' 作成データの返却
        Return outputData

    End Function


    ''' <summary>
    ''' 日付から事業年度への変換を行います
    ''' </summary>
    ''' <param name="targetDate">変換する日付</param>
    ''' <returns>変換後の日付文字列(例：平成24年4月26日)</returns>
    ''' <remarks></remarks>
    Private Function GetJigyoNendo(ByVal targetDate As DateTime) As String

        Dim dateUtilLogic As New DateUtil()

        Dim jpEra As JapaneseEra = dateUtilLogic.ToJapaneseEra(targetDate)

        Dim Outstr As String

        ' Year 1 prints "元" without width, and other years are padded to two characters, the same
        ' pattern as the creation date.
        If jpEra.Year = 1 Then
            Outstr = String.Format("{0} {1}年{2,2}月{3,2}日", jpEra.Era, "元", jpEra.Month.ToString(), jpEra.Day.ToString())
        Else
            Outstr = String.Format("{0} {1,2}年{2,2}月{3,2}日", jpEra.Era, jpEra.Year.ToString(), jpEra.Month.ToString(), jpEra.Day.ToString())

        End If

        Return Outstr
    End Function

    ''' <summary>
    ''' CF明細データの下線区分を後続行に合わせて設定します
    ''' </summary>
    ''' <param name="cfMeisaiData">CF明細データ</param>
    ''' <returns>変換済データ</returns>
    ''' <remarks></remarks>
    Private Function SetCFMeisaiKasenKbn(ByVal cfMeisaiData As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData) As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData

        ' Rows are walked in SortNumber order. The array holds the table's own rows, so returning
        ' the input carries the changes.
        Dim targetRows As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow() = _
                                   DirectCast(cfMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.Select("", "SortNumber"), _
                                   CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow())

        ' One forward pass raises each KasenKbn to the next row's value when it is lower, so a
        ' rise moves back only one row: 0, 0, 2 becomes 0, 2, 2.
        For index As Integer = 0 To targetRows.Length - 2

            If targetRows(index).KasenKbn < targetRows(index + 1).KasenKbn Then
                targetRows(index).KasenKbn = targetRows(index + 1).KasenKbn

            End If

        Next

        Return cfMeisaiData

    End Function
    ''' <summary>
    ''' 貸借対照表、キャッシュフロー計算書なしの１・２・３行目の計算区分を一番統下の計算区分に合わせる
    ''' </summary>
    ''' <param name="bunsekihyoMeisaiData">貸借対照表、キャッシュフロー計算書なしの明細データ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetbunsekihyoMeisaiKasenKbn(ByVal bunsekihyoMeisaiData As CZaiKsBunsekihyoData) As CZaiKsBunsekihyoData

        ' Three groups are handled separately: HyoKbn 1 and 2 together, HyoKbn 3, and HyoKbn 5.
        ' Rows with any other HyoKbn are left as they are.
        For hyokbn As Integer = 0 To 2
            Dim targetRows As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow()
            Dim hyokbnstr As String
            If hyokbn = 0 Then
                hyokbnstr = "1,2"
            ElseIf hyokbn = 1 Then
                hyokbnstr = "3"
            Else
                hyokbnstr = "5"
            End If

            targetRows = DirectCast(bunsekihyoMeisaiData.C_ZaiKsBunsekihyo.Select(String.Format("HyoKbn in ({0})", hyokbnstr), "HyoKbn,GyoRenban"), _
                                    CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
            For i As Integer = 0 To targetRows.Length - 1

                ' The last row of each group is forced to "2". Earlier rows take the next row's
                ' KasenKbn when it is higher, in one forward pass as in SetCFMeisaiKasenKbn.
                If i = targetRows.Length - 1 Then
                    targetRows(i).KasenKbn = "2"
                ElseIf targetRows(i).KasenKbn < targetRows(i + 1).KasenKbn Then
                    targetRows(i).KasenKbn = targetRows(i + 1).KasenKbn
                End If
            Next
        Next
        Return bunsekihyoMeisaiData

    End Function

#End Region

End Class
