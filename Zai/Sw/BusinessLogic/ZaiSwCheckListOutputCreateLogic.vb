' Builds the data for a journal check-list report for the current client. It reads the client,
' early consumption-tax, basic financial and output-style records. It then fetches journal rows in
' one of two ways: a check-list search by input date and input person, or the ordinary search
' conditions. From those rows it builds two datasets: monthly summary rows for up to five
' designated accounts, and one printable detail row per journal row, with Japanese-era dates,
' account columns, tax columns and mark labels. The order of work matters: the search feeds the
' monthly totals, and the tax-display flag is set from the output style before the detail loop.
' The source datasets are disposed only after both loops, and everything is returned in one
' ZaiSwCheckListOutputResultData.
Imports System.Math
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data


''' <summary>
''' [チェックリスト]チェックリスト出力Logicクラスです
''' </summary>
''' <remarks>
''' </remarks>
Public Class ZaiSwCheckListOutputCreateLogic
    Inherits BusinessLogicBase

#Region "チェックリスト用データ作成"


    ''' <summary>
    ''' チェックリスト用データ作成
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="checkListInputData">入力項目ヘッダー部</param>
    ''' <remarks>
    ''' </remarks>
    Function CreateReportData(ByVal userContext As UserContextData _
                              , ByVal checkListInputData As ZaiSwCheckListInputData _
                              ) As ZaiSwCheckListOutputResultData

        ' One search-logic instance does two jobs: it fetches the journal rows and it computes the
        ' monthly totals from those same rows. The totals call therefore has to come after the
        ' search.
        Dim ZaiFw2DenpyoSearchLogicInstance As New ZaiFw2DenpyoSearchLogic

        ' This empty dataset is the fallback. When check-list mode skips its search, both loops
        ' below see zero rows and the result ends up with OutputDataFlag False.
        Dim shiwakeData As CZaiShiwakeSearchKekkaInfoData = New CZaiShiwakeSearchKekkaInfoData

        Dim checkListOutputData As CZaiCheckListOutputData

        Dim dateUtil As DateUtil

        Dim era As JapaneseEra

        Dim firstDate As System.DateTime


        Dim Kikan As Integer()
        Dim KikanName As String()

        '勘定科目集計テーブル
        Dim ZaiFw2KamokuShukeiInfo As ZaiFw2KamokuShukeiInfoData

        Dim Kamoku As ZaiKanjoKamokuData

        Dim ZaiFwKanjoKamoku As ZaiFwKanjoKamokuLogic
        ' These five codes and the five names below hold the resolved code and display name of
        ' each designated account slot. They stay at 0 and Nothing when a slot's lookup returns
        ' Nothing.
        Dim dblShiteiKamokuCode1 As Integer
        Dim dblShiteiKamokuCode2 As Integer
        Dim dblShiteiKamokuCode3 As Integer
        Dim dblShiteiKamokuCode4 As Integer
        Dim dblShiteiKamokuCode5 As Integer

        Dim dblShiteiKamokuCodeName1 As String
        Dim dblShiteiKamokuCodeName2 As String
        Dim dblShiteiKamokuCodeName3 As String
        Dim dblShiteiKamokuCodeName4 As String
        Dim dblShiteiKamokuCodeName5 As String

        Dim m_CustomerData As CmmKomonsakiInfoData
        Dim m_CustomerDataService As New CmmKomonsakiInfoDac
        ' The client, early-tax and basic-info datasets are read once. They are passed to the
        ' monthly totals and to ZaiShohizeiSetting, so they are disposed only after the detail
        ' loop ends.
        m_CustomerData = m_CustomerDataService.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Dim m_CustomerEarlyShohizeiData As CmmKomonsakiEarlyShohizeiInfoData
        m_CustomerEarlyShohizeiData = (New CmmKomonsakiEarlyShohizeiInfoDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        '財務処理情報データセットの読込
        Dim m_ZaiBasic As ZaiBasicInfoData
        Dim m_ZaiBasicService As New ZaiBasicInfoDac
        m_ZaiBasic = m_ZaiBasicService.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        Dim m_ZaiOutputStyle As ZaiOutputStyleData
        ' Row 0 of the style and basic-info datasets is read without a check, so each query must
        ' return a row. CheckListZeigakuGedanOutputKbn "2" makes the flag True, "1" makes it
        ' False, and any other value falls back to ShiwakeFirstInputKbn. Only a True flag lets
        ' detail rows split the amount into separate body and tax columns.
        m_ZaiOutputStyle = (New ZaiOutputStyleDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID)

        '税計算順の項目値
        Dim blnZeibetsukeisanJuniKbn As Boolean
        '編集後の項目値
        If m_ZaiOutputStyle.M_ZaiOutputStyle(0).CheckListZeigakuGedanOutputKbn = "2" Then
            '表示しない
            blnZeibetsukeisanJuniKbn = True
        ElseIf m_ZaiOutputStyle.M_ZaiOutputStyle(0).CheckListZeigakuGedanOutputKbn = "1" Then
            '表示する
            blnZeibetsukeisanJuniKbn = False
        Else
            '（既存）該当の科目が財務処理情報の「会計処理の表示区分」においての仕分入力１行目を選択
            blnZeibetsukeisanJuniKbn = m_ZaiBasic.M_ZaiBasicInfo(0).ShiwakeFirstInputKbn
        End If


        ' "2" selects check-list mode, which searches only when both the input date and the input
        ' person are filled. Every other value runs the ordinary search with the stored
        ' conditions.
        If checkListInputData.CheckListKbn.Equals("2") Then
            'チェックリスト利用ありの場合
            If checkListInputData.ShiwakeInputDate <> DateTime.MinValue AndAlso
                checkListInputData.ShiwakeInputPersonID <> Nothing Then
                ' OutputKbn goes through CInt, so a value that is not numeric throws here before
                ' any report data exists.
                shiwakeData = ZaiFw2DenpyoSearchLogicInstance.ShiwakeSearchInputCheckListUse(userContext, CInt(checkListInputData.OutputKbn), checkListInputData.OutputMonthFrom, checkListInputData.OutputMonthTo, checkListInputData.SearchJyoken.KessanShiwakeKbn, checkListInputData.SearchJyoken.SortNumberKbn, checkListInputData.ShiwakeInputDate, checkListInputData.ShiwakeInputPersonID)
            End If
        Else
            '仕分検索
            shiwakeData = ZaiFw2DenpyoSearchLogicInstance.ShiwakeSearch(userContext, checkListInputData.SearchJyoken, False)

        End If


        '勘定科目集計
        ZaiFw2KamokuShukeiInfo = New ZaiFw2KamokuShukeiInfoData
        'チェックリストは金額CK等で4項目しか無いけれど添字として5で打っておきます
        ZaiFw2KamokuShukeiInfo = ZaiFw2DenpyoSearchLogicInstance.ShiwakeTsukibetsuTotal(
                                    userContext,
                                    0,
                                    checkListInputData.ShiteiKamoku1,
                                    checkListInputData.ShiteiKamoku2,
                                    checkListInputData.ShiteiKamoku3,
                                    checkListInputData.ShiteiKamoku4,
                                    checkListInputData.ShiteiKamoku5,
                                    0,
                                    0,
                                    shiwakeData,
                                    m_CustomerData,
                                    m_ZaiBasic,
                                    m_CustomerEarlyShohizeiData)

        Kikan = New Integer(5) {}
        KikanName = New String(5) {}

        '勘定科目内部ＩＤに該当する勘定科目データを取得
        ZaiFwKanjoKamoku = New ZaiFwKanjoKamokuLogic
        Kamoku = New ZaiKanjoKamokuData
        ' Each slot's internal ID is resolved to an account record, and row 0 supplies the code
        ' and display name. When the lookup returns Nothing, the slot keeps its defaults, and
        ' those defaults appear in its summary rows.
        Kamoku = ZaiFwKanjoKamoku.GetKamokuDataByNaibuID(userContext, checkListInputData.ShiteiKamoku1)

        If Kamoku Is Nothing = False Then
            dblShiteiKamokuCode1 = Kamoku.M_ZaiKanjoKamoku(0).KamokuCode
            dblShiteiKamokuCodeName1 = Kamoku.M_ZaiKanjoKamoku(0).HyojiName
        End If

        ' The same Kamoku variable is reused for all five lookups, so each Nothing check must come
        ' directly after its own lookup.
        Kamoku = ZaiFwKanjoKamoku.GetKamokuDataByNaibuID(userContext, checkListInputData.ShiteiKamoku2)

        If Kamoku Is Nothing = False Then
            dblShiteiKamokuCode2 = Kamoku.M_ZaiKanjoKamoku(0).KamokuCode
            dblShiteiKamokuCodeName2 = Kamoku.M_ZaiKanjoKamoku(0).HyojiName
        End If

        Kamoku = ZaiFwKanjoKamoku.GetKamokuDataByNaibuID(userContext, checkListInputData.ShiteiKamoku3)

        If Kamoku Is Nothing = False Then
            dblShiteiKamokuCode3 = Kamoku.M_ZaiKanjoKamoku(0).KamokuCode
            dblShiteiKamokuCodeName3 = Kamoku.M_ZaiKanjoKamoku(0).HyojiName
        End If

        Kamoku = ZaiFwKanjoKamoku.GetKamokuDataByNaibuID(userContext, checkListInputData.ShiteiKamoku4)

        If Kamoku Is Nothing = False Then
            dblShiteiKamokuCode4 = Kamoku.M_ZaiKanjoKamoku(0).KamokuCode
            dblShiteiKamokuCodeName4 = Kamoku.M_ZaiKanjoKamoku(0).HyojiName
        End If

        Kamoku = ZaiFwKanjoKamoku.GetKamokuDataByNaibuID(userContext, checkListInputData.ShiteiKamoku5)

        If Kamoku Is Nothing = False Then
            dblShiteiKamokuCode5 = Kamoku.M_ZaiKanjoKamoku(0).KamokuCode
            dblShiteiKamokuCodeName5 = Kamoku.M_ZaiKanjoKamoku(0).HyojiName
        End If

        Kamoku = Nothing

        ' Summary rows are derived from the monthly totals. Each entry in
        ' TsukibetsuKamokuBetsuShukeiDs gives either one all-accounts row or one row per
        ' designated slot.
        Dim ZaiTsukiKamokuSummaryDs As CZaiTsukiKamokuSummaryData = New CZaiTsukiKamokuSummaryData
        Dim ZaiTsukiKamokuSummary As CZaiTsukiKamokuSummaryData.C_ZaiTsukiKamokuSummaryRow
        Dim ZaiTsukibetsuKamokuBetsuShukei As CZaiTsukibetsuKamokuBetsuShukeiData.C_ZaiTsukibetsuKamokuBetsuShukeiRow

        ' KanriNo runs from 1 across every month and slot; it does not restart per month. Example:
        ' slots 1 and 3 designated with two monthly entries give four rows numbered 1 to 4, in the
        ' order month 1 slot 1, month 1 slot 3, month 2 slot 1, month 2 slot 3.
        Dim KanriNo As Integer = 1
        For j As Integer = 0 To ZaiFw2KamokuShukeiInfo.TsukibetsuKamokuBetsuShukeiDs.C_ZaiTsukibetsuKamokuBetsuShukei.Count - 1
            ' This row serves only the all-accounts case or slot 1. Slots 2 to 5 each create a
            ' fresh row before filling it, because a DataRow can be added to its table only once.
            ZaiTsukiKamokuSummary = ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.NewC_ZaiTsukiKamokuSummaryRow
            ZaiTsukibetsuKamokuBetsuShukei = ZaiFw2KamokuShukeiInfo.TsukibetsuKamokuBetsuShukeiDs.C_ZaiTsukibetsuKamokuBetsuShukei(j)

            '項目が全て○○の場合（全科目）
            If checkListInputData.ShiteiKamoku1 = 0 AndAlso _
                checkListInputData.ShiteiKamoku2 = 0 AndAlso _
                checkListInputData.ShiteiKamoku3 = 0 AndAlso _
                checkListInputData.ShiteiKamoku4 = 0 AndAlso _
                checkListInputData.ShiteiKamoku5 = 0 Then

                '合計部のみ
                ZaiTsukiKamokuSummary.KanriNo = KanriNo
                ' With no slot designated, each month gets one row holding only the counts, and
                ' the account columns are set to null.
                ZaiTsukiKamokuSummary.Tsukisu = ZaiTsukibetsuKamokuBetsuShukei.Tsukisu
                ZaiTsukiKamokuSummary.DenpyoCount = ZaiTsukibetsuKamokuBetsuShukei.DenpyoCount
                ZaiTsukiKamokuSummary.KariHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount
                ZaiTsukiKamokuSummary.KashiHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                ' The total sub-account count is the debit count plus the credit count; for
                ' example, 3 and 4 give 7.
                ZaiTsukiKamokuSummary.TotalHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount + _
                                                       ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                ' In this branch every slot is 0, so the stored KamokuNaibuID is 0.
                ZaiTsukiKamokuSummary.KamokuNaibuID = checkListInputData.ShiteiKamoku1

                ZaiTsukiKamokuSummary.SetKamokuCodeNull()
                ZaiTsukiKamokuSummary.SetKamokuNameNull()
                ZaiTsukiKamokuSummary.SetKamokuKariHasseiNull()
                ZaiTsukiKamokuSummary.SetKamokuKashiHasseiNull()
                ZaiTsukiKamokuSummary.SetKamokuSogokeiNull()

                ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.AddC_ZaiTsukiKamokuSummaryRow(ZaiTsukiKamokuSummary)

                KanriNo = KanriNo + 1

            Else

                ' Each nonzero slot adds a row with the month's counts plus that slot's debit,
                ' credit and total figures. Slots left at 0 are skipped, and the numbering stays
                ' contiguous.
                If checkListInputData.ShiteiKamoku1 <> 0 Then
                    '科目１集計-----------------------------------------------------------------------------
                    ZaiTsukiKamokuSummary.KanriNo = KanriNo
                    ZaiTsukiKamokuSummary.Tsukisu = ZaiTsukibetsuKamokuBetsuShukei.Tsukisu
                    ZaiTsukiKamokuSummary.DenpyoCount = ZaiTsukibetsuKamokuBetsuShukei.DenpyoCount
                    ZaiTsukiKamokuSummary.KariHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount
                    ZaiTsukiKamokuSummary.KashiHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.TotalHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount + _
                                                            ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.KamokuNaibuID = checkListInputData.ShiteiKamoku1

                    ' The code and name come from the slot-1 lookup above. The amounts come from
                    ' the Kamoku1 columns, so the slot index must match across the ID, the code,
                    ' the name and the amounts.
                    ZaiTsukiKamokuSummary.NKamokuCode = dblShiteiKamokuCode1
                    ZaiTsukiKamokuSummary.NKamokuName = dblShiteiKamokuCodeName1
                    ZaiTsukiKamokuSummary.NKamokuKariHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KariHassei
                    ZaiTsukiKamokuSummary.NKamokuKashiHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku1KashiHassei
                    ZaiTsukiKamokuSummary.NKamokuSogokei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku1Sogokei

                    ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.AddC_ZaiTsukiKamokuSummaryRow(ZaiTsukiKamokuSummary)

                    KanriNo = KanriNo + 1

                End If

                ' This block follows the slot-1 pattern, using slot 2's ID, its lookup results and
                ' the Kamoku2 amount columns.
                If checkListInputData.ShiteiKamoku2 <> 0 Then
                    '科目２集計-----------------------------------------------------------------------------
                    ZaiTsukiKamokuSummary = ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.NewC_ZaiTsukiKamokuSummaryRow
                    ZaiTsukiKamokuSummary.KanriNo = KanriNo
                    ZaiTsukiKamokuSummary.Tsukisu = ZaiTsukibetsuKamokuBetsuShukei.Tsukisu
                    ZaiTsukiKamokuSummary.DenpyoCount = ZaiTsukibetsuKamokuBetsuShukei.DenpyoCount
                    ZaiTsukiKamokuSummary.KariHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount
                    ZaiTsukiKamokuSummary.KashiHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.TotalHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount + _
                                                               ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.KamokuNaibuID = checkListInputData.ShiteiKamoku2

                    ZaiTsukiKamokuSummary.NKamokuCode = dblShiteiKamokuCode2
                    ZaiTsukiKamokuSummary.NKamokuName = dblShiteiKamokuCodeName2
                    ZaiTsukiKamokuSummary.NKamokuKariHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KariHassei
                    ZaiTsukiKamokuSummary.NKamokuKashiHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku2KashiHassei
                    ZaiTsukiKamokuSummary.NKamokuSogokei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku2Sogokei

                    ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.AddC_ZaiTsukiKamokuSummaryRow(ZaiTsukiKamokuSummary)

                    KanriNo = KanriNo + 1

                End If

                ' This block follows the slot-1 pattern with slot 3's values and the Kamoku3
                ' columns.
                If checkListInputData.ShiteiKamoku3 <> 0 Then
                    '科目３集計-----------------------------------------------------------------------------
                    ZaiTsukiKamokuSummary = ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.NewC_ZaiTsukiKamokuSummaryRow
                    ZaiTsukiKamokuSummary.KanriNo = KanriNo
                    ZaiTsukiKamokuSummary.Tsukisu = ZaiTsukibetsuKamokuBetsuShukei.Tsukisu
                    ZaiTsukiKamokuSummary.DenpyoCount = ZaiTsukibetsuKamokuBetsuShukei.DenpyoCount
                    ZaiTsukiKamokuSummary.KariHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount
                    ZaiTsukiKamokuSummary.KashiHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.TotalHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount + _
                                                           ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.KamokuNaibuID = checkListInputData.ShiteiKamoku3

                    ZaiTsukiKamokuSummary.NKamokuCode = dblShiteiKamokuCode3
                    ZaiTsukiKamokuSummary.NKamokuName = dblShiteiKamokuCodeName3
                    ZaiTsukiKamokuSummary.NKamokuKariHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KariHassei
                    ZaiTsukiKamokuSummary.NKamokuKashiHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku3KashiHassei
                    ZaiTsukiKamokuSummary.NKamokuSogokei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku3Sogokei

                    ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.AddC_ZaiTsukiKamokuSummaryRow(ZaiTsukiKamokuSummary)

                    KanriNo = KanriNo + 1
                End If

                ' This block follows the slot-1 pattern with slot 4's values and the Kamoku4
                ' columns.
                If checkListInputData.ShiteiKamoku4 <> 0 Then
                    '科目４集計-----------------------------------------------------------------------------
                    ZaiTsukiKamokuSummary = ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.NewC_ZaiTsukiKamokuSummaryRow

                    ZaiTsukiKamokuSummary.KanriNo = KanriNo
                    ZaiTsukiKamokuSummary.Tsukisu = ZaiTsukibetsuKamokuBetsuShukei.Tsukisu
                    ZaiTsukiKamokuSummary.DenpyoCount = ZaiTsukibetsuKamokuBetsuShukei.DenpyoCount
                    ZaiTsukiKamokuSummary.KariHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount
                    ZaiTsukiKamokuSummary.KashiHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.TotalHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount + _
                                                           ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.KamokuNaibuID = checkListInputData.ShiteiKamoku4

                    ZaiTsukiKamokuSummary.NKamokuCode = dblShiteiKamokuCode4
                    ZaiTsukiKamokuSummary.NKamokuName = dblShiteiKamokuCodeName4
                    ZaiTsukiKamokuSummary.NKamokuKariHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KariHassei
                    ZaiTsukiKamokuSummary.NKamokuKashiHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku4KashiHassei
                    ZaiTsukiKamokuSummary.NKamokuSogokei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku4Sogokei

                    ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.AddC_ZaiTsukiKamokuSummaryRow(ZaiTsukiKamokuSummary)

                    KanriNo = KanriNo + 1
                End If

                ' This block follows the slot-1 pattern with slot 5's values and the Kamoku5
                ' columns.
                If checkListInputData.ShiteiKamoku5 <> 0 Then
                    '科目５集計-----------------------------------------------------------------------------
                    ZaiTsukiKamokuSummary = ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.NewC_ZaiTsukiKamokuSummaryRow

                    ZaiTsukiKamokuSummary.KanriNo = KanriNo
                    ZaiTsukiKamokuSummary.Tsukisu = ZaiTsukibetsuKamokuBetsuShukei.Tsukisu
                    ZaiTsukiKamokuSummary.DenpyoCount = ZaiTsukibetsuKamokuBetsuShukei.DenpyoCount
                    ZaiTsukiKamokuSummary.KariHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount
                    ZaiTsukiKamokuSummary.KashiHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.TotalHojoCount = ZaiTsukibetsuKamokuBetsuShukei.KariHojoCount + _
                                                           ZaiTsukibetsuKamokuBetsuShukei.KashiHojoCount
                    ZaiTsukiKamokuSummary.KamokuNaibuID = checkListInputData.ShiteiKamoku5

                    ZaiTsukiKamokuSummary.NKamokuCode = dblShiteiKamokuCode5
                    ZaiTsukiKamokuSummary.NKamokuName = dblShiteiKamokuCodeName5
                    ZaiTsukiKamokuSummary.NKamokuKariHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KariHassei
                    ZaiTsukiKamokuSummary.NKamokuKashiHassei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku5KashiHassei
                    ZaiTsukiKamokuSummary.NKamokuSogokei = ZaiTsukibetsuKamokuBetsuShukei.Kamoku5Sogokei

                    ZaiTsukiKamokuSummaryDs.C_ZaiTsukiKamokuSummary.AddC_ZaiTsukiKamokuSummaryRow(ZaiTsukiKamokuSummary)

                    KanriNo = KanriNo + 1
                End If

            End If

            ZaiTsukibetsuKamokuBetsuShukei = Nothing
        Next

        ZaiFw2KamokuShukeiInfo = Nothing

        checkListOutputData = New CZaiCheckListOutputData
        Dim zaiTsukisuService As Fw.BusinessLogic.ZaiFwTsukisuCalcLogic = New Fw.BusinessLogic.ZaiFwTsukisuCalcLogic
        ' The month table is loaded once. For each journal row it is queried by that row's KiKbn
        ' and Tsukisu to find the month period.
        Dim zaiTsukiData As Fw.Data.CZaiTsukisuData = zaiTsukisuService.GetTsukiInfo(userContext, 1)

        ' The tax setting wraps the three datasets read at the start. For each voucher date it
        ' returns a ShohizeiInfo whose IsMenzei flag gates every tax column below.
        Dim shohizeiSetting As New ZaiShohizeiSetting(m_CustomerData, m_ZaiBasic, m_CustomerEarlyShohizeiData)

        '会計期間の指定を2008年4月からにする為にダミーの日付をいれる
        'でないと決算取引と通常取引が二重にセットされる
        firstDate = zaiTsukisuService.ConvertGappiToNengetsu(userContext, 1, 10, 11)

        dateUtil = New DateUtil

        ' Each searched journal row becomes exactly one detail row, in search order. Nothing is
        ' filtered out in this loop.
        For i As Integer = 0 To shiwakeData.C_ZaiShiwakeSearchKekkaInfo.Count - 1

            Dim dr As CZaiCheckListOutputData.C_ZaiCheckListOutputRow = checkListOutputData.C_ZaiCheckListOutput.NewC_ZaiCheckListOutputRow()
            Dim dataRows As DataRow()
            Dim shiwake As CZaiShiwakeSearchKekkaInfoData.C_ZaiShiwakeSearchKekkaInfoRow = shiwakeData.C_ZaiShiwakeSearchKekkaInfo(i)

            dr.SerialNumber = shiwake.SerialNumber

            '基準日付
            dr.KiKbn = shiwake.KiKbn
            dr.Tsukisu = shiwake.Tsukisu
            Dim Jyoken As String = "KiKbn = " & shiwake.KiKbn &
                    " AND Tsukisu = " & shiwake.Tsukisu
            ' The filter combines the row's KiKbn and Tsukisu. dataRows(0) is read without a
            ' check, so every journal row's period must exist in the month table.
            dataRows = zaiTsukiData.C_ZaiTsukisu.Select(Jyoken)
            ' The era, year and month come from the period's KikanTo end date, not the voucher
            ' date, so all rows of one period print the same heading date.
            era = dateUtil.ToJapaneseEra(CDate(dataRows(0)("KikanTo")))
            dr.DenpyoDateGGG = era.Era
            dr.DenpyoDateYY = era.Year
            dr.DenpyoDateMM = era.Month
            Jyoken = Nothing

            ' ActionKbn codes other than "0", "1" and "2" leave ActionKbnName unset.
            Select Case shiwake.ActionKbn
                Case "0" : dr.ActionKbnName = "追加"
                Case "1" : dr.ActionKbnName = "訂正"
                Case "2" : dr.ActionKbnName = "削除"
            End Select



            ' The month uses the custom format ##, so it has no leading zero, and the day is
            ' right-aligned to width 2. March 5 gives "3. 5" and December 25 gives "12.25".
            dr.NDenpyoDate = String.Format("{0:##}.{1,2}", shiwake.DenpyoDate.Month, shiwake.DenpyoDate.Day)

            '入力順
            dr.NInputSortNumber = shiwake.NInputSortNumber
            '伝票Ｎｏ
            dr.NDenpyoNumber = shiwake.NDenpyoNumber

            '借方
            If shiwake.KariHojoShiyoKbn = True Then
                ' With sub-accounts in use, the debit account goes to the KamokuCode/KamokuName
                ' pair. Otherwise it goes to the Code1/Name1 pair. The sub-account code and name
                ' are filled in both branches.
                dr.NKariKamokuCode = shiwake.NKariKamokuCode

                '表示名前後にスペース対応
                dr.NKariKamokuName = Replace(Trim(shiwake.KariHyojiName), " ", "")

                dr.NKariHojoCode = shiwake.NKariHojoCode

                '表示名前後にスペース対応
                dr.NKariHojoName = Replace(Trim(shiwake.KariHojoHyojiName), " ", "")

                dr.IsKariKamokuCode1Null()
                dr.IsKariKamokuName1Null()
            Else
                dr.IsKariKamokuCodeNull()
                dr.IsKariKamokuNameNull()

                dr.NKariKamokuCode1 = shiwake.NKariKamokuCode
                ' Trim removes the outer spaces, and Replace then deletes every remaining
                ' half-width space inside the name, so "A B " becomes "AB".
                dr.NKariKamokuName1 = Replace(Trim(shiwake.KariHyojiName), " ", "")

                dr.NKariHojoCode = shiwake.NKariHojoCode
                dr.NKariHojoName = Replace(Trim(shiwake.KariHojoHyojiName), " ", "")
            End If

            '貸方
            If shiwake.KashiHojoShiyoKbn = True Then
                ' The credit side mirrors the debit logic, keyed on KashiHojoShiyoKbn and using
                ' the Kashi columns.
                dr.NKashiKamokuCode = shiwake.NKashiKamokuCode
                dr.NKashiKamokuName = Replace(Trim(shiwake.KashiHyojiName), " ", "")
                dr.NKashiHojoCode = shiwake.NKashiHojoCode

                '表示名前後にスペース対応
                dr.NKashiHojoName = Replace(Trim(shiwake.KashiHojoHyojiName), " ", "")

                dr.IsKashiKamokuCode1Null()
                dr.IsKashiKamokuName1Null()

            Else
                dr.IsKashiKamokuCodeNull()
                dr.IsKashiKamokuNameNull()

                dr.NKashiKamokuCode1 = shiwake.NKashiKamokuCode
                dr.NKashiKamokuName1 = Replace(Trim(shiwake.KashiHyojiName), " ", "")
                dr.NKashiHojoCode = shiwake.NKashiHojoCode
                dr.NKashiHojoName = Replace(Trim(shiwake.KashiHojoHyojiName), " ", "")
            End If


            ' Department codes are copied unconditionally for both sides.
            dr.NKariBumonCode = shiwake.NKariBumonCode
            dr.NKashiBumonCode = shiwake.NKashiBumonCode

            '税率設定処理を一つにまとめる

            Dim shohizeiInfo As ZaiShohizeiSetting.ShohizeiInfo
            ' Tax status is looked up for each row by its own voucher date rather than once for
            ' the whole run.
            shohizeiInfo = shohizeiSetting.GetShohizeiSetting(shiwake.DenpyoDate)

            '----------------------------------------------------
            '借方消費税情報設定
            If shohizeiInfo.IsMenzei OrElse shiwake.KariKazeiYukoKbn = False Then
                ' When the client is exempt or the debit taxation flag is off, the input-kind
                ' name, rate and rate name are all null. Otherwise output style "0" takes
                ' KariInputKbnName3 and any other style takes KariInputKbnName2.
                dr.SetKariInputKbnNameNull()
                dr.SetKariZeiritsuNull()
                dr.SetKariZeiritsuNameNull()
            Else
                If shiwake.KariKazeiYukoKbn = True Then
                    '報告形式区分[0:本体金額表示]
                    If checkListInputData.OutputYoshikiKbn.Equals("0") Then
                        dr.NKariInputKbnName = shiwake.KariInputKbnName3
                    Else
                        dr.NKariInputKbnName = shiwake.KariInputKbnName2
                    End If
                    dr.NKariZeiritsu = shiwake.NKariZeiritsu
                    dr.NKariZeiritsuName = shiwake.NKariZeiritsuName
                End If
            End If

            ' The debit taxation kind depends only on exemption, not on KariKazeiYukoKbn, so it
            ' can print even when the input kind and rate are null.
            If shohizeiInfo.IsMenzei Then
                dr.SetKariKazeiKbnNull()
            Else
                dr.NKariKazeiKbn = shiwake.NKariKazeiKbn
            End If

            ' For billing-kind names the pairing is the other way round: style "0" takes
            ' KariSeikyuKbnName and other styles take KariSeikyuKbnName3. Keep both pairings
            ' straight when changing styles.
            If shohizeiInfo.IsMenzei OrElse shiwake.KariSeikyuYukoKbn = False Then
                dr.SetKariSeikyuKbnNameNull()
            Else
                If shiwake.KariSeikyuYukoKbn = True Then
                    '報告形式区分[0:本体金額表示]
                    If checkListInputData.OutputYoshikiKbn.Equals("0") Then
                        dr.NKariSeikyuKbnName = shiwake.KariSeikyuKbnName
                    Else
                        dr.NKariSeikyuKbnName = shiwake.KariSeikyuKbnName3
                    End If
                End If
            End If
            '----------------------------------------------------
            '貸方消費税情報設定

            If shohizeiInfo.IsMenzei OrElse shiwake.KashiKazeiYukoKbn = False Then
                ' The credit tax columns follow the same rules as the debit block, using the Kashi
                ' flags and names.
                dr.SetKashiInputKbnNameNull()
                dr.SetKashiZeiritsuNull()
                dr.SetKashiZeiritsuNameNull()
            Else
                If shiwake.KashiKazeiYukoKbn = True Then
                    '報告形式区分[0:本体金額表示]
                    If checkListInputData.OutputYoshikiKbn.Equals("0") Then
                        dr.NKashiInputKbnName = shiwake.KashiInputKbnName3
                    Else
                        dr.NKashiInputKbnName = shiwake.KashiInputKbnName2
                    End If
                    dr.NKashiZeiritsu = shiwake.NKashiZeiritsu
                    dr.NKashiZeiritsuName = shiwake.NKashiZeiritsuName
                End If
            End If

            If shohizeiInfo.IsMenzei Then
                dr.SetKashiKazeiKbnNull()
            Else
                dr.NKashiKazeiKbn = shiwake.NKashiKazeiKbn
            End If

            If shohizeiInfo.IsMenzei OrElse shiwake.KashiSeikyuYukoKbn = False Then
                dr.SetKashiSeikyuKbnNameNull()
            Else
                If shiwake.KashiSeikyuYukoKbn = True Then
                    '報告形式区分[0:本体金額表示]
                    If checkListInputData.OutputYoshikiKbn.Equals("0") Then
                        dr.NKashiSeikyuKbnName = shiwake.KashiSeikyuKbnName
                    Else
                        dr.NKashiSeikyuKbnName = shiwake.KashiSeikyuKbnName3
                    End If
                End If
            End If

            ' The billing-kind list is fetched per row for its voucher date and the two keikasochi
            ' settings. A debit or credit code with no match in the list yields an empty
            ' ControlKbn, which equals none of the "1", "2" or "3" values tested below.
            Dim seikyuKbnList = New ZaiFwSeikyuKbnLogic().GetSeikyuKbn(userContext, shiwake.DenpyoDate, m_ZaiBasic.M_ZaiBasicInfo(0).UseKeikasochiOutSide, m_ZaiBasic.M_ZaiBasicInfo(0).UseKeikasochiKimatsu)
            Dim DebitSeikyuKbn = seikyuKbnList.FirstOrDefault(Function(x) x.SeikyuKbn = shiwake.KariSeikyuKbn)
            Dim CreditSeikyuKbn = seikyuKbnList.FirstOrDefault(Function(x) x.SeikyuKbn = shiwake.KashiSeikyuKbn)
            Dim sDebitSeikyuKbn As String = If(DebitSeikyuKbn Is Nothing, "", DebitSeikyuKbn.ControlKbn)
            Dim sCreditSeikyuKbn As String = If(CreditSeikyuKbn Is Nothing, "", CreditSeikyuKbn.ControlKbn)

            '未収計算区分の項目値
            Dim intUkeShohizeiKeisanKbn As Decimal? = Nothing

            ' intUkeShohizeiKeisanKbn ends up as the tax amount to print beside the body amount,
            ' or Nothing to print the amount alone. It stays Nothing whenever the display flag is
            ' False or the client is exempt on this date.
            If Not blnZeibetsukeisanJuniKbn Then
                '未収を加算する
                intUkeShohizeiKeisanKbn = Nothing
            ElseIf shohizeiInfo.IsMenzei Then
                intUkeShohizeiKeisanKbn = Nothing
            Else
                ' The input-kind "2" case is checked first, so a row with "2" on one side and "1"
                ' on the other takes this branch. AndAlso binds tighter than OrElse, so the debit
                ' side is used when the debit control is "2", or when the credit control is not
                ' "2" and the debit input kind is not "0". Example: debit input "0", credit input
                ' "2" and both controls empty give the credit side's sum.
                If shiwake.KariInputKbn = "2" OrElse shiwake.KashiInputKbn = "2" Then
                    If sDebitSeikyuKbn = "2" OrElse sCreditSeikyuKbn <> "2" AndAlso shiwake.KariInputKbn <> "0" Then
                        intUkeShohizeiKeisanKbn = shiwake.KariKariBaraiShohizei + shiwake.KariKariUkeShohizei
                    Else
                        intUkeShohizeiKeisanKbn = shiwake.KashiKariBaraiShohizei + shiwake.KashiKariUkeShohizei
                    End If
                ElseIf shiwake.KariInputKbn = "1" OrElse shiwake.KashiInputKbn = "1" Then
                    ' For input kind "1", a side whose control is "2" wins, and the debit side is
                    ' checked first. Otherwise a value is set only when IsZeigakuDenpyoOmit is
                    ' True, taking the side whose input kind is "1". If neither applies, the value
                    ' stays Nothing.
                    If sDebitSeikyuKbn = "2" Then
                        intUkeShohizeiKeisanKbn = shiwake.KariKariBaraiShohizei + shiwake.KariKariUkeShohizei
                    ElseIf sCreditSeikyuKbn = "2" Then
                        intUkeShohizeiKeisanKbn = shiwake.KashiKariBaraiShohizei + shiwake.KashiKariUkeShohizei
                    Else
                        If shiwake.IsZeigakuDenpyoOmit Then
                            If shiwake.KariInputKbn = "1" Then
                                intUkeShohizeiKeisanKbn = shiwake.KariKariBaraiShohizei + shiwake.KariKariUkeShohizei
                            Else
                                intUkeShohizeiKeisanKbn = shiwake.KashiKariBaraiShohizei + shiwake.KashiKariUkeShohizei
                            End If
                        End If
                    End If
                Else
                    intUkeShohizeiKeisanKbn = Nothing
                End If
            End If

            '金額（本体）、金額（消費税）印字区分
            If intUkeShohizeiKeisanKbn.HasValue Then
                ' With a tax value, the amount moves to NKingakuU, the tax goes to NShohizeigaku,
                ' and NKingaku is null. Without one, only NKingaku is filled. Each row therefore
                ' shows exactly one of the two layouts.
                dr.SetKingakuNull()
                dr.NKingakuU = shiwake.NKingaku
                dr.NShohizeigaku = intUkeShohizeiKeisanKbn
            Else
                dr.NKingaku = shiwake.NKingaku
                dr.SetKingakuUNull()
                dr.SetShohizeigakuNull()
            End If


            '摘要
            dr.NTekiyo = shiwake.NTekiyo

            '決算区分
            If shiwake.KessanKbn.Equals("0") Then
                ' KessanKbn "0" prints blank. Output style "0" prints the full word and other
                ' styles print a single-character abbreviation; the internal-transaction and
                ' delete marks below follow the same rule.
                dr.KessanKbnName = ""
            ElseIf checkListInputData.OutputYoshikiKbn.Equals("0") Then
                dr.KessanKbnName = "決算"
            Else
                dr.KessanKbnName = "決"
            End If

            '内部取引区分
            If shiwake.NaibuTorihikiKbn = False Then
                dr.NaibuTorihikiKbnName = ""
            Else
                If checkListInputData.OutputYoshikiKbn.Equals("0") Then
                    dr.NaibuTorihikiKbnName = "内部"
                Else
                    dr.NaibuTorihikiKbnName = "内"
                End If
            End If

            '付箋色区分
            Select Case shiwake.FusenColorKbn
                ' Colour codes other than "0" to "3" leave FusenColorKbnName unset.
                Case "0" : dr.FusenColorKbnName = "白"
                Case "1" : dr.FusenColorKbnName = "赤"
                Case "2" : dr.FusenColorKbnName = "黄"
                Case "3" : dr.FusenColorKbnName = "青"
            End Select

            '確認マーク
            If Not shiwake.KakuninMarkName.Trim().Equals(String.Empty) Then
                ' The blank test uses the trimmed name, but the untrimmed name is what gets
                ' wrapped, so "X" becomes "(X)" and an all-space name becomes empty.
                dr.KakuninMarkName = "(" & shiwake.KakuninMarkName & ")"
            Else
                dr.KakuninMarkName = String.Empty
            End If

            '削除区分
            If shiwake.DeleteKbn = False Then
                dr.DeleteKbnName = ""
            ElseIf checkListInputData.OutputYoshikiKbn.Equals("0") Then
                dr.DeleteKbnName = "削除"
            Else
                dr.DeleteKbnName = "削"
            End If

            '付箋テキスト
            dr.FusenText = shiwake.FusenText

            ' This check uses the journal row's own IsMenzei, not the date-based shohizeiInfo.
            ' Labels are collected in a fixed order: the special-case name if either control is
            ' "1", then the debit billing name for debit control "2" or "3", then the credit
            ' billing name likewise. They are joined with two spaces, so debit "1" and credit "2"
            ' give TokureiName, two spaces, then KashiSeikyuKbnName2. If no label is collected,
            ' InvoceAddName stays unset.
            If Not shiwake.IsMenzei Then
                Dim InvoceAddNameList As New List(Of String)
                If sDebitSeikyuKbn = "1" OrElse sCreditSeikyuKbn = "1" Then
                    InvoceAddNameList.Add(shiwake.TokureiName)
                End If
                If sDebitSeikyuKbn = "2" OrElse sDebitSeikyuKbn = "3" Then
                    InvoceAddNameList.Add(shiwake.KariSeikyuKbnName2)
                End If
                If sCreditSeikyuKbn = "2" OrElse sCreditSeikyuKbn = "3" Then
                    InvoceAddNameList.Add(shiwake.KashiSeikyuKbnName2)
                End If
                If InvoceAddNameList.Count <> 0 Then
                    dr.InvoceAddName = String.Join(Space(2), InvoceAddNameList.ToArray)
                End If
            End If

            ' The row is added only after every column has been set, so the table never holds a
            ' half-filled row.
            checkListOutputData.C_ZaiCheckListOutput.AddC_ZaiCheckListOutputRow(dr)
            shiwake = Nothing

        Next

        ' The source datasets are disposed only now, after the totals, the tax setting and the
        ' detail loop have finished with them. m_ZaiOutputStyle is not disposed because the result
        ' returns it.
        shiwakeData.Dispose()
        zaiTsukiData.Dispose()
        m_CustomerData.Dispose()
        If m_CustomerEarlyShohizeiData IsNot Nothing Then m_CustomerEarlyShohizeiData.Dispose()
        m_ZaiBasic.Dispose()

        Dim reportData As ZaiSwCheckListOutputResultData = New ZaiSwCheckListOutputResultData

        '帳票データの作成
        If checkListOutputData.C_ZaiCheckListOutput.Count >= 1 Then
            ' OutputDataFlag reflects only the detail rows; summary rows do not count toward it.
            reportData.OutputDataFlag = True

        Else
            reportData.OutputDataFlag = False
        End If

        reportData.OutputStyleDs = m_ZaiOutputStyle
        reportData.CheckListOutputDs = checkListOutputData
        reportData.TsukiKamokuSummaryDs = ZaiTsukiKamokuSummaryDs
        '月毎出力範囲指定
        reportData.MonthKaiPage = checkListInputData.MonthKaiPage

        reportData.CheckListKbn = checkListInputData.CheckListKbn

        ' The input date is converted in both modes, reusing the same DateUtil instance that
        ' produced the month heading dates.
        era = dateUtil.ToJapaneseEra(checkListInputData.ShiwakeInputDate)
        reportData.ShiwakeInputDataEra = era.Era
        reportData.ShiwakeInputDataYear = era.Year
        reportData.ShiwakeInputDataMonth = era.Month
        reportData.ShiwakeInputDataDay = era.Day
        reportData.ShiwakeInputPersonName = checkListInputData.ShiwakeInputPersonName


        Return reportData
    End Function


#End Region

End Class
