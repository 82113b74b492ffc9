' Builds the data for a monthly trend report of balance and profit-and-loss figures in twelve
' month columns, together with prior-period, budget and five-period summary tables.
' CreateReportData loads the masters, the balances for periods 1 to 5 and the period-1 budgets,
' and then calls SetTitleData first. The month count SetTitleData stores in Tsukisu names the
' column that ranks detail accounts and decides how closing column 13 is treated.
' MakeTaishakuSonekiData fills the current, prior and budget tables from the layout lists of
' GetTaishakuRowData and GetSonekiRowData, and MakeAverageData fills the per-period summary
' tables. Each step receives the one shared result object, writes its tables onto it and returns
' it, and ConvertGannen formats every era date string.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 貸借・損益推移表出力クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKsTaishakuSonekiSuiihyoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' 段数定数（期区分）
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum KiKbnGoki
        ''' <summary>
        ''' Toki is fixed at 1, so the following members take 2 to 5 in order, the same 1-to-5 range
        ''' as the period indexes used to fill the balance arrays and the KiKbn values
        ''' MakeAverageData writes.
        ''' </summary>
        Toki = 1        '当期
        Zenki           '前期
        ZenZenki        '前々期
        Sankimae        '3期前
        Yonkimae        '4期前
    End Enum

#Region "実行メソッド"
    ''' <summary>
    ''' データの作成を行います。(実行)
    ''' </summary>
    ''' <param name="userContext">ユーザコンテキストデータ</param>
    ''' <returns>処理結果データ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(userContext As UserContextData, toTsuki As Integer, kessanKbn As String, createDateEra As String, createDateYear As Integer, createDateMonth As Integer, createDateDay As Integer) _
         As ZaiKsTaishakuSonekiSuiihyoResultData
        ' Layout list for the balance part; each entry becomes one total row, one blank row or a
        ' block of detail rows in MakeTaishakuSonekiData.
        Dim settingDataList As List(Of SettingDataInfo)
        ' Layout list for the profit-and-loss part, read the same way as the balance list.
        Dim settingSonekiDataList As List(Of SettingDataInfo)
        ' The single result object passed through SetTitleData, both MakeTaishakuSonekiData calls
        ' and both MakeAverageData calls; each writes its own properties and returns the same
        ' instance, so no call overwrites another's tables.
        Dim resuts As ZaiKsTaishakuSonekiSuiihyoResultData = New ZaiKsTaishakuSonekiSuiihyoResultData
        '出力帳票スタイル情報を取得します.
        resuts.OutputStyleDs = (New ZaiOutputStyleDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        '共通部　基本情報モデル
        resuts.zaiBasicInfoData = (New ZaiBasicInfoDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        '勘定科目
        Dim kamokuData As ZaiKanjoKamokuData = (New ZaiKanjoKamokuDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        '要素識別
        Dim yosoShikibetsuData As ZaiYosoShikibetsuData = (New ZaiYosoShikibetsuDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' One balance logic instance serves all ten lookups below and is released as soon as the
        ' loop ends.
        Dim zandakaDataLogic As ZaiFw2ZandakaLogic = New ZaiFw2ZandakaLogic
        ' Declared with upper bound 6, but only indexes 1 to 5 are filled. Index 1 is the current
        ' period and index 2 the prior one; MakeAverageData reads up to index 5, and indexes 0 and
        ' 6 stay Nothing.
        Dim zandakaData(6) As CZaiKamokuZandakaData
        ' Total-account balances use the same period indexes as the account balances, so
        ' gokeiZandakaData(i) and zandakaData(i) describe the same period.
        Dim gokeiZandakaData(6) As CZaiGokeiKamokuZandakaData
        ' All five periods are loaded up front because MakeAverageData writes one row per period 1
        ' to 5, while MakeTaishakuSonekiData reads only indexes 1 and 2.
        For i As Integer = 1 To 5
            zandakaData(i) = zandakaDataLogic.GetKamokuZandakaInfo(userContext, i, Nothing, Nothing, 0)    '照会科目残高情報取得
            gokeiZandakaData(i) = zandakaDataLogic.GetGokeiKamokuZandakaInfo(userContext, i) '合計科目残高情報取得
        Next
        zandakaDataLogic = Nothing

        ' Budgets are fetched for period 1 only; the budget table and the budget summary table are
        ' both built from these two sets and from nothing else.
        Dim ysDataLogic As ZaiMsYosanLogic = New ZaiMsYosanLogic
        Dim tougetsuYosanData As CZaiKamokuYosanData = ysDataLogic.GetKamokuYosanInfo(userContext, 1) '科目予算情報取得
        Dim tougetsuGokeiKamokuYosanData As CZaiGokeiKamokuYosanData = ysDataLogic.GetGokeiKamokuYosanInfo(userContext, 1) '合計科目予算情報取得
        ysDataLogic = Nothing
        ' Collects the internal IDs of accounts that are left out of every detail ranking: those
        ' whose element code equals that of an element row with KamokuKbn 0 and ID
        ' RangeUriageGenkaShiireIgai.
        Dim jogaiKamokuArr As ArrayList = New ArrayList()
        ' The element lookup may return several rows; the accounts of each are appended, so an ID
        ' may appear twice, which the not in() filter accepts.
        For Each targetRow As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow In yosoShikibetsuData.M_ZaiYosoShikibetsu.Select(String.Format("KamokuKbn=0 and YosoShikibetsuID='{0}'", "RangeUriageGenkaShiireIgai"))
            For Each kamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kamokuData.M_ZaiKanjoKamoku.Select(String.Format("YosoKbn='{0}'", targetRow.YosoKbn))
                jogaiKamokuArr.Add(kamokuRow.KamokuNaibuID.ToString())
            Next
        Next
        ' Joined into a comma list such as 101,205 that is pasted directly into the not in(...)
        ' filter in MakeTaishakuSonekiData.
        Dim jogaiKamoku As String = String.Join(",", CType(jogaiKamokuArr.ToArray(GetType(String)), String()))
        ' With nothing to exclude the filter would read not in(), an empty in-list; -1 keeps the
        ' list non-empty so the expression still parses.
        If jogaiKamoku.Equals(String.Empty) Then
            jogaiKamoku = "-1"
        End If
        '作成年月日（元年対応文字列）を設定する.
        resuts = SetTitleData(userContext, resuts, toTsuki)
        ' The creation date string is replaced only when at least one part was supplied; with an
        ' empty era and zero year, month and day, CreateDateStr keeps its existing value.
        If createDateEra <> "" OrElse createDateYear <> 0 OrElse createDateMonth <> 0 OrElse createDateDay <> 0 Then
            ' ConvertGannen blanks a zero month or day and prints year 1 as 元.
            resuts.CreateDateStr = ConvertGannen("{0} {1,2}年{2,2}月{3,2}日", createDateEra, createDateYear, createDateMonth, createDateDay)
        End If
        ' Column-name suffix shared by every column read below: kessanKbn 0 selects the plain
        ' columns, any other value the columns ending in KessanNashi.
        Dim kessanKbnStr As String = ""
        If kessanKbn = "0" Then
            kessanKbnStr = ""
        Else
            kessanKbnStr = "KessanNashi"
        End If

        ' Column used to filter and rank detail accounts, for example Zandaka5 when Tsukisu is 5
        ' and kessanKbn is 0, or Zandaka13KessanNashi in the closing month with another kessanKbn.
        ' The same balance column ranks the profit-and-loss detail accounts too.
        Dim zandakaConst As String = "Zandaka" & resuts.Tsukisu & kessanKbnStr
        '帳票設定を取得する
        settingDataList = GetTaishakuRowData(resuts.zaiBasicInfoData)
        settingSonekiDataList = GetSonekiRowData(resuts.zaiBasicInfoData)
        ' The balance pass gets Nothing for both budget sets because it builds no budget table;
        ' the profit-and-loss pass on the next line must get non-Nothing sets, since it looks rows
        ' up in them unconditionally.
        resuts = MakeTaishakuSonekiData(True, resuts, settingDataList, zandakaData, gokeiZandakaData, Nothing, Nothing, yosoShikibetsuData, zandakaConst, kessanKbnStr, jogaiKamoku)
        resuts = MakeTaishakuSonekiData(False, resuts, settingSonekiDataList, zandakaData, gokeiZandakaData, tougetsuYosanData, tougetsuGokeiKamokuYosanData, yosoShikibetsuData, zandakaConst, kessanKbnStr, jogaiKamoku)
        ' The summary passes work from kamokuData and the element master instead of the layout
        ' lists; True fills AverageTaishakuData, False fills AverageSonekiData and
        ' AverageYosanData.
        resuts = MakeAverageData(True, resuts, zandakaData, gokeiZandakaData, kamokuData, Nothing, Nothing, yosoShikibetsuData, kessanKbnStr)
        resuts = MakeAverageData(False, resuts, zandakaData, gokeiZandakaData, kamokuData, tougetsuYosanData, tougetsuGokeiKamokuYosanData, yosoShikibetsuData, kessanKbnStr)
        ' The flag is set only after all four passes have written their tables.
        resuts.OutputDataFlg = True
        '　後処理
        yosoShikibetsuData.Dispose()
        yosoShikibetsuData = Nothing
        kamokuData.Dispose()
        kamokuData = Nothing
        Return resuts
    End Function
#End Region
#Region "タイトルデータの作成"
    ''' <summary>
    ''' レポートデータにタイトルの情報を設定します。
    ''' </summary>
    ''' <param name="usercontext">ユーザーコンテキスト</param>
    ''' <param name="resultData">セットする結果データ</param>
    ''' <returns>作成された結果データ</returns>
    ''' <remarks></remarks>
    Public Function SetTitleData(usercontext As UserContextData, resultData As ZaiKsTaishakuSonekiSuiihyoResultData, toTsuki As Integer) As ZaiKsTaishakuSonekiSuiihyoResultData
        '事業年度情報
        Dim jigyoNendoInfo As ZaiFw2OutputJigyoNendoInfoData = (New ZaiFw2OutputCommonLogic).GetOutputJigyoNendo(usercontext, 1)

        ' Start and end of the fiscal year, each formatted as era, width-2 year, month and day.
        resultData.TitleNendoInfo.JigyoDataFrom = ConvertGannen("{0} {1,2}年{2,2}月{3,2}日", jigyoNendoInfo.FromJigyoNendoEra, jigyoNendoInfo.FromJigyoNendoYear, jigyoNendoInfo.FromJigyoNendoMonth, jigyoNendoInfo.FromJigyoNendoDay)
        resultData.TitleNendoInfo.JigyoDataTo = ConvertGannen("{0} {1,2}年{2,2}月{3,2}日", jigyoNendoInfo.ToJigyoNendoEra, jigyoNendoInfo.ToJigyoNendoYear, jigyoNendoInfo.ToJigyoNendoMonth, jigyoNendoInfo.ToJigyoNendoDay)

        ' Looks up the current-period month row whose Tsuki equals toTsuki; its Tsukisu is the
        ' month count that the header loop below orders by, with 13 used for the closing month.
        Dim toTsukiRows As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow() = DirectCast(jigyoNendoInfo.OutputTsukisuData.C_ZaiOutputTsukisu.Select(String.Format("KiKbn=1 AND Tsuki={0}", toTsuki)),
                                                      CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow())
        ' When no row matches, Tsukisu, TsukiBun and Genzai keep whatever values resultData
        ' already had, and all later steps use that Tsukisu.
        If Not toTsukiRows Is Nothing AndAlso toTsukiRows.Length > 0 Then
            resultData.Tsukisu = toTsukiRows(0).Tsukisu
            ' No day is passed for the month label, so the format's three placeholders are filled
            ' and the day argument, blanked as 0, is ignored.
            resultData.TitleNendoInfo.TsukiBun = ConvertGannen("{0} {1,2}年{2,2}月分", toTsukiRows(0).KikanToEra, toTsukiRows(0).KikanToYear, toTsukiRows(0).KikanToMonth)
            ' The as-of text uses the end date of the selected month's period.
            resultData.TitleNendoInfo.Genzai = ConvertGannen("{0} {1,2}年{2,2}月{3,2}日 現在", toTsukiRows(0).KikanToEra, toTsukiRows(0).KikanToYear, toTsukiRows(0).KikanToMonth, toTsukiRows(0).KikanToDay)
        End If

        ' A count of 13 is shown as the closing month; any other value, including one left
        ' unchanged because no row matched, is printed as the n-th month of the period.
        If (resultData.Tsukisu = 13) Then
            resultData.TitleNendoInfo.KonkiTsukime = "決算月"
        Else
            resultData.TitleNendoInfo.KonkiTsukime = String.Format("今期 {0,2}ヶ月目", resultData.Tsukisu)
        End If

        'ヘッダー年月を作成
        Dim hederYMArr As ArrayList = New ArrayList()
        ' Marks the first row of the ordered loop, which alone decides TokiFastTsukiDate.
        Dim isFirst As Boolean = True

        ' Fallback that stays in place only when the loop below finds no rows.
        resultData.TokiFastTsukiDate = #1/1/1900#
        ' Walks the current-period month rows in Tsukisu order, skipping the closing row 13, so
        ' HeaderYMData holds one entry per month column.
        For Each targetRow As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow In jigyoNendoInfo.OutputTsukisuData.C_ZaiOutputTsukisu.Select("KiKbn=1 and Tsukisu<>13", "Tsukisu ASC")
            If isFirst Then
                ' When the first month has no valid data, the earliest valid month is found
                ' instead and its end date is moved back to stand for month 1.
                If targetRow.YukoKbn = False Then
                    Dim nyuryokuTsuki1 As CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow
                    nyuryokuTsuki1 = CType(jigyoNendoInfo.OutputTsukisuData.C_ZaiOutputTsukisu.Select("KiKbn=1 and YukoKbn=1", "Tsukisu ASC")(0), CZaiOutputTsukisuData.C_ZaiOutputTsukisuRow)
                    ' Moves back by Tsukisu minus 1 months: a first valid row with Tsukisu 4 is
                    ' moved back 3 months.
                    resultData.TokiFastTsukiDate = DateAdd(DateInterval.Month, -nyuryokuTsuki1.Tsukisu + 1, nyuryokuTsuki1.KikanTo)
                Else
                    ' Otherwise the first month's own end date is used.
                    resultData.TokiFastTsukiDate = targetRow.KikanTo
                End If
                isFirst = False
            End If
            ' Months without valid data still add an empty entry, so each header stays at the
            ' index of its month column.
            If targetRow.YukoKbn = True Then
                '対象月より後の月は月名の後に*を付ける。
                hederYMArr.Add(ConvertGannen("{0} {1,2}年{2,2}月", targetRow.KikanToEra, targetRow.KikanToYear, targetRow.KikanToMonth) & If(targetRow.Tsukisu > resultData.Tsukisu, "*", ""))
            Else
                hederYMArr.Add(String.Empty)
            End If

        Next
        ' Converted to a String array whose length equals the number of non-closing month rows.
        resultData.HeaderYMData = CType(hederYMArr.ToArray(GetType(String)), String())
        jigyoNendoInfo = Nothing
        Return resultData
    End Function
#End Region
#Region "帳票データの作成"
    ''' <summary>
    ''' データの作成を行います。(実行)
    ''' </summary>
    ''' <param name="isTaishaku">資産・負債の残高フラグ</param>
    ''' <param name="resultData">セットする結果データ</param>
    ''' <returns>作成された結果データ</returns>
    ''' <remarks></remarks>
    Private Function MakeTaishakuSonekiData(isTaishaku As Boolean,
                                            resultData As ZaiKsTaishakuSonekiSuiihyoResultData,
                                            settingData As List(Of SettingDataInfo),
                                            zandakaData() As CZaiKamokuZandakaData,
                                            gokeiZandakaData() As CZaiGokeiKamokuZandakaData,
                                            yosanKamokuData As CZaiKamokuYosanData,
                                            yosanGokeiData As CZaiGokeiKamokuYosanData,
                                            yosoShikibetsuData As ZaiYosoShikibetsuData,
                                            checkTargetFieldName As String,
                                            kessanKbnstr As String,
                                            jogaiKamoku As String) As ZaiKsTaishakuSonekiSuiihyoResultData

        ' Current-period table; receives one row per total or separator entry and one row per
        ' detail slot.
        Dim targetDataTable As CZaiTaishakuSonekiSuiihyoData = New CZaiTaishakuSonekiSuiihyoData
        ' Budget table; it is created only in the profit-and-loss pass and stays Nothing, never
        ' touched, in the balance pass.
        Dim targetYosanDataTable As CZaiTaishakuSonekiSuiihyoData
        ' Despite its name, this table receives the prior-period figures from index 2 and ends up
        ' as ZenkiTaishakuData or ZenkiSonekiData.
        Dim targetAverageDataTable As CZaiTaishakuSonekiSuiihyoData = New CZaiTaishakuSonekiSuiihyoData

        ' Column prefix combined with a month number and kessanKbnstr to form each column name
        ' read below.
        Dim targetFieldName As String
        ' Row number shared by all three tables, so rows for the same layout slot carry the same
        ' No in the current, prior and budget tables.
        Dim addNumber As Integer
        targetYosanDataTable = Nothing
        ' hasKessanTsuki means column 13 is added into month column 12; it is set only in the
        ' profit-and-loss pass when Tsukisu is 13.
        Dim hasKessanTsuki As Boolean = False
        ' hasKessanTsukiYosan, whatever its name suggests, means column 13 replaces month column
        ' 12; it is set only in the balance pass when Tsukisu is 13.
        Dim hasKessanTsukiYosan As Boolean = False
        If isTaishaku Then
            ' Balance pass: in the closing month the figure shown for month 12 is read from column
            ' 13 instead of column 12.
            targetFieldName = "Zandaka"
            If resultData.Tsukisu = 13 Then
                hasKessanTsukiYosan = True
            End If
        Else
            ' Profit-and-loss pass: in the closing month the column-13 amount is added to month
            ' 12, so with 500 in column 12 and 80 in column 13, Kingaku12 shows 580.
            targetFieldName = "HasseiGaku"
            targetYosanDataTable = New CZaiTaishakuSonekiSuiihyoData
            If resultData.Tsukisu = 13 Then
                hasKessanTsuki = True
            End If
        End If


        ' Numbering restarts at 1 for each pass.
        addNumber = 1
        ' Layout entries are processed in list order, which is the order of the rows in each
        ' table.
        For Each targetSettingRow As SettingDataInfo In settingData
            ' KamokuKbn 0 produces a block of exactly MeisaiCount rows taken from the largest
            ' individual accounts; slots that no account fills are padded with blank rows.
            If targetSettingRow.KamokuKbn = 0 Then
                ' Looks up the element code for this layout ID; only the first match is used.
                Dim targetYosoShikibetsus() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow = DirectCast(yosoShikibetsuData.M_ZaiYosoShikibetsu.Select(String.Format("KamokuKbn=0 and YosoShikibetsuID='{0}'", targetSettingRow.YosoShikibetsuID)), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())
                ' Counts the rows written for this block, so that the padding below stops exactly
                ' at MeisaiCount.
                Dim countList As Integer = 0

                ' Without an element row no accounts are read, and the whole block becomes blank
                ' rows.
                If targetYosoShikibetsus.Length <> 0 Then
                    ' Selects current-period accounts whose element code starts with the found
                    ' code, that are not in the excluded list and have a non-zero
                    ' checkTargetFieldName balance. They are ranked by that balance descending,
                    ' then by code text ascending, so balances of 300, 900 and 500 come out as
                    ' 900, 500, 300.
                    Dim targetZandakaDatas() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = DirectCast(zandakaData(1).C_ZaiKamokuZandaka.Select(String.Format("YosoKbn like '{0}%' and KamokuNaibuID not in({1}) and isnull({2},0)<>0", targetYosoShikibetsus(0).YosoKbn, jogaiKamoku, checkTargetFieldName), checkTargetFieldName & " DESC, KamokuCodeChar ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                    ' Takes the top MeisaiCount accounts, or all of them when fewer matched; a
                    ' MeisaiCount of 0 gives an upper bound of -1, and the loop does not run.
                    For j As Integer = 0 To Math.Min(targetSettingRow.MeisaiCount - 1, targetZandakaDatas.Length - 1)
                        Dim targetZandaka As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = targetZandakaDatas(j)
                        Dim targetDataRow As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow
                        ' Amounts start at 0 (isKingakuNothing is False) and all twelve are
                        ' overwritten below.
                        targetDataRow = NewTaiSonDataRow(targetDataTable, addNumber, targetSettingRow, targetZandaka.KamokuCode, targetZandaka.KamokuHyojiName, False)
                        For kai As Integer = 1 To 12
                            ' The column name joins field, month and suffix, such as
                            ' Zandaka7KessanNashi. At month 12 in the closing month, the balance
                            ' pass reads column 13 instead and the profit-and-loss pass adds
                            ' column 13 to column 12; every read goes through NDec.
                            targetDataRow("Kingaku" & kai) = NullReplace.NDec(targetZandaka(targetFieldName & If(hasKessanTsukiYosan AndAlso kai = 12, 13, kai) & kessanKbnstr)) + If(hasKessanTsuki AndAlso kai = 12, NullReplace.NDec(targetZandaka(targetFieldName & 13 & kessanKbnstr)), 0)
                        Next
                        ' The row is added only after all twelve amounts are set.
                        targetDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataRow)

                        'ここから前期資産負債の残高を取得
                        countList = countList + 1
                        ' The prior-period row is matched by internal account ID, not by rank, so
                        ' it shows last period's figures for the account that holds this slot now.
                        Dim targetZenZandakaDatas() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = DirectCast(zandakaData(2).C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID={0}", targetZandakaDatas(j).KamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                        ' When the account has no prior-period row, no prior row is added under
                        ' this No.
                        If targetZenZandakaDatas.Length <> 0 Then
                            Dim targetZenZandakaData As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = targetZenZandakaDatas(0)
                            targetDataRow = NewTaiSonDataRow(targetAverageDataTable, addNumber, targetSettingRow, targetZenZandakaData.KamokuCode, targetZenZandakaData.KamokuHyojiName, False)
                            For kai As Integer = 1 To 12
                                ' For the prior period, the balance pass always reads column 13 at
                                ' month 12, whatever the current month; the profit-and-loss pass
                                ' adds column 13 only when the current Tsukisu is 13.
                                targetDataRow("Kingaku" & kai) = NullReplace.NDec(targetZenZandakaData(targetFieldName & If(isTaishaku AndAlso kai = 12, 13, kai) & kessanKbnstr)) + If(hasKessanTsuki AndAlso kai = 12, NullReplace.NDec(targetZenZandakaData(targetFieldName & 13 & kessanKbnstr)), 0)
                            Next
                            targetAverageDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataRow)
                        End If
                        ' Budget rows exist only in the profit-and-loss pass, and yosanKamokuData
                        ' must not be Nothing here.
                        If isTaishaku = False Then
                            '予算
                            Dim targetYosanData As CZaiKamokuYosanData.C_ZaiKamokuYosanRow = CType(yosanKamokuData.C_ZaiKamokuYosan.FindByKamokuNaibuID(targetZandaka.KamokuNaibuID), CZaiKamokuYosanData.C_ZaiKamokuYosanRow)
                            ' An account without a budget still gets a budget row with zero
                            ' amounts and the balance row's code and name, so every filled detail
                            ' slot has a budget row.
                            If targetYosanData Is Nothing Then
                                targetDataRow = NewTaiSonDataRow(targetYosanDataTable, addNumber, targetSettingRow, targetZandaka.KamokuCode, targetZandaka.KamokuHyojiName, False)
                            Else
                                ' With a budget, the code and name come from the budget row, and
                                ' YosanGaku1 to 12 fill the months with no closing-month
                                ' adjustment.
                                targetDataRow = NewTaiSonDataRow(targetYosanDataTable, addNumber, targetSettingRow, targetYosanData.KamokuCode, targetYosanData.HyojiName, False)
                                For kai As Integer = 1 To 12
                                    targetDataRow("Kingaku" & kai) = NullReplace.NDec(targetYosanData("YosanGaku" & kai))
                                Next
                            End If
                            targetYosanDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataRow)
                        End If
                        ' Advanced once per detail slot, after the rows in every table have used
                        ' the same value.
                        addNumber = addNumber + 1
                    Next

                End If
                ' Padding: with MeisaiCount 3 and one matching account, two blank rows are added
                ' to each table.
                If countList < targetSettingRow.MeisaiCount Then
                    For i As Integer = countList To targetSettingRow.MeisaiCount - 1
                        Dim targetDataRow As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow
                        ' Padding rows carry code 0, an empty name and DBNull amounts, unlike the
                        ' zero-filled rows above.
                        targetDataRow = NewTaiSonDataRow(targetDataTable, addNumber, targetSettingRow, 0, String.Empty, True)
                        targetDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataRow)
                        countList = countList + 1

                        Dim targetDataRowZen As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow
                        ' The prior table always gets its padding row here, although in the filled
                        ' branch its row depended on a prior-period match.
                        targetDataRowZen = NewTaiSonDataRow(targetAverageDataTable, addNumber, targetSettingRow, 0, String.Empty, True)
                        targetAverageDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataRowZen)
                        ' Padding budget rows are written only in the profit-and-loss pass, where
                        ' the budget table exists.
                        If isTaishaku = False Then
                            Dim targetDataRowYosan As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow
                            targetDataRowYosan = NewTaiSonDataRow(targetYosanDataTable, addNumber, targetSettingRow, 0, String.Empty, True)
                            targetYosanDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataRowYosan)
                        End If
                        ' Each padding slot takes its own No, just as a filled slot does.
                        addNumber = addNumber + 1

                    Next
                End If

            ElseIf targetSettingRow.KamokuKbn = 1 Then
                ' KamokuKbn 1 produces one total row per table, summed over every total account
                ' whose element code starts with an element code under this layout ID.
                Dim targetDataRow As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow
                Dim targetDataRowZen As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow
                Dim targetDataYosanRow As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow
                ' The rows start with zero amounts and an empty name; the empty HyojiName is the
                ' sign below that the code and name are not filled yet.
                targetDataRow = NewTaiSonDataRow(targetDataTable, addNumber, targetSettingRow, 0, String.Empty, False)
                targetDataRowZen = NewTaiSonDataRow(targetAverageDataTable, addNumber, targetSettingRow, 0, String.Empty, False)
                ' The budget total row is created only in the profit-and-loss pass; in the balance
                ' pass the variable is never used.
                If isTaishaku = False Then
                    targetDataYosanRow = NewTaiSonDataRow(targetYosanDataTable, addNumber, targetSettingRow, 0, String.Empty, False)
                End If
                '貸借区分条件の値を初期化
                Dim tokuteiKariKashiKbn As String = String.Empty
                ' Several element rows may share one layout ID, and each one contributes its
                ' matching total accounts.
                Dim targetYosoShikibetsus As DataRow() = yosoShikibetsuData.M_ZaiYosoShikibetsu.Select(String.Format("KamokuKbn=1 and YosoShikibetsuID='{0}'", targetSettingRow.YosoShikibetsuID))
                For Each targetYosoShikibetsu As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow In targetYosoShikibetsus
                    'YosoKbnが前方一致する合計科目すべてをループ。
                    Dim targetZandakas As DataRow() = gokeiZandakaData(1).C_ZaiGokeiKamokuZandaka.Select(String.Format("YosoKbn like '{0}%'", targetYosoShikibetsu.YosoKbn))
                    For Each targetGokeiZandaka As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow In targetZandakas
                        ' The code and name come from the first total account found, and
                        ' ShiteiName overrides the name when it is set. Entries built without
                        ' ShiteiName hold Nothing, which VB's = treats as equal to String.Empty,
                        ' so they use the account's name.
                        If targetDataRow.HyojiName = String.Empty Then
                            targetDataRow.KamokuCode = targetGokeiZandaka.GokeiCode
                            If targetSettingRow.ShiteiName = String.Empty Then
                                targetDataRow.HyojiName = targetGokeiZandaka.GokeiHyojiName.Replace(" ", "")
                            Else
                                targetDataRow.HyojiName = targetSettingRow.ShiteiName.Replace(" ", "")
                            End If
                        End If
                        '貸借区分条件の値を設定
                        If tokuteiKariKashiKbn = String.Empty Then
                            ' The debit/credit kind of the first total account becomes the
                            ' reference sign for the whole row, across all element rows of this
                            ' layout ID.
                            tokuteiKariKashiKbn = targetGokeiZandaka.KariKashiKbn
                        End If

                        For kai As Integer = 1 To 12
                            ' Each total account adds its month amount with sign +1 when its
                            ' KariKashiKbn equals the reference and -1 otherwise, so a first
                            ' account of 1,000 and a second of the other kind with 300 give 700.
                            ' Month 12 follows the same closing-month rule as the detail rows.
                            targetDataRow("Kingaku" & kai) = NullReplace.NDec(targetDataRow("Kingaku" & kai)) + (NullReplace.NDec(targetGokeiZandaka(targetFieldName & If(hasKessanTsukiYosan AndAlso kai = 12, 13, kai) & kessanKbnstr)) + If(hasKessanTsuki AndAlso kai = 12, NullReplace.NDec(targetGokeiZandaka(targetFieldName & 13 & kessanKbnstr)), 0)) * If(targetGokeiZandaka.KariKashiKbn.Equals(tokuteiKariKashiKbn), 1, -1)
                        Next

                        'ここから前期資産負債の残高を取得
                        Dim targetZenZandakas As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = gokeiZandakaData(2).C_ZaiGokeiKamokuZandaka.FindByGokeiNaibuID(targetGokeiZandaka.GokeiNaibuID)
                        ' A total account without a prior-period match adds nothing, and the prior
                        ' row is still added below with whatever was summed.
                        If Not targetZenZandakas Is Nothing Then '前期残高が見つかった場合
                            If targetDataRowZen.HyojiName = String.Empty Then
                                targetDataRowZen.KamokuCode = targetGokeiZandaka.GokeiCode
                                If targetSettingRow.ShiteiName = String.Empty Then
                                    targetDataRowZen.HyojiName = targetGokeiZandaka.GokeiHyojiName.Replace(" ", "")
                                Else
                                    targetDataRowZen.HyojiName = targetSettingRow.ShiteiName.Replace(" ", "")
                                End If
                            End If
                            For kai As Integer = 1 To 12
                                ' The sign still comes from the current-period account's
                                ' KariKashiKbn. Month 12 follows the prior-period rule: the
                                ' balance pass always reads column 13, and the profit-and-loss
                                ' pass adds column 13 only when Tsukisu is 13.
                                targetDataRowZen("Kingaku" & kai) = NullReplace.NDec(targetDataRowZen("Kingaku" & kai)) + (NullReplace.NDec(targetZenZandakas(targetFieldName & If(isTaishaku AndAlso kai = 12, 13, kai) & kessanKbnstr)) + If(hasKessanTsuki AndAlso kai = 12, NullReplace.NDec(targetZenZandakas(targetFieldName & 13 & kessanKbnstr)), 0)) * If(targetGokeiZandaka.KariKashiKbn.Equals(tokuteiKariKashiKbn), 1, -1)
                            Next
                        End If
                        If isTaishaku = False Then
                            '予算
                            Dim targetYosanGokeiData As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow = CType(yosanGokeiData.C_ZaiGokeiKamokuYosan.FindByGokeiNaibuID(targetGokeiZandaka.GokeiNaibuID), CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow)
                            ' The budget row takes its code and name from the current-period total
                            ' account, whether or not a budget row exists.
                            If targetDataYosanRow.HyojiName = String.Empty Then
                                targetDataYosanRow.KamokuCode = targetGokeiZandaka.GokeiCode
                                If targetSettingRow.ShiteiName = String.Empty Then
                                    targetDataYosanRow.HyojiName = targetGokeiZandaka.GokeiHyojiName.Replace(" ", "")
                                Else
                                    targetDataYosanRow.HyojiName = targetSettingRow.ShiteiName.Replace(" ", "")
                                End If
                            End If
                            ' Budget months are added with the same sign rule, using YosanGaku1 to
                            ' 12 without any closing-month adjustment.
                            If Not targetYosanGokeiData Is Nothing Then
                                For kai As Integer = 1 To 12
                                    targetDataYosanRow("Kingaku" & kai) = NullReplace.NDec(targetDataYosanRow("Kingaku" & kai)) + (NullReplace.NDec(targetYosanGokeiData("YosanGaku" & kai))) * If(targetGokeiZandaka.KariKashiKbn.Equals(tokuteiKariKashiKbn), 1, -1)
                                Next
                            End If
                        End If

                    Next

                Next
                ' Total rows are added after every contributing account has been summed; if
                ' nothing matched, they are added with zero amounts, code 0 and an empty name.
                targetDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataRow)
                targetAverageDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataRowZen)
                If isTaishaku = False Then
                    targetYosanDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataYosanRow)
                End If
                addNumber = addNumber + 1
            Else
                ' Any other KamokuKbn (the layouts use 9) gives one blank separator row in the
                ' current table only. The prior and budget tables get no row, yet addNumber still
                ' advances, so their No values skip it.
                Dim targetDataRow As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow
                targetDataRow = NewTaiSonDataRow(targetDataTable, addNumber, targetSettingRow, 0, String.Empty, True)
                targetDataTable.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(targetDataRow)
                addNumber = addNumber + 1
            End If
        Next
        ' The balance pass fills TokiTaishakuData and ZenkiTaishakuData; the profit-and-loss pass
        ' fills TokiSonekiData, ZenkiSonekiData and YosanData.
        If isTaishaku Then
            resultData.TokiTaishakuData = targetDataTable
            resultData.ZenkiTaishakuData = targetAverageDataTable
        Else
            resultData.TokiSonekiData = targetDataTable
            resultData.ZenkiSonekiData = targetAverageDataTable
            resultData.YosanData = targetYosanDataTable
        End If
        Return resultData
    End Function
#End Region
#Region "収支帳票データ設定処理"

    ''' <summary> 
    ''' 帳票のデータを１行セットする処理
    ''' </summary>
    ''' <param name="targetDs">出力データーセット</param>
    ''' <param name="number">行NO</param>
    ''' <param name="settingData">データ設定情報</param>
    ''' <returns>帳票のデータ１行</returns>
    ''' <remarks></remarks>
    Private Function NewTaiSonDataRow(targetDs As CZaiTaishakuSonekiSuiihyoData, number As Integer, settingData As SettingDataInfo, kamokuCode As Integer, kamokuName As String, isKingakuNothing As Boolean) As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow
        ' The row is only created from the table's schema, not added; callers add it once its
        ' amounts are final.
        Dim aRow As CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow = targetDs.C_ZaiTaishakuSonekiSuiihyo.NewC_ZaiTaishakuSonekiSuiihyoRow
        aRow.No = number
        ' KamokuKbn and RowType are copied from the layout entry unchanged.
        aRow.KamokuKbn = settingData.KamokuKbn
        aRow.RowType = settingData.RowType
        ' Total and blank rows are given 0 here, and total rows overwrite it with the first
        ' matching total account's code.
        aRow.KamokuCode = kamokuCode
        ' Spaces are stripped from the name; kamokuName must not be Nothing, so callers pass
        ' String.Empty for rows without a name.
        aRow.HyojiName = kamokuName.Replace(" ", "")

        Dim kingaku As Object
        ' DBNull amounts mark blank and padding rows; zero is used for rows that get summed, since
        ' the summing code reads the current value through NDec and adds to it.
        If isKingakuNothing Then
            kingaku = DBNull.Value
        Else
            kingaku = CType(0, Decimal)
        End If
        ' Kingaku1 to Kingaku12 are the twelve month columns of every output row.
        For kai As Integer = 1 To 12
            aRow("Kingaku" & kai) = kingaku
        Next

        Return aRow
    End Function


    ''' <summary> 
    ''' 平均データーの作成処理
    ''' </summary>
    ''' <param name="targetDs">出力データーセット</param>
    ''' <param name="number">行NO</param>
    ''' <param name="outKbn">出力区分</param>
    ''' <param name="kiKbn">期区分</param>
    ''' <returns>帳票のデータ１行</returns>
    ''' <remarks></remarks>
    Private Function NewAverageDataRow(targetDs As CZaiTaishakuSonekiSuiihyoGokiAveData, number As Integer, outKbn As Integer, kiKbn As Integer, kamokuCode As Integer, kamokuName As String) As CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow
        ' Creates a summary-table row without adding it; MakeAverageData passes OutKbn as the
        ' summary item and KiKbn as the period 1 to 5.
        Dim aRow As CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow = targetDs.C_ZaiTaishakuSonekiSuiihyoGokiAve.NewC_ZaiTaishakuSonekiSuiihyoGokiAveRow
        aRow.No = number
        aRow.OutKbn = outKbn
        aRow.KiKbn = kiKbn
        aRow.KamokuCode = kamokuCode
        ' Spaces are stripped from the name, so callers pass String.Empty rather than Nothing.
        aRow.HyojiName = kamokuName.Replace(" ", "")
        For kai As Integer = 1 To 12
            ' Amounts start at zero, so a row without matching balance data shows zeros rather
            ' than blanks.
            aRow("Kingaku" & kai) = CType(0, Decimal)
        Next
        Return aRow
    End Function

    ''' <summary> 
    ''' 平均のデーター作成処理
    ''' </summary>
    ''' <param name="isTaishaku">資産・負債の残高フラグ</param>
    ''' <param name="resultData">セットする結果データ</param>
    ''' <returns>作成された結果データ</returns>
    ''' <remarks></remarks>
    Private Function MakeAverageData(isTaishaku As Boolean,
                                    resultData As ZaiKsTaishakuSonekiSuiihyoResultData,
                                    zandakaData() As CZaiKamokuZandakaData,
                                    gokeiZandakaData() As CZaiGokeiKamokuZandakaData,
                                    kamokuData As ZaiKanjoKamokuData,
                                    yosanKamokuData As CZaiKamokuYosanData,
                                    yosanGokeiData As CZaiGokeiKamokuYosanData,
                                    yosoShikibetsuData As ZaiYosoShikibetsuData,
                                    kessanKbnstr As String) As ZaiKsTaishakuSonekiSuiihyoResultData

        ' Summary table holding one row per summary item and period, plus the per-account rows in
        ' the profit-and-loss pass.
        Dim targetDataTable As CZaiTaishakuSonekiSuiihyoGokiAveData
        ' Budget summary table, created only in the profit-and-loss pass.
        Dim targetYosanDataTable As CZaiTaishakuSonekiSuiihyoGokiAveData
        ' Total element ID used for the sales-total line; it stays empty in the balance pass.
        Dim shotokuKingakuPL As String = String.Empty
        ' Element ID whose accounts are listed one by one in the profit-and-loss pass.
        Dim range As String = String.Empty
        Dim targetFieldName As String = String.Empty
        targetDataTable = New CZaiTaishakuSonekiSuiihyoGokiAveData
        Dim sumItems As String()
        ' In this method the two flags trade roles with those in MakeTaishakuSonekiData. Here
        ' hasKessanTsuki means column 13 replaces month 12 (balance pass), and hasKessanTsukiYosan
        ' means column 13 is added to month 12 (profit-and-loss pass).
        Dim hasKessanTsukiYosan As Boolean = False
        Dim hasKessanTsuki As Boolean = False
        If isTaishaku Then
            ' The three balance summaries are written with OutKbn 1, 2 and 3 in this order.
            sumItems = New String() {"Shisan", "Fusai", "JunShisan"}
            targetFieldName = "Zandaka"
            If resultData.Tsukisu = 13 Then
                hasKessanTsuki = True
            End If
        Else

            ' Only the first basic-info row is read; KamokuTaikeiID 4 switches both the
            ' sales-total ID and the sales-detail range ID.
            If resultData.zaiBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 4 Then
                shotokuKingakuPL = "JunUriageKei"
                range = "RangeBunsekihyoUriage"

            Else
                shotokuKingakuPL = "JunUriage"
                range = "RangeUriage"
            End If


            targetYosanDataTable = New CZaiTaishakuSonekiSuiihyoGokiAveData
            ' This order sets OutKbn: the sales total gets 1, EigyoSonneki 2 and KeijoSoneki 3.
            sumItems = New String() {shotokuKingakuPL, "EigyoSonneki", "KeijoSoneki"}
            targetFieldName = "HasseiGaku"
            If resultData.Tsukisu = 13 Then
                hasKessanTsukiYosan = True
            End If
        End If

        ' For each summary item, the first element row with KamokuKbn 1 supplies the code prefix;
        ' an item without one writes no rows at all.
        For i As Integer = 0 To 2
            Dim targetYosoShikibetsus() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow = DirectCast(yosoShikibetsuData.M_ZaiYosoShikibetsu.Select(String.Format("KamokuKbn=1 and YosoShikibetsuID='{0}'", sumItems(i))), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())
            If targetYosoShikibetsus.Length <> 0 Then
                ' One row per period j from 1 to 5, read from gokeiZandakaData(j).
                For j As Integer = 1 To 5
                    Dim kessanThisKai As Boolean
                    Dim kessanThisKaiYosan As Boolean
                    kessanThisKai = False
                    kessanThisKaiYosan = False
                    ' In the balance pass, column 13 replaces month 12 for the current period only
                    ' when Tsukisu is 13, and always for the earlier periods.
                    If (j = 1 AndAlso hasKessanTsuki) OrElse (j <> 1 AndAlso isTaishaku) Then
                        kessanThisKai = True
                    End If
                    ' In the profit-and-loss pass, column 13 is added to month 12 under the same
                    ' current/earlier split. The two conditions never both hold, because each
                    ' needs a different isTaishaku.
                    If (j = 1 AndAlso hasKessanTsukiYosan) OrElse (j <> 1 AndAlso Not isTaishaku) Then
                        kessanThisKaiYosan = True
                    End If
                    ' These rows get No 0, OutKbn i + 1 and KiKbn j.
                    Dim targetDataRow As CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow = NewAverageDataRow(targetDataTable, 0, i + 1, j, 0, String.Empty)
                    ' Only the first total account matching the prefix is used; nothing is summed
                    ' here, unlike the total rows of MakeTaishakuSonekiData.
                    Dim targetZandakaDatas() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = DirectCast(gokeiZandakaData(j).C_ZaiGokeiKamokuZandaka.Select(String.Format("YosoKbn like '{0}%'", targetYosoShikibetsus(0).YosoKbn)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                    ' With no match, the row is still added with zeros, code 0 and an empty name,
                    ' so every item that has an element row gets all five period rows.
                    If targetZandakaDatas.Length <> 0 Then
                        targetDataRow.KamokuCode = targetZandakaDatas(0).GokeiCode
                        targetDataRow.HyojiName = targetZandakaDatas(0).GokeiHyojiName.Replace(" ", "")
                        For kai As Integer = 1 To 12
                            targetDataRow("Kingaku" & kai) = NullReplace.NDec(targetZandakaDatas(0)(targetFieldName & If(kessanThisKai AndAlso kai = 12, 13, kai) & kessanKbnstr)) + If(kessanThisKaiYosan AndAlso kai = 12, NullReplace.NDec(targetZandakaDatas(0)(targetFieldName & 13 & kessanKbnstr)), 0)
                        Next

                    End If
                    targetDataTable.C_ZaiTaishakuSonekiSuiihyoGokiAve.AddC_ZaiTaishakuSonekiSuiihyoGokiAveRow(targetDataRow)
                    ' Budget summary rows are written only for the current period of the
                    ' profit-and-loss pass.
                    If isTaishaku = False And j = 1 Then
                        With Me
                            Dim targetYosanRow As CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow
                            ' Budget summary rows carry No 3 for the sales total (i = 0), 1 for
                            ' EigyoSonneki and 2 for KeijoSoneki, with OutKbn 0 and KiKbn 1.
                            targetYosanRow = .NewAverageDataRow(targetYosanDataTable, If(i = 0, 3, i), 0, 1, 0, String.Empty)
                            ' Without a matching total account, the budget row keeps code 0, an
                            ' empty name and zeros; a found account without a budget row keeps
                            ' zeros but takes the code and name.
                            If targetZandakaDatas.Length <> 0 Then
                                targetYosanRow.KamokuCode = targetZandakaDatas(0).GokeiCode
                                targetYosanRow.HyojiName = targetZandakaDatas(0).GokeiHyojiName.Replace(" ", "")
                                Dim targetYosanGokei As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow = yosanGokeiData.C_ZaiGokeiKamokuYosan.FindByGokeiNaibuID(targetZandakaDatas(0).GokeiNaibuID)
                                If Not targetYosanGokei Is Nothing Then
                                    For kai1 As Integer = 1 To 12
                                        targetYosanRow("Kingaku" & kai1) = NullReplace.NDec(targetYosanGokei("YosanGaku" & kai1))
                                    Next
                                End If
                            End If
                            targetYosanDataTable.C_ZaiTaishakuSonekiSuiihyoGokiAve.AddC_ZaiTaishakuSonekiSuiihyoGokiAveRow(targetYosanRow)
                        End With

                    End If
                Next
            End If
        Next

        ' Profit-and-loss pass only: adds sales-total rows for each period, then per-account rows
        ' for the sales range, with the No values counted by index.
        If isTaishaku = False Then
            ' index is the No of the sales-total rows and then of each listed account in turn.
            Dim index As Integer = 1
            Dim targetKamokuKbnYosoRows() As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow = DirectCast(yosoShikibetsuData.M_ZaiYosoShikibetsu.Select(String.Format("KamokuKbn=1 and YosoShikibetsuID='{0}'", shotokuKingakuPL)), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())
            If targetKamokuKbnYosoRows.Length <> 0 Then
                For i As Integer = 1 To 5
                    Dim kessanThisKaiYosan As Boolean = False
                    ' Same condition as kessanThisKaiYosan above, but there is no column-13
                    ' replacement here: month 12 always reads column 12, and column 13 is added in
                    ' earlier periods and, for the current period, only in the closing month.
                    If (i = 1 AndAlso hasKessanTsukiYosan) OrElse (i <> 1 AndAlso Not isTaishaku) Then
                        kessanThisKaiYosan = True
                    End If
                    ' The sales-total rows use No 1, OutKbn 0 and KiKbn i.
                    Dim targetDataRow As CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow = NewAverageDataRow(targetDataTable, index, 0, i, 0, String.Empty)
                    Dim targetZandakaDatas() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow = DirectCast(gokeiZandakaData(i).C_ZaiGokeiKamokuZandaka.Select(String.Format("YosoKbn like '{0}%'", targetKamokuKbnYosoRows(0).YosoKbn)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                    If targetZandakaDatas.Length <> 0 Then
                        targetDataRow.KamokuCode = targetZandakaDatas(0).GokeiCode
                        targetDataRow.HyojiName = targetZandakaDatas(0).GokeiHyojiName.Replace(" ", "")
                        For kai As Integer = 1 To 12
                            targetDataRow("Kingaku" & kai) = NullReplace.NDec(targetZandakaDatas(0)(targetFieldName & kai & kessanKbnstr)) + If(kessanThisKaiYosan AndAlso kai = 12, NullReplace.NDec(targetZandakaDatas(0)(targetFieldName & 13 & kessanKbnstr)), 0)
                        Next
                    End If
                    targetDataTable.C_ZaiTaishakuSonekiSuiihyoGokiAve.AddC_ZaiTaishakuSonekiSuiihyoGokiAveRow(targetDataRow)
                Next
                ' index moves to 2 only when the sales-total element exists, so the account rows
                ' start at No 2, or at 1 when it does not.
                index = index + 1
            End If
            ' Element rows of the sales-detail range (KamokuKbn 0); all of them go into one
            ' combined filter.
            targetKamokuKbnYosoRows = DirectCast(yosoShikibetsuData.M_ZaiYosoShikibetsu.Select(String.Format("KamokuKbn=0 and YosoShikibetsuID='{0}'", range)), ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow())
            If targetKamokuKbnYosoRows.Length <> 0 Then
                Dim sb As System.Text.StringBuilder = New StringBuilder()
                For Each row As ZaiYosoShikibetsuData.M_ZaiYosoShikibetsuRow In targetKamokuKbnYosoRows
                    ' Builds a filter such as YosoKbn like 'A1%' or YosoKbn like 'B2%', putting or
                    ' only between terms, by checking whether the builder is still empty.
                    sb.AppendFormat("{1}YosoKbn like '{0}%'", row.YosoKbn, If(sb.Length = 0, "", " or "))
                Next
                ' Accounts whose element code starts with any of those prefixes and whose ShiyoKbn
                ' is 1, in code-text order; each becomes one numbered group of up to five period
                ' rows.
                For Each targetKanjo As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kamokuData.M_ZaiKanjoKamoku.Select(String.Format("({0}) and ShiyoKbn =1", sb.ToString()), "KamokuCodeChar asc")
                    For i As Integer = 1 To 5
                        Dim isKessanThisKai As Boolean = False
                        ' Same closing-month rule as for the sales-total rows.
                        If (i = 1 AndAlso hasKessanTsukiYosan) OrElse (i <> 1 AndAlso Not isTaishaku) Then
                            isKessanThisKai = True
                        End If


                        ' The account's balance row for period i, matched by internal ID.
                        Dim targetZandakaDatas() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = DirectCast(zandakaData(i).C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = '{0}'", targetKanjo.KamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                        ' Looked up on every period pass, though it is used only when i is 1.
                        Dim targetYosanDatas As CZaiKamokuYosanData.C_ZaiKamokuYosanRow = yosanKamokuData.C_ZaiKamokuYosan.FindByKamokuNaibuID(targetKanjo.KamokuNaibuID)
                        ' A period without a balance row for this account writes no row, so a
                        ' group may hold fewer than five rows.
                        If targetZandakaDatas.Length <> 0 Then
                            Dim targetDataRow As CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow = NewAverageDataRow(targetDataTable, index, 0, i, targetKanjo.KamokuCode, targetKanjo.HyojiName)
                            For kai As Integer = 1 To 12
                                targetDataRow("Kingaku" & kai) = NullReplace.NDec(targetZandakaDatas(0)(targetFieldName & kai & kessanKbnstr)) + If(isKessanThisKai AndAlso kai = 12, NullReplace.NDec(targetZandakaDatas(0)(targetFieldName & 13 & kessanKbnstr)), 0)
                            Next
                            targetDataTable.C_ZaiTaishakuSonekiSuiihyoGokiAve.AddC_ZaiTaishakuSonekiSuiihyoGokiAveRow(targetDataRow)
                        End If
                        ' A budget row is written for every listed account, even without a balance
                        ' or a budget, with No index + 2; the first account, at index 2, gets No
                        ' 4, after budget summary rows 1 to 3.
                        If i = 1 Then '予算
                            Dim targetYosanRow As CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow
                            targetYosanRow = NewAverageDataRow(targetYosanDataTable, index + 2, 0, 1, targetKanjo.KamokuCode, targetKanjo.HyojiName)
                            If Not targetYosanDatas Is Nothing Then
                                For kai As Integer = 1 To 12
                                    targetYosanRow("Kingaku" & kai) = NullReplace.NDec(targetYosanDatas("YosanGaku" & kai))
                                Next
                            End If
                            targetYosanDataTable.C_ZaiTaishakuSonekiSuiihyoGokiAve.AddC_ZaiTaishakuSonekiSuiihyoGokiAveRow(targetYosanRow)
                        End If
                    Next
                    ' Advanced once per account, after all five periods have used the same No.
                    index = index + 1
                Next
            End If
        End If
        ' The balance pass fills AverageTaishakuData; the profit-and-loss pass fills
        ' AverageSonekiData and AverageYosanData.
        If isTaishaku Then
            resultData.AverageTaishakuData = targetDataTable
        Else
            resultData.AverageSonekiData = targetDataTable
            resultData.AverageYosanData = targetYosanDataTable
        End If
        Return resultData
    End Function
#End Region
#Region "帳票設定"
    ''' <summary>
    ''' 資産 負債 純資産の設定を取得します。
    ''' </summary>
    ''' <returns>帳票設定情報</returns>
    ''' <remarks></remarks>
    Private Function GetTaishakuRowData(zaiBasicInfoData As ZaiBasicInfoData) As List(Of SettingDataInfo)
        ' Each entry is one layout line: KamokuKbn 1 is a summed total row, 0 a block of
        ' MeisaiCount ranked account rows, and 9 a blank separator. RowType is copied to the
        ' output rows unchanged.
        Dim settingData As List(Of SettingDataInfo) = New List(Of SettingDataInfo)()
        ' Only KamokuTaikeiID of the first basic-info row decides the layout; any value other than
        ' 0 to 4 returns an empty list.
        Select Case zaiBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID
            Case 0
                ' Case 0: detail blocks of 2 for RangeGenkinYokin, RangeEigyoSaiken,
                ' RangeKoteiShisan and RangeKoteiFusai and of 3 for RangeRyudoFusai, with
                ' Shihonkin, ShihonJoyokin, RiekiJoyokin and a named RangeSonotaJunShisan line
                ' before JunShisan.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "GenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeGenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeEigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "YukaShoken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TanaoroshiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "SonotaRyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "KurinobeShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Shisan"})
                ' Blank separator rows in this layout use RowType 90; their empty YosoShikibetsuID
                ' is never looked up.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeRyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "Shihonkin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "ShihonJoyokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RiekiJoyokin"})
                ' ShiteiName replaces the total account's name on this row; spaces in it are
                ' removed when it is applied.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RangeSonotaJunShisan", .ShiteiName = "その他純資産"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "JunShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusaijunsisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})

            Case 1
                ' Cases 1 and 3 build the same list: detail blocks of 3 for RangeGenkinYokin and
                ' RangeEigyoSaiken, JigyonushiKashi before Shisan, and JigyonushiKari plus a
                ' one-row Motoirekin block in place of the Shihonkin lines.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "GenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeGenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeEigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "YukaShoken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TanaoroshiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "SonotaRyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "KurinobeShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "JigyonushiKashi"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Shisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeRyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "JigyonushiKari"})
                ' A KamokuKbn 0 entry with MeisaiCount 1 gives a single account row, ranked like
                ' any other detail block.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 12, .MeisaiCount = 1, .YosoShikibetsuID = "Motoirekin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "JunShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusaijunsisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
            Case 2
                ' Case 2 has the same detail counts as case 1 but keeps Shihonkin and
                ' ShihonJoyokin, uses RangeSonotaJunShisanIgyoHojin for the named line, and has no
                ' RiekiJoyokin.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "GenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeGenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeEigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "YukaShoken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TanaoroshiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "SonotaRyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "KurinobeShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Shisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeRyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "Shihonkin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "ShihonJoyokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RangeSonotaJunShisanIgyoHojin", .ShiteiName = "その他純資産"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "JunShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusaijunsisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
            Case 3
                ' Same list as case 1.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "GenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeGenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeEigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "YukaShoken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TanaoroshiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "SonotaRyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "KurinobeShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "JigyonushiKashi"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Shisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeRyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "JigyonushiKari"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 12, .MeisaiCount = 1, .YosoShikibetsuID = "Motoirekin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "JunShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusaijunsisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
            Case 4
                ' Case 4 builds the same list as case 0.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "GenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeGenkinYokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeEigyoSaiken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "YukaShoken"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TanaoroshiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "SonotaRyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "KurinobeShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Shisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "RyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeRyudoFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "KoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKoteiFusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusai"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "Shihonkin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "ShihonJoyokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RiekiJoyokin"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "RangeSonotaJunShisan", .ShiteiName = "その他純資産"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "JunShisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "Fusaijunsisan"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 90, .MeisaiCount = 0, .YosoShikibetsuID = ""})
        End Select
        Return settingData
    End Function

    ''' <summary>
    ''' 収支の設定を取得します。
    ''' </summary>
    ''' <returns>帳票設定情報</returns>
    ''' <remarks></remarks>
    Private Function GetSonekiRowData(zaiBasicInfoData As ZaiBasicInfoData) As List(Of SettingDataInfo)
        ' Same entry format as the balance layout, except that blank separators here use RowType
        ' 91.
        Dim settingData As List(Of SettingDataInfo) = New List(Of SettingDataInfo)()
        Select Case zaiBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID
            Case 0
                ' Case 0: detail blocks for RangeUriage, RangeUriagegenka (3 each) and
                ' RangeHankanhi (5), then the Eigyogai ranges, KeijoSoneki, the two Tokubetsu
                ' lines and ZeibikimaeTokiRieki.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "JunUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "UriageGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeUriagegenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 13, .MeisaiCount = 0, .YosoShikibetsuID = "TokiSeizoGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 20, .MeisaiCount = 0, .YosoShikibetsuID = "UriageSoSoneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "Hankanhi"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 5, .YosoShikibetsuID = "RangeHankanhi"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSonneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiShueki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeEigyogaiRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeEigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "KeijoSoneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TokubetsuRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TokubetsuSonshitsu"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "ZeibikimaeTokiRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})

            ' Case 1 follows case 0 with larger blocks (4, 4 and 6) and ends with ShotokuKingakuPL
            ' instead of the Tokubetsu lines.
            Case 1
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "JunUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 4, .YosoShikibetsuID = "RangeUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "UriageGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 4, .YosoShikibetsuID = "RangeUriagegenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 13, .MeisaiCount = 0, .YosoShikibetsuID = "TokiSeizoGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 20, .MeisaiCount = 0, .YosoShikibetsuID = "UriageSoSoneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "Hankanhi"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 6, .YosoShikibetsuID = "RangeHankanhi"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSonneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiShueki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeEigyogaiRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeEigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "KeijoSoneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "ShotokuKingakuPL"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
            Case 2
                ' Case 2 uses TokiSeizoGenka with a RangeSeizogenka block instead of UriageGenka
                ' and Hankanhi, and gives RangeTokubetsuRieki and RangeTokubetsuSonshitsu their
                ' own blocks before ZeibikimaeTokiRieki.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "JunUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 5, .YosoShikibetsuID = "RangeUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "TokiSeizoGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 5, .YosoShikibetsuID = "RangeSeizogenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 20, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSonneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiShueki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 4, .YosoShikibetsuID = "RangeEigyogaiRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 4, .YosoShikibetsuID = "RangeEigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "KeijoSoneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "TokubetsuRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeTokubetsuRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "TokubetsuSonshitsu"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeTokubetsuSonshitsu"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "ZeibikimaeTokiRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
            Case 3
                ' Case 3 follows case 2 with blocks of 3 for the Eigyogai and Tokubetsu ranges,
                ' and ends with ShotokuKingakuPL.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "JunUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 5, .YosoShikibetsuID = "RangeUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "TokiSeizoGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 5, .YosoShikibetsuID = "RangeSeizogenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 20, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSonneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiShueki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeEigyogaiRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeEigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "KeijoSoneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "TokubetsuRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeTokubetsuRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "TokubetsuSonshitsu"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeTokubetsuSonshitsu"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "ShotokuKingakuPL"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
            Case 4
                ' Case 4 adds KengyoUriagedaka, JunUriageKei, the Kengyo cost lines and
                ' PjSonekiFkaGyoKensetsu before UriageSoSoneki, and uses one-row blocks for the
                ' Eigyogai ranges.
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "JunUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeUriage"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "KengyoUriagedaka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "JunUriageKei"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TokiSeizoGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "UriageGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "KengyoUriageGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 2, .YosoShikibetsuID = "RangeKengyoUriageGenka"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "UriageGenkaKei"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "PjSonekiFkaGyoKensetsu"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "KengyoJigyoSonneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 20, .MeisaiCount = 0, .YosoShikibetsuID = "UriageSoSoneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "Hankanhi"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 3, .YosoShikibetsuID = "RangeHankanhi"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "EigyoSonneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 10, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiShueki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 1, .YosoShikibetsuID = "RangeEigyogaiRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 11, .MeisaiCount = 0, .YosoShikibetsuID = "EigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 0, .RowType = 0, .MeisaiCount = 1, .YosoShikibetsuID = "RangeEigyogaiHiyo"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "KeijoSoneki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TokubetsuRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 12, .MeisaiCount = 0, .YosoShikibetsuID = "TokubetsuSonshitsu"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 1, .RowType = 21, .MeisaiCount = 0, .YosoShikibetsuID = "ZeibikimaeTokiRieki"})
                settingData.Add(New SettingDataInfo With {.KamokuKbn = 9, .RowType = 91, .MeisaiCount = 0, .YosoShikibetsuID = ""})
        End Select
        Return settingData
    End Function

    ''' <summary>
    ''' Value type for one layout line; ShiteiName is set only on the entries that override the
    ''' display name and is Nothing everywhere else.
    ''' </summary>
    Private Structure SettingDataInfo
        ''' <summary>
        ''' 0 selects a detail block, 1 a total row; any other value gives a blank separator.
        ''' </summary>
        Public KamokuKbn As Integer
        Public RowType As Integer
        ''' <summary>
        ''' Number of rows reserved for a KamokuKbn 0 block; entries of other kinds leave it at 0,
        ''' and nothing reads it for them.
        ''' </summary>
        Public MeisaiCount As Integer
        ''' <summary>
        ''' Element ID looked up in the element master with the matching KamokuKbn.
        ''' </summary>
        Public YosoShikibetsuID As String
        Public ShiteiName As String
    End Structure
#End Region
#Region "補助メソッド"
    ''' <summary>
    ''' 元号をレポート用に元年表記に変換します。
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ConvertGannen(format As String, era As String, year As Integer, Optional month As Integer = 0, Optional day As Integer = 0) As String
        ' Year text placed in the format's second placeholder, which has width 2 in every format
        ' this class passes.
        Dim title_year As String
        ' Year 1 is printed as 元. The format is first run through String.Format with placeholder
        ' texts as its arguments, which turns {1,2} into {1} and leaves the others as they were:
        ' {0} {1,2}年{2,2}月{3,2}日 becomes {0} {1}年{2,2}月{3,2}日, so 元 gets no leading space.
        If year = 1 Then
            title_year = "元"
            format = String.Format(format, "{0}", "{1}", "{2,2}", "{3,2}")
        Else
            ' Other years use the ## pattern: 5 becomes 5 and is then padded by the format to
            ' width 2, and 0 becomes an empty string.
            title_year = String.Format("{0:##}", year)
        End If
        ' A zero month or day becomes an empty string, which the width-2 placeholders pad to two
        ' spaces; formats with fewer placeholders ignore the extra arguments.
        Return (String.Format(format,
                             era,
                             title_year,
                             IIf(month = 0, "", month),
                             IIf(day = 0, "", day)))
    End Function
#End Region
End Class
