' Assembles the data for a report that shows, for each month number in a requested range, the
' balance of every report line across the months of the period. CreateReportData loads five things
' once: the report style, the in-use layout lines, the per-account balances, the per-total
' balances and the month table. It then calls the header builder and the detail builder for each
' month and keeps only months whose detail set has rows. The detail builder merges account lines
' from GetKamokuZandakaData with total lines from GetGokeiKamokuZandakaData and re-sorts them by
' HyoKbn and GyoRenban. The KasenKbn pass over adjacent rows in CreateReportData depends on that
' order. No instance state is shared; all data flows through parameters and return values.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Gt.Data

#Region "クラス説明"
''' --------------------------------------------------------------------------------
''' <summary>
''' 月別対照表作成処理
''' </summary>
''' --------------------------------------------------------------------------------
#End Region
''' <summary>
''' Holds only constants and no instance fields, so each call to CreateReportData builds its
''' datasets from scratch and leaves nothing behind on the object.
''' </summary>
Public Class ZaiGtRengetsuTaishakuOutputCreateLogic
    Inherits Framework.BusinessLogic.BusinessLogicBase

    ''' <summary>
    ''' Passed as the flag argument to all four data reads here (layout lines, account balances,
    ''' total balances and month table), so every source is read under the same setting; the style
    ''' lookup passes 0 instead.
    ''' </summary>
    Private Const HanyouFlg As Integer = 1
    Private Const Kikbn As Integer = 1
    ''' <summary>
    ''' kessanShiwake is compared against these same two values as literals in the methods below:
    ''' "1" selects the ZandakaN balance columns and "0" selects the ZandakaNKessanNashi columns.
    ''' </summary>
    Private Const KessanFukumu As String = "1"
    Private Const KessanFukumuNai As String = "0"

    Public Sub New()
        MyBase.New()

    End Sub

#Region "定数"

#End Region

#Region "月別対照表帳票データ作成"

#Region "メソッド概要説明"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' 帳票データオブジェクトを作成する
    ''' </summary>
    ''' <param name="userContext">ログインユーザ情報</param>
    ''' <param name="outputTsukisuFrom"></param>
    ''' <param name="outputTsukisuTo"></param>
    ''' <param name="kessanShiwake"></param>
    ''' <param name="kingakuTanni"></param>
    ''' <returns>ZaiGtRengetsuTaishakuResultData</returns>
    ''' <remarks>
    ''' </remarks>
    ''' -----------------------------------------------------------------------------
#End Region
    ''' <summary>
    ''' Builds the full report result for months outputTsukisuFrom through outputTsukisuTo
    ''' inclusive. kessanShiwake picks the balance columns as described for the constants above.
    ''' kingakuTanni "1" scales every amount to thousands and also lets a nonzero opening balance
    ''' alone keep a line. On the success path kingakuTanni is converted with CInt, so it must be an
    ''' integer string. The returned object carries OutputStyle in every case, and OutputDataFlg
    ''' tells the caller whether the header and detail arrays were set.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                      ByVal outputTsukisuFrom As Integer, _
                                      ByVal outputTsukisuTo As Integer, _
                                      ByVal kessanShiwake As String, _
                                      ByVal kingakuTanni As String) As ZaiGtRengetsuTaishakuResultData
        ' Created first so that each early return below still hands back a populated object with
        ' OutputDataFlg false.
        Dim zaiGtRengetsuTaishakuResultData As New ZaiGtRengetsuTaishakuResultData

        'ログインユーザの帳票／一覧出力処理と合致する帳票出力設定デフォルト情報を取得し、戻り値に設定します。
        Dim outputStyleDac As New ZaiOutputStyleDac
        Dim outputStyleData As ZaiOutputStyleData
        outputStyleData = CType(outputStyleDac.SelectInfo(userContext.JimushoID, _
                                                                  userContext.Komonsaki.NaibuID, _
                                                                  Nothing, _
                                                                  Nothing, _
                                                                  0), _
                                        ZaiOutputStyleData)
        ' Stored before any data check, so the caller receives the style even when the report ends
        ' up with no data.
        zaiGtRengetsuTaishakuResultData.OutputStyle = outputStyleData

        ' Only layout lines in use survive GetchohyoOrderData's filter; when none remain there is
        ' nothing to print, and returning here skips loading the balance and month tables.
        Dim chohyoOrderDs As VZaiChohyoOrderExData = GetchohyoOrderData(userContext)
        If chohyoOrderDs.V_ZaiChohyoOrderEx.Count = 0 Then
            '帳票出力データがない場合、帳票データ存在フラグを偽とする
            zaiGtRengetsuTaishakuResultData.OutputDataFlg = False
            Return zaiGtRengetsuTaishakuResultData
        End If
        Dim zaiKamokuZandakaLogic As New ZaiFw2ZandakaLogic
        Dim kamokuZandakaData As CZaiKamokuZandakaData
        '科目残高情報取得
        kamokuZandakaData = zaiKamokuZandakaLogic.GetKamokuZandakaInfo(userContext, HanyouFlg, Nothing, Nothing, 0)

        ' Balances of total lines, later matched by GokeiNaibuID, while the account balances
        ' loaded just above are matched by KamokuNaibuID; both sets are loaded once and reused for
        ' every month in the range.
        Dim gokeiKamokuZandakaData As CZaiGokeiKamokuZandakaData
        gokeiKamokuZandakaData = zaiKamokuZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, HanyouFlg)

        Dim tsukisuLogic As New ZaiFwTsukisuCalcLogic
        Dim tsukiData As CZaiTsukisuData
        ' The header builder indexes the first match without checking: it needs one valid KiKbn 1
        ' row for each month in the range and one KiKbn 1 row for every month number 1 to 12.
        tsukiData = tsukisuLogic.GetTsukiInfo(userContext, HanyouFlg)

        ' The Nothing test comes first, and OrElse keeps the Rows count from being read on a
        ' missing dataset.
        If tsukiData Is Nothing OrElse _
            tsukiData.C_ZaiTsukisu.Rows.Count = 0 Then
            '月数情報がない場合、帳票データ存在フラグを偽とする
            zaiGtRengetsuTaishakuResultData.OutputDataFlg = False
            Return zaiGtRengetsuTaishakuResultData
        End If

        Dim outputCount As Integer = 0

        ' Inclusive month count; for example From 4 and To 6 gives 3 array slots.
        outputCount = outputTsukisuTo - outputTsukisuFrom + 1

        ' Both arrays are sized for every requested month but filled compactly: a month whose
        ' detail has no rows does not advance the slot index, so the next month overwrites its
        ' slot. Only the first taishakuOutputHeaderIndex slots hold kept months; any later slot
        ' holds either Nothing or the data of the last skipped month.
        Dim rengetsuTaishakuOutputHeaderDs(outputCount - 1) As CZaiRengetsuTaishakuOutputHeaderData
        Dim rengetsuTaishakuOutputMeisaiDs(outputCount - 1) As CZaiRengetsuTaishakuOutputMeisaiData

        ' Counts the months kept so far and doubles as the slot the next month is written to.
        Dim taishakuOutputHeaderIndex As Integer = 0

        ' Example: From 4, To 6, and month 5 yields no detail rows. Month 4 lands in slot 0, month
        ' 5 is written to slot 1 and then replaced there by month 6, slot 2 stays Nothing, and the
        ' index ends at 2.
        For tsukiSu As Integer = outputTsukisuFrom To outputTsukisuTo
            Dim tsukiDatas() As CZaiTsukisuData.C_ZaiTsukisuRow = _
                DirectCast(tsukiData.C_ZaiTsukisu.Select(String.Format("YukoKbn = True AND KiKbn = 1 AND Tsukisu = {0}", tsukiSu)), _
                            CZaiTsukisuData.C_ZaiTsukisuRow())

            ' The header always receives exactly one row built from the same month table; between
            ' months only Tsukisu and the submission date fields differ.
            rengetsuTaishakuOutputHeaderDs(taishakuOutputHeaderIndex) = _
                MakeCZaiRengetsuTaishakuOutputHeaderData(userContext, tsukiData, tsukiSu)

            ' Detail rows for this month carry balances in columns 1 up to the month number, with
            ' account and total lines merged and sorted by position.
            rengetsuTaishakuOutputMeisaiDs(taishakuOutputHeaderIndex) = _
                   MakeBumonYosanKanriOutputMeisai(userContext, chohyoOrderDs, kamokuZandakaData, gokeiKamokuZandakaData, tsukiSu, kessanShiwake, kingakuTanni)


            ' The header count is 1 whenever the builder returns, so in practice a month is kept
            ' only when at least one detail line had a nonzero amount; And evaluates both sides.
            If rengetsuTaishakuOutputHeaderDs(taishakuOutputHeaderIndex). _
                C_ZaiRengetsuTaishakuOutputHeader.Count > 0 And _
                rengetsuTaishakuOutputMeisaiDs(taishakuOutputHeaderIndex). _
                C_ZaiRengetsuTaishakuOutputMeisai.Count > 0 Then

                '帳票データが取得できている場合
                taishakuOutputHeaderIndex += 1
            End If

        Next

        ' Zero here means every month in the range produced an empty detail set, so the arrays are
        ' not attached to the result.
        If taishakuOutputHeaderIndex > 0 Then
            ' Holds the KasenKbn of the row at index, read before that row may be raised to its
            ' successor's value.
            Dim nextKasenKbn As Integer
            '月別対照表明細データセット
            For headerIndex As Integer = 0 To taishakuOutputHeaderIndex - 1
                '明細データの行数が２行以上の場合
                If rengetsuTaishakuOutputMeisaiDs(headerIndex). _
                C_ZaiRengetsuTaishakuOutputMeisai.Count > 1 Then

                    '行数繰り返し
                    For index As Integer = 0 To rengetsuTaishakuOutputMeisaiDs(headerIndex). _
                    C_ZaiRengetsuTaishakuOutputMeisai.Count - 2
                        '索引がNothing以外の場合
                        If rengetsuTaishakuOutputMeisaiDs(headerIndex). _
                        C_ZaiRengetsuTaishakuOutputMeisai(index).IsKasenKbnNull = False Then
                            ' Walking top to bottom, each row takes the larger of its own KasenKbn
                            ' and the next row's value when both are set. The next row is still
                            ' unchanged when it is read, so a raise never travels more than one
                            ' row upward. Example: 1, 3, 2 becomes 3, 3, 2, and 1, 1, 5 becomes 1,
                            ' 5, 5. AmikakeKbn, copied from KasenKbn when the row was built, is
                            ' not touched here.
                            nextKasenKbn = rengetsuTaishakuOutputMeisaiDs(headerIndex). _
                            C_ZaiRengetsuTaishakuOutputMeisai(index).KasenKbn
                            '仮設区分に一個下の行の値を設定
                            If rengetsuTaishakuOutputMeisaiDs(headerIndex). _
                                C_ZaiRengetsuTaishakuOutputMeisai(index + 1).IsKasenKbnNull = False AndAlso _
                                nextKasenKbn < rengetsuTaishakuOutputMeisaiDs(headerIndex). _
                                C_ZaiRengetsuTaishakuOutputMeisai(index + 1).KasenKbn Then
                                rengetsuTaishakuOutputMeisaiDs(headerIndex). _
                                C_ZaiRengetsuTaishakuOutputMeisai(index).KasenKbn = _
                                    rengetsuTaishakuOutputMeisaiDs(headerIndex). _
                                C_ZaiRengetsuTaishakuOutputMeisai(index + 1).KasenKbn
                            End If
                        End If
                    Next

                End If
            Next
            'ヘッダデータセット
            zaiGtRengetsuTaishakuResultData.RengetsuTaishakuOutputHeaderDs _
                                                                            = rengetsuTaishakuOutputHeaderDs
            '明細データセット
            zaiGtRengetsuTaishakuResultData.RengetsuTaishakuOutputMeisaiDs _
                                                                            = rengetsuTaishakuOutputMeisaiDs
            '帳票番号セット
            zaiGtRengetsuTaishakuResultData.ChohyoNumber = 1
            '金額単位設定
            zaiGtRengetsuTaishakuResultData.KingakuTanni = CInt(kingakuTanni)

            '帳票データ存在フラグを真とする
            zaiGtRengetsuTaishakuResultData.OutputDataFlg = True
        Else
            ' No month survived, so the header array, detail array, report number and amount unit
            ' are left unassigned on the result.
            zaiGtRengetsuTaishakuResultData.OutputDataFlg = False
        End If

        Return zaiGtRengetsuTaishakuResultData

    End Function

    ''' <summary>
    ''' Returns a new dataset holding only the layout lines in use: account lines (GyoKbn 0) whose
    ''' KamokuShiyoKbn is 1 and total lines (GyoKbn 2) whose GokeiShiyoKbn is 1. Lines of any other
    ''' GyoKbn are dropped here, so neither detail builder ever sees them.
    ''' </summary>
    Private Function GetchohyoOrderData(ByVal userContext As UserContextData) As VZaiChohyoOrderExData
        Dim ds As New VZaiChohyoOrderExData

        Dim dac As New Fw2.DataAccess.ZaiFw2VChohyoOrderExDac
        Dim vZaiChohyoOrderExDataDs As VZaiChohyoOrderExData
        ' Reads the layout lines for this office and client under HanyouFlg; DirectCast requires
        ' the data access call to return exactly this dataset type.
        vZaiChohyoOrderExDataDs = DirectCast(dac.SelectInfoFw2VChohyoOrderExRengetsuIchiran(userContext.JimushoID, _
                                                                                          userContext.Komonsaki.NaibuID, _
                                                                                          HanyouFlg, _
                                                                                          Nothing, _
                                                                                          Nothing, _
                                                                                          0), _
                                                            VZaiChohyoOrderExData)
        vZaiChohyoOrderExDataDs.Dispose()

        'データを行単位でコピー
        Dim vZaiChohyoOrderExDataRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' GyoRenban is the main key; account code and then total code order the lines that share a
        ' GyoRenban.
        Dim sortExpression As String = "GyoRenban ASC,KamokuCodeChar ASC,GokeiCodeChar ASC"
        ' Each kind of line is kept only when its own in-use flag is 1, so the account flag is
        ' ignored for total lines and the total flag for account lines.
        Dim FindCondition As String = " (GyoKbn = 0 AND KamokuShiyoKbn = 1) OR ( GyoKbn = 2 AND GokeiShiyoKbn = 1) "
        Dim vZaiChohyoOrderExDataRows As DataRow() = vZaiChohyoOrderExDataDs.V_ZaiChohyoOrderEx.Select(FindCondition, sortExpression)

        For index As Integer = 0 To vZaiChohyoOrderExDataRows.Length - 1
            vZaiChohyoOrderExDataRow = DirectCast(vZaiChohyoOrderExDataRows(index), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow)
            ' ImportRow copies each selected row into the new dataset's table in sorted order, so
            ' every later Select in this class runs against this filtered copy.
            ds.V_ZaiChohyoOrderEx.ImportRow(CType(vZaiChohyoOrderExDataRow, VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow))
        Next

        Return ds

    End Function

#Region "月別対照表ヘッダ情報の設定"
    ''' ----------------------------------------------------------------------
    ''' <summary>
    ''' 月別対照表ヘッダ情報の設定
    ''' </summary>
    ''' <returns>帳票データ</returns>
    ''' <remarks>月別対照表ヘッダ情報の設定を行う</remarks>
    ''' ----------------------------------------------------------------------
#End Region
    ''' <summary>
    ''' Builds a one-row header for output month tsukisu. The submission date fields come from the
    ''' KikanTo of the valid KiKbn 1 row for that month. The EraN, NenN and TsukiN groups for months
    ''' 1 to 12 come from each month's own KikanTo. Because every call reads the same month table,
    ''' these twelve groups are identical in all headers of one report.
    ''' </summary>
    Private Function MakeCZaiRengetsuTaishakuOutputHeaderData(ByVal userContext As UserContextData, _
                              ByVal cZaiTsukisuData As CZaiTsukisuData, _
                              ByVal tsukisu As Integer) As CZaiRengetsuTaishakuOutputHeaderData
        Dim cZaiRengetsuTaishakuOutputHeaderData As New CZaiRengetsuTaishakuOutputHeaderData
        Dim newRow As CZaiRengetsuTaishakuOutputHeaderData.C_ZaiRengetsuTaishakuOutputHeaderRow

        Dim zaiTsukiDataRows() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim FindCondition As New System.Text.StringBuilder
        ' Filters on period 1, this month number and valid rows; zaiTsukiDataRows(0) below assumes
        ' at least one such row, and an empty match raises an index error.
        FindCondition.Append(" KiKbn = 1 ")
        FindCondition.Append(" AND Tsukisu = " & CStr(tsukisu))
        FindCondition.Append(" AND YukoKbn = True")
        zaiTsukiDataRows = _
            CType(cZaiTsukisuData.C_ZaiTsukisu.Select(FindCondition.ToString), _
                  CZaiTsukisuData.C_ZaiTsukisuRow())

        Dim util As New DateUtil
        Dim era As JapaneseEra
        ' The full era date of the output month's KikanTo is used only for the submission fields;
        ' the twelve month groups below copy only era, year and month.
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)

        newRow = cZaiRengetsuTaishakuOutputHeaderData. _
                        C_ZaiRengetsuTaishakuOutputHeader. _
                        NewC_ZaiRengetsuTaishakuOutputHeaderRow

        ' Client ID and name come from the login context, so they are the same in every header of
        ' the report.
        newRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
        '顧問先指定
        newRow.KomonsakiName = userContext.Komonsaki.Name
        '顧問先名
        newRow.TeishutsuGengo = era.Era
        '提出日_元号
        newRow.TeishutsuNen = era.Year
        '提出日_年
        newRow.TeishutsuTsuki = era.Month
        '提出日_月
        newRow.TeishutsuHi = era.Day
        '提出日_日
        newRow.Tsukisu = tsukisu
        'ヘッダーID 、月数インデックス
        '月１
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 1"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        ' Each of the twelve blocks selects the KiKbn 1 row for month N without a YukoKbn filter
        ' and converts its KikanTo before testing validity. An invalid month's date is therefore
        ' still converted, and a missing row for any month 1 to 12 raises an index error.
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        ' For a month that is not valid, the EraN, NenN and TsukiN columns are not assigned and
        ' keep whatever the new row started with.
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era1 = era.Era
            'EraＮ＋1
            newRow.Nen1 = era.Year
            'ＮＮ＋1
            newRow.Tsuki1 = era.Month
        End If
        '月２
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 2"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era2 = era.Era
            'EraＮ＋２
            newRow.Nen2 = era.Year
            'ＮＮ＋２
            newRow.Tsuki2 = era.Month
            'ＭＭ＋２
        End If
        '月３
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 3"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era3 = era.Era
            'EraＮ＋３
            newRow.Nen3 = era.Year
            'ＮＮ＋３
            newRow.Tsuki3 = era.Month
            'ＭＭ＋３
        End If
        '月４
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 4"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era4 = era.Era
            'EraＮ＋４
            newRow.Nen4 = era.Year
            'ＮＮ＋４
            newRow.Tsuki4 = era.Month
            'ＭＭ＋４
        End If
        '月５
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 5"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era5 = era.Era
            'EraＮ＋５
            newRow.Nen5 = era.Year
            'ＮＮ＋５
            newRow.Tsuki5 = era.Month
            'ＭＭ＋５
        End If
        '月６
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 6"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era6 = era.Era
            'EraＮ＋６
            newRow.Nen6 = era.Year
            'ＮＮ＋６
            newRow.Tsuki6 = era.Month
            'ＭＭ＋６
        End If
        '月７
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 7"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era7 = era.Era
            'EraＮ＋７
            newRow.Nen7 = era.Year
            'ＮＮ＋７
            newRow.Tsuki7 = era.Month
            'ＭＭ＋７
        End If
        '月８
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 8"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era8 = era.Era
            'EraＮ＋８
            newRow.Nen8 = era.Year
            'ＮＮ＋８
            newRow.Tsuki8 = era.Month
            'ＭＭ＋８
        End If
        '月９
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 9"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era9 = era.Era
            'EraＮ＋９
            newRow.Nen9 = era.Year
            'ＮＮ＋９
            newRow.Tsuki9 = era.Month
            'ＭＭ＋９
        End If
        '月１０
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 10"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era10 = era.Era
            'EraＮ＋１０
            newRow.Nen10 = era.Year
            'ＮＮ＋10
            newRow.Tsuki10 = era.Month
            'ＭＭ＋１０
        End If
        '月１１
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 11"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era11 = era.Era
            'EraＮ＋１１
            newRow.Nen11 = era.Year
            'ＮＮ＋１１
            newRow.Tsuki11 = era.Month
            'ＭＭ＋１１
        End If
        '月１２
        zaiTsukiDataRows = _
                        CType(cZaiTsukisuData.C_ZaiTsukisu.Select(" KiKbn = 1 AND Tsukisu = 12"), _
                              CZaiTsukisuData.C_ZaiTsukisuRow())
        ' Month 12 is the last group this method fills; no thirteenth group is set here, although
        ' the detail rows carry a Zandaka13 column.
        era = util.ToJapaneseEra(zaiTsukiDataRows(0).KikanTo)
        If zaiTsukiDataRows(0).YukoKbn = True Then
            newRow.Era12 = era.Era
            'EraＮ＋１２
            newRow.Nen12 = era.Year
            'ＮＮ＋１２
            newRow.Tsuki12 = era.Month
            'ＭＭ＋１２
        End If
        ' The only row added, which is why CreateReportData's keep test effectively depends on the
        ' detail side alone.
        cZaiRengetsuTaishakuOutputHeaderData. _
            C_ZaiRengetsuTaishakuOutputHeader. _
            AddC_ZaiRengetsuTaishakuOutputHeaderRow(newRow)


        Return cZaiRengetsuTaishakuOutputHeaderData

    End Function

#Region "月別対照表明細情報の設定"
    ''' ----------------------------------------------------------------------
    ''' <summary>
    ''' 月別対照表明細情報の設定
    ''' </summary>
    ''' <returns>帳票データ</returns>
    ''' <remarks>月別対照表明細情報の設定を行う</remarks>
    ''' ----------------------------------------------------------------------
#End Region
    ''' <summary>
    ''' Produces one month's detail set by building account lines and total lines separately,
    ''' appending the total rows to the account table, then copying every row into a third dataset
    ''' in HyoKbn, GyoRenban order. The final copy makes the physical row order match the sort, and
    ''' the KasenKbn pass in CreateReportData relies on that order when it reads rows by index.
    ''' </summary>
    Private Function MakeBumonYosanKanriOutputMeisai(ByVal userContext As UserContextData, _
                              ByVal vZaiChohyoOrderExData As VZaiChohyoOrderExData, _
                              ByVal cZaiKamokuZandaka As CZaiKamokuZandakaData, _
                              ByVal cZaiGokeiKamokuZandaka As CZaiGokeiKamokuZandakaData, _
                              ByVal tsukisu As Integer, _
                              ByVal kessanShiwake As String, _
                              ByVal kingakuTanni As String) As CZaiRengetsuTaishakuOutputMeisaiData

        Dim rowsKamoku As CZaiRengetsuTaishakuOutputMeisaiData.C_ZaiRengetsuTaishakuOutputMeisaiRow()
        Dim rowsGokei As CZaiRengetsuTaishakuOutputMeisaiData.C_ZaiRengetsuTaishakuOutputMeisaiRow()
        Dim cZaiRengetsuTaishakuOutputMeisaiDataKamoku As New CZaiRengetsuTaishakuOutputMeisaiData
        Dim cZaiRengetsuTaishakuOutputMeisaiDataGokei As New CZaiRengetsuTaishakuOutputMeisaiData
        Dim cZaiRengetsuTaishakuOutputMeisaiDataSorted As New CZaiRengetsuTaishakuOutputMeisaiData

        cZaiRengetsuTaishakuOutputMeisaiDataKamoku = GetKamokuZandakaData(userContext, vZaiChohyoOrderExData, cZaiKamokuZandaka, tsukisu, kessanShiwake, kingakuTanni)
        cZaiRengetsuTaishakuOutputMeisaiDataGokei = GetGokeiKamokuZandakaData(userContext, vZaiChohyoOrderExData, cZaiGokeiKamokuZandaka, tsukisu, kessanShiwake, kingakuTanni)
        ' Select with no arguments returns every total row in the table's current order.
        rowsGokei = DirectCast(cZaiRengetsuTaishakuOutputMeisaiDataGokei.C_ZaiRengetsuTaishakuOutputMeisai.Select, CZaiRengetsuTaishakuOutputMeisaiData.C_ZaiRengetsuTaishakuOutputMeisaiRow())

        '科目のデータをコピーします
        For i As Integer = 0 To rowsGokei.Length - 1
            ' The new row is created from the account table so it carries that table's schema
            ' before values are copied in.
            Dim row As CZaiRengetsuTaishakuOutputMeisaiData.C_ZaiRengetsuTaishakuOutputMeisaiRow = cZaiRengetsuTaishakuOutputMeisaiDataKamoku.C_ZaiRengetsuTaishakuOutputMeisai.NewC_ZaiRengetsuTaishakuOutputMeisaiRow
            ' ItemArray copies column values by position; both tables come from the same dataset
            ' type, so their column layouts line up.
            row.ItemArray = rowsGokei(i).ItemArray
            cZaiRengetsuTaishakuOutputMeisaiDataKamoku.C_ZaiRengetsuTaishakuOutputMeisai.AddC_ZaiRengetsuTaishakuOutputMeisaiRow(row)
        Next
        ' Sorting by table kind and row number places each total line among the account lines at
        ' its position on the report.
        rowsKamoku = DirectCast(cZaiRengetsuTaishakuOutputMeisaiDataKamoku.C_ZaiRengetsuTaishakuOutputMeisai.Select("", "Hyokbn ASC,GyoRenban ASC"), CZaiRengetsuTaishakuOutputMeisaiData.C_ZaiRengetsuTaishakuOutputMeisaiRow())

        '表区分と行連番でソートします
        For i As Integer = 0 To rowsKamoku.Length - 1
            Dim row As CZaiRengetsuTaishakuOutputMeisaiData.C_ZaiRengetsuTaishakuOutputMeisaiRow
            ' Rows are rebuilt in a fresh table because Select only returns a sorted array and
            ' leaves the source table's own order unchanged.
            row = cZaiRengetsuTaishakuOutputMeisaiDataSorted.C_ZaiRengetsuTaishakuOutputMeisai.NewC_ZaiRengetsuTaishakuOutputMeisaiRow
            row.ItemArray = rowsKamoku(i).ItemArray
            cZaiRengetsuTaishakuOutputMeisaiDataSorted.C_ZaiRengetsuTaishakuOutputMeisai.AddC_ZaiRengetsuTaishakuOutputMeisaiRow(row)
        Next
        Return cZaiRengetsuTaishakuOutputMeisaiDataSorted
    End Function

    ''' <summary>
    ''' Builds one detail row per distinct HyoKbn and GyoRenban among the account lines. A position
    ''' may reference several accounts through all layout rows sharing it, and their balances are
    ''' summed with signs into one row. Names and code come from the first account at which the
    ''' running sums turn nonzero, and the row is kept only when some amount is nonzero.
    ''' </summary>
    Private Function GetKamokuZandakaData(ByVal userContext As UserContextData, _
                               ByVal vZaiChohyoOrderExData As VZaiChohyoOrderExData, _
                               ByVal cZaiKamokuZandaka As CZaiKamokuZandakaData, _
                               ByVal tsukisu As Integer, _
                               ByVal kessanShiwake As String, _
                               ByVal kingakuTanni As String) As CZaiRengetsuTaishakuOutputMeisaiData

        Dim result As New CZaiRengetsuTaishakuOutputMeisaiData
        ' Remember the last position handled; with the sort below they make each position build
        ' exactly one row even when several layout rows share it.
        Dim currentHyoKbn As Integer = 0
        Dim currentGyoRenban As Integer = 0
        ' Per-account sign multiplier, reset to 1 before each account; it becomes -1 when the
        ' referenced layout row's KamokuTotalSeifuKbn is "M" and the line's GyoKbn equals "0".
        Dim seifuFactor As Integer = 1

        Dim rows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim resultRow As CZaiRengetsuTaishakuOutputMeisaiData.C_ZaiRengetsuTaishakuOutputMeisaiRow
        ' Tracks the most recently filled amount; after the month columns it holds the output
        ' month's balance and feeds TokiHassei.
        Dim kingaku As Decimal = 0 '出力する金額
        ' Inside the account loop this only decides whether names and codes get copied; it is
        ' reset and recomputed from the finished row before the keep test.
        Dim flag As Boolean = False '出力フラッグ

        ' The sort puts layout rows with the same position next to each other, which the change
        ' test below needs to skip repeats.
        rows = DirectCast(vZaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(" GyoKbn = 0 ", "HyoKbn ASC, GyoRenban ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        For j As Integer = 0 To rows.Length - 1
            ' Only the first layout row of each position enters; later rows at the same position
            ' are skipped here but are still read through the position lookup below.
            If currentHyoKbn <> rows(j).HyoKbn _
                Or currentGyoRenban <> rows(j).GyoRenban Then
                currentHyoKbn = rows(j).HyoKbn
                currentGyoRenban = rows(j).GyoRenban
                Dim zandakaDatas As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
                resultRow = result.C_ZaiRengetsuTaishakuOutputMeisai.NewC_ZaiRengetsuTaishakuOutputMeisaiRow
                ' Both HeaderID and Tsukisu take the output month number, the same value the
                ' matching header row stores in Tsukisu.
                resultRow.HeaderID = tsukisu
                'ヘッダーID
                resultRow.Tsukisu = tsukisu
                '月数インデックス
                resultRow.HyoKbn = rows(j).HyoKbn
                '表区分
                resultRow.GyoRenban = rows(j).GyoRenban
                '行連番
                resultRow.GyoKbn = rows(j).GyoKbn
                '行区分
                Dim findCondition As New System.Text.StringBuilder
                ' Gathers every layout row at this position, including those the outer loop
                ' skipped; the filter has no GyoKbn term, so a total line at the same HyoKbn and
                ' GyoRenban is gathered too.
                findCondition.Append(" HyoKbn = " & CStr(rows(j).HyoKbn))
                findCondition.Append(" AND GyoRenban = " & CStr(rows(j).GyoRenban))
                Dim zChohyoOrderRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
                    CType(vZaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(findCondition.ToString), _
                          VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                ' Set to 1 once names, brackets, line style and code have been copied, so later
                ' accounts at this position cannot overwrite them.
                Dim inyoKamokuCounter As Integer = 0
                ' Counts referenced accounts whose thirteen balances of the chosen kind are not
                ' all zero; a count above one can trigger the masked code below.
                Dim inyoKamokuCountMax As Integer = 0
                ' CodeOutputKbn of the layout row that supplied the labels; it stays empty when no
                ' labels were copied, and an empty value never triggers the mask.
                Dim sHyojiCodeMode As String = ""
                For k As Integer = 0 To zChohyoOrderRows.Length - 1
                    findCondition.Remove(0, findCondition.Length)
                    ' Each layout row names one account through InyoKamokuNaibuID, matched against
                    ' KamokuNaibuID in the account balances; an account with no balance row adds
                    ' nothing and is not counted.
                    findCondition.Append(" KamokuNaibuID = " & CStr(zChohyoOrderRows(k).InyoKamokuNaibuID))
                    seifuFactor = 1
                    ' Together with the line's SeifuKbn, the applied sign is (P gives +1, M gives
                    ' -1) times seifuFactor. Example: line SeifuKbn M, account KamokuTotalSeifuKbn
                    ' M, balance 500: -1 * 500 * -1 adds +500.
                    If zChohyoOrderRows(k).KamokuTotalSeifuKbn.Equals("M") AndAlso rows(j).GyoKbn.Equals("0") Then
                        seifuFactor = -1
                    End If
                    zandakaDatas = CType(cZaiKamokuZandaka.C_ZaiKamokuZandaka.Select(findCondition.ToString), _
                                      CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                    ' Only the first matching balance row is used for the account.
                    If zandakaDatas.Length > 0 Then
                        flag = False

                        If rows(j).SeifuKbn.Equals("P") Then
                            ' Amounts accumulate with +=, so a position referencing several
                            ' accounts shows their signed sum; a SeifuKbn other than P or M adds
                            ' nothing and leaves kingaku as it was.
                            resultRow.KishuZandaka += zandakaDatas(0).KishuZandaka * seifuFactor
                            kingaku = resultRow.KishuZandaka
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.KishuZandaka += -1 * zandakaDatas(0).KishuZandaka * seifuFactor
                            kingaku = resultRow.KishuZandaka
                        End If

                        ' The opening balance counts toward keeping the line only when
                        ' kingakuTanni is "1".
                        If kingakuTanni.Equals(("1")) Then
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月０残高
                        If kessanShiwake.Equals("1") Then

                            ' Zandaka1 is not gated on the month number; kessanShiwake "1" reads
                            ' Zandaka1, "0" reads Zandaka1KessanNashi, and any other value adds
                            ' nothing to any month column.
                            If rows(j).SeifuKbn.Equals("P") Then
                                resultRow.Zandaka1 += zandakaDatas(0).Zandaka1 * seifuFactor
                            ElseIf rows(j).SeifuKbn.Equals("M") Then
                                resultRow.Zandaka1 += -1 * zandakaDatas(0).Zandaka1 * seifuFactor
                            End If
                            kingaku = resultRow.Zandaka1
                        ElseIf kessanShiwake.Equals("0") Then

                            If rows(j).SeifuKbn.Equals("P") Then
                                resultRow.Zandaka1 += zandakaDatas(0).Zandaka1KessanNashi * seifuFactor
                            ElseIf rows(j).SeifuKbn.Equals("M") Then
                                resultRow.Zandaka1 += -1 * zandakaDatas(0).Zandaka1KessanNashi * seifuFactor
                            End If
                            kingaku = resultRow.Zandaka1
                        End If
                        If kingaku <> 0 Then
                            flag = True
                        End If

                        '月１残高
                        If resultRow.Tsukisu >= 2 Then

                            ' Columns 2 to 13 are gated on the month number, so month t fills
                            ' columns 1 through t and leaves later columns untouched. Example: for
                            ' month 3 only Zandaka1, Zandaka2 and Zandaka3 receive balances, and
                            ' kingaku ends as Zandaka3.
                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka2 += zandakaDatas(0).Zandaka2 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka2 += -1 * zandakaDatas(0).Zandaka2 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka2 += zandakaDatas(0).Zandaka2KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka2 += -1 * zandakaDatas(0).Zandaka2KessanNashi * seifuFactor
                                End If
                            End If
                            ' kingaku is reassigned even when kessanShiwake matched neither value,
                            ' so it keeps tracking the highest column reached.
                            kingaku = resultRow.Zandaka2
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If
                        '月２残高
                        If resultRow.Tsukisu >= 3 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka3 += zandakaDatas(0).Zandaka3 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka3 += -1 * zandakaDatas(0).Zandaka3 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka3 += zandakaDatas(0).Zandaka3KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka3 += -1 * zandakaDatas(0).Zandaka3KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka3
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月３残高
                        If resultRow.Tsukisu >= 4 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka4 += zandakaDatas(0).Zandaka4 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka4 += -1 * zandakaDatas(0).Zandaka4 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka4 += zandakaDatas(0).Zandaka4KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka4 += -1 * zandakaDatas(0).Zandaka4KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka4
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月４残高
                        If resultRow.Tsukisu >= 5 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka5 += zandakaDatas(0).Zandaka5 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka5 += -1 * zandakaDatas(0).Zandaka5 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka5 += zandakaDatas(0).Zandaka5KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka5 += -1 * zandakaDatas(0).Zandaka5KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka5
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月５残高
                        If resultRow.Tsukisu >= 6 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka6 += zandakaDatas(0).Zandaka6 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka6 += -1 * zandakaDatas(0).Zandaka6 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka6 += zandakaDatas(0).Zandaka6KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka6 += -1 * zandakaDatas(0).Zandaka6KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka6
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月６残高
                        If resultRow.Tsukisu >= 7 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka7 += zandakaDatas(0).Zandaka7 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka7 += -1 * zandakaDatas(0).Zandaka7 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka7 += zandakaDatas(0).Zandaka7KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka7 += -1 * zandakaDatas(0).Zandaka7KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka7
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月７残高
                        If resultRow.Tsukisu >= 8 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka8 += zandakaDatas(0).Zandaka8 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka8 += -1 * zandakaDatas(0).Zandaka8 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka8 += zandakaDatas(0).Zandaka8KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka8 += -1 * zandakaDatas(0).Zandaka8KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka8
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月８残高
                        If resultRow.Tsukisu >= 9 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka9 += zandakaDatas(0).Zandaka9 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka9 += -1 * zandakaDatas(0).Zandaka9 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka9 += zandakaDatas(0).Zandaka9KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka9 += -1 * zandakaDatas(0).Zandaka9KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka9
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月９残高
                        If resultRow.Tsukisu >= 10 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka10 += zandakaDatas(0).Zandaka10 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka10 += -1 * zandakaDatas(0).Zandaka10 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka10 += zandakaDatas(0).Zandaka10KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka10 += -1 * zandakaDatas(0).Zandaka10KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka10
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月10残高
                        If resultRow.Tsukisu >= 11 Then
                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka11 += zandakaDatas(0).Zandaka11 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka11 += -1 * zandakaDatas(0).Zandaka11 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka11 += zandakaDatas(0).Zandaka11KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka11 += -1 * zandakaDatas(0).Zandaka11KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka11
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月11残高
                        If resultRow.Tsukisu >= 12 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka12 += zandakaDatas(0).Zandaka12 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka12 += -1 * zandakaDatas(0).Zandaka12 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka12 += zandakaDatas(0).Zandaka12KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka12 += -1 * zandakaDatas(0).Zandaka12KessanNashi * seifuFactor
                                End If
                            End If
                            kingaku = resultRow.Zandaka12
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        '月12残高
                        If resultRow.Tsukisu >= 13 Then

                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka13 += zandakaDatas(0).Zandaka13 * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka13 += -1 * zandakaDatas(0).Zandaka13 * seifuFactor
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.Zandaka13 += zandakaDatas(0).Zandaka13KessanNashi * seifuFactor
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.Zandaka13 += -1 * zandakaDatas(0).Zandaka13KessanNashi * seifuFactor
                                End If
                            End If
                            ' A month number of 13 or more fills all thirteen columns and leaves
                            ' kingaku at Zandaka13.
                            kingaku = resultRow.Zandaka13
                            If kingaku <> 0 Then
                                flag = True
                            End If
                        End If

                        ' TokiHassei is the output month's balance minus the opening balance, both
                        ' read from the running sums, so with several accounts it is recomputed
                        ' after each one and ends as the total change. Example: openings 100 and
                        ' 50, month balances 160 and 70: after the first account 160 - 100 = 60,
                        ' after the second 230 - 150 = 80. The P and M branches match because the
                        ' signs are already applied.
                        If tsukisu > 0 Then '月０時発生算出
                            If kessanShiwake.Equals("1") Then

                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.TokiHassei = kingaku - resultRow.KishuZandaka
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.TokiHassei = kingaku - resultRow.KishuZandaka
                                End If

                            ElseIf kessanShiwake.Equals("0") Then
                                If rows(j).SeifuKbn.Equals("P") Then
                                    resultRow.TokiHassei = kingaku - resultRow.KishuZandaka
                                ElseIf rows(j).SeifuKbn.Equals("M") Then
                                    resultRow.TokiHassei = kingaku - resultRow.KishuZandaka
                                End If
                            End If
                        End If
                        ' Runs for the first account at which the running sums become nonzero; the
                        ' labels come from the layout row whose InyoKamokuNaibuID is that account,
                        ' which need not be the row that owns the position.
                        If flag AndAlso inyoKamokuCounter = 0 Then

                            inyoKamokuCounter = 1

                            findCondition.Remove(0, findCondition.Length)
                            findCondition.Append(" InyoKamokuNaibuID = " & CStr(zandakaDatas(0).KamokuNaibuID))
                            Dim kamokuOrderRows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow() = _
                                CType(vZaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(findCondition.ToString), _
                                      VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                            If kamokuOrderRows.Length > 0 Then
                                ' NameKakkoKbn 1, 2 or 3 picks one of three bracket pairs; any
                                ' other value leaves both bracket columns unassigned.
                                Select Case kamokuOrderRows(0).NameKakkoKbn
                                    Case "1"
                                        resultRow.KamokuNameLeftKakko = "【"
                                        resultRow.KamokuNameRightKakko = "】"
                                    Case "2"
                                        resultRow.KamokuNameLeftKakko = "〔"
                                        resultRow.KamokuNameRightKakko = "〕"
                                    Case "3"
                                        resultRow.KamokuNameLeftKakko = "（"
                                        resultRow.KamokuNameRightKakko = "）"
                                End Select

                                ' NameKbn "0" takes the account's display name and "1" the line's
                                ' specified name, both with full-width and half-width spaces
                                ' removed; another value leaves KamokuName unassigned.
                                If rows(j).NameKbn.Equals("0") Then
                                    '伝票表示名称
                                    resultRow.KamokuName = _
                                        Replace(Replace(kamokuOrderRows(0).KamokuHyojiName, "　", ""), " ", "")
                                ElseIf rows(j).NameKbn.Equals("1") Then
                                    '指定名称
                                    resultRow.KamokuName = _
                                        Replace(Replace(rows(j).ShiteiHyojiNameH, "　", ""), " ", "")
                                End If

                                ' A null KasenKbn clears both style columns; otherwise AmikakeKbn
                                ' starts equal to KasenKbn, and only KasenKbn is later adjusted by
                                ' CreateReportData.
                                If kamokuOrderRows(0).IsKasenKbnNull Then
                                    resultRow.SetKasenKbnNull()
                                    resultRow.SetAmikakeKbnNull()
                                Else
                                    resultRow.KasenKbn = CInt(kamokuOrderRows(0).KasenKbn)
                                    resultRow.AmikakeKbn = resultRow.KasenKbn
                                End If
                                ' KamokuCodeChar is copied only when the layout row has a
                                ' KamokuCode; otherwise KamokuCode stays unassigned.
                                If Not kamokuOrderRows(0).IsKamokuCodeNull Then
                                    resultRow.KamokuCode = kamokuOrderRows(0).KamokuCodeChar
                                End If
                                ' Taken from the position's own layout row k, not from the account
                                ' row that supplied the name.
                                sHyojiCodeMode = zChohyoOrderRows(k).CodeOutputKbn
                            End If
                        End If
                        ' Counted for every found account regardless of flag; ZandakaZeroCheck
                        ' looks at all thirteen columns, not only those up to the output month.
                        If Not ZandakaZeroCheck(zandakaDatas(0), kessanShiwake) Then
                            inyoKamokuCountMax += 1
                        End If
                    End If
                Next
                ' Replaces the code copied from one account with a mask when code output mode is
                ' "0" and two or more referenced accounts have balances. Example: three accounts,
                ' two with a nonzero month balance, give a count of 2 and the code "****".
                If sHyojiCodeMode.Equals("0") AndAlso inyoKamokuCountMax > 1 Then
                     resultRow.KamokuCode = "****"
                End If
                ' The keep test rereads the finished sums instead of the per-account flag, so a
                ' position whose accounts cancel out is dropped. Example: +500 and -500 leave
                ' every column zero and the row is discarded, even though the first account
                ' already copied its labels.
                flag = False
                If kingakuTanni.Equals(("1")) Then
                    If resultRow.KishuZandaka <> 0 Then
                        flag = True
                    End If
                End If
                If resultRow.Zandaka1 <> 0 Then
                    flag = True
                End If

                If resultRow.Zandaka2 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka3 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka4 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka5 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka6 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka7 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka8 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka9 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka10 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka11 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka12 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka13 <> 0 Then
                    flag = True
                End If

                ' 金額単位:1 = 千円
                If kingakuTanni.Equals("1") Then
                    ' The keep flag was decided on yen amounts before this scaling, so a line
                    ' whose amounts are nonzero but under 1000 in size is still added. Example:
                    ' 1,234,567 becomes 1234.567 before Math.RoundDown with 0 digits. TokiHassei
                    ' is scaled from its own yen value, not rebuilt from the scaled columns.
                    resultRow.KishuZandaka = Math.RoundDown(resultRow.KishuZandaka / 1000, 0)
                    resultRow.Zandaka1 = Math.RoundDown(resultRow.Zandaka1 / 1000, 0)
                    resultRow.Zandaka2 = Math.RoundDown(resultRow.Zandaka2 / 1000, 0)
                    resultRow.Zandaka3 = Math.RoundDown(resultRow.Zandaka3 / 1000, 0)
                    resultRow.Zandaka4 = Math.RoundDown(resultRow.Zandaka4 / 1000, 0)
                    resultRow.Zandaka5 = Math.RoundDown(resultRow.Zandaka5 / 1000, 0)
                    resultRow.Zandaka6 = Math.RoundDown(resultRow.Zandaka6 / 1000, 0)
                    resultRow.Zandaka7 = Math.RoundDown(resultRow.Zandaka7 / 1000, 0)
                    resultRow.Zandaka8 = Math.RoundDown(resultRow.Zandaka8 / 1000, 0)
                    resultRow.Zandaka9 = Math.RoundDown(resultRow.Zandaka9 / 1000, 0)
                    resultRow.Zandaka10 = Math.RoundDown(resultRow.Zandaka10 / 1000, 0)
                    resultRow.Zandaka11 = Math.RoundDown(resultRow.Zandaka11 / 1000, 0)
                    resultRow.Zandaka12 = Math.RoundDown(resultRow.Zandaka12 / 1000, 0)
                    resultRow.Zandaka13 = Math.RoundDown(resultRow.Zandaka13 / 1000, 0)
                    resultRow.TokiHassei = Math.RoundDown(resultRow.TokiHassei / 1000, 0)

                End If

                ' A row from NewC_ZaiRengetsuTaishakuOutputMeisaiRow stays detached until added
                ' here, so a row that fails the test leaves the table unchanged.
                If flag Then
                    result.C_ZaiRengetsuTaishakuOutputMeisai.AddC_ZaiRengetsuTaishakuOutputMeisaiRow(resultRow)
                End If

            End If
        Next
        Return result

    End Function

    ''' <summary>
    ''' Builds one detail row per total line (GyoKbn 2) from a single balance row whose GokeiNaibuID
    ''' equals the line's InyoKamokuNaibuID; a line with no balance row produces nothing. Amounts
    ''' are assigned rather than summed, and their sign comes only from the line's SeifuKbn. Names,
    ''' brackets and line style all come from the line itself, and no KamokuCode is set on these
    ''' rows.
    ''' </summary>
    Private Function GetGokeiKamokuZandakaData(ByVal userContext As UserContextData, _
                               ByVal vZaiChohyoOrderExData As VZaiChohyoOrderExData, _
                               ByVal cZaiGokeiKamokuZandaka As CZaiGokeiKamokuZandakaData, _
                               ByVal tsukisu As Integer, _
                               ByVal kessanShiwake As String, _
                               ByVal kingakuTanni As String) As CZaiRengetsuTaishakuOutputMeisaiData

        Dim result As New CZaiRengetsuTaishakuOutputMeisaiData
        Dim resultRow As CZaiRengetsuTaishakuOutputMeisaiData.C_ZaiRengetsuTaishakuOutputMeisaiRow
        Dim rows As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()
        Dim tougetsuZandaka As Decimal

        ' No sort is applied because MakeBumonYosanKanriOutputMeisai re-sorts the merged rows;
        ' lines arrive in the order of the filtered layout copy.
        rows = DirectCast(vZaiChohyoOrderExData.V_ZaiChohyoOrderEx.Select(" GyoKbn = 2 "), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        For j As Integer = 0 To rows.Length - 1
            ' Several total lines may reference the same GokeiNaibuID, and each of them produces
            ' its own row.
            Dim datas As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow() = DirectCast(cZaiGokeiKamokuZandaka.C_ZaiGokeiKamokuZandaka.Select("GokeiNaibuID = " & CStr(rows(j).InyoKamokuNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
            If datas.Length > 0 Then
                resultRow = result.C_ZaiRengetsuTaishakuOutputMeisai.NewC_ZaiRengetsuTaishakuOutputMeisaiRow
                resultRow.HeaderID = tsukisu
                'ヘッダーID
                resultRow.Tsukisu = tsukisu
                '月数インデックス
                resultRow.HyoKbn = rows(j).HyoKbn
                '表区分
                resultRow.GyoRenban = rows(j).GyoRenban
                '行連番
                resultRow.GyoKbn = rows(j).GyoKbn
                '行区分
                Dim nameKakkoKbn As String = rows(j).NameKakkoKbn
                ' Brackets come from the total line's own NameKakkoKbn, with the same three pairs
                ' as account lines; other values leave them unassigned.
                Select Case nameKakkoKbn
                    Case "1"
                        resultRow.KamokuNameLeftKakko = "【"
                        resultRow.KamokuNameRightKakko = "】"
                    Case "2"
                        resultRow.KamokuNameLeftKakko = "〔"
                        resultRow.KamokuNameRightKakko = "〕"
                    Case "3"
                        resultRow.KamokuNameLeftKakko = "（"
                        resultRow.KamokuNameRightKakko = "）"
                End Select

                ' NameKbn "0" uses the total's display name and "1" the line's specified name,
                ' with spaces removed as for account lines.
                If rows(j).NameKbn.Equals("0") Then
                    '伝票表示名称
                    resultRow.KamokuName = _
                        Replace(Replace(rows(j).GokeiHyojiName, "　", ""), " ", "")
                ElseIf rows(j).NameKbn.Equals("1") Then
                    '指定名称
                    resultRow.KamokuName = _
                        Replace(Replace(rows(j).ShiteiHyojiNameH, "　", ""), " ", "")
                End If
                ' Declared per line, so each total line is judged only on its own amounts.
                Dim flag As Boolean = False
                '月０残高
                If rows(j).SeifuKbn.Equals("P") Then
                    ' The opening balance is taken whatever kessanShiwake is: P keeps the stored
                    ' sign, M flips it, and any other SeifuKbn leaves KishuZandaka unassigned.
                    resultRow.KishuZandaka = datas(0).KishuZandaka
                ElseIf rows(j).SeifuKbn.Equals("M") Then
                    resultRow.KishuZandaka = -1 * datas(0).KishuZandaka
                End If

                '月１残高
                If kessanShiwake.Equals("1") Then

                    If rows(j).SeifuKbn.Equals("P") Then
                        resultRow.Zandaka1 = datas(0).Zandaka1
                    ElseIf rows(j).SeifuKbn.Equals("M") Then
                        resultRow.Zandaka1 = -1 * datas(0).Zandaka1
                    End If
                    ' tougetsuZandaka ends as the balance of the output month, the last
                    ' column filled below, and feeds TokiHassei.
                    tougetsuZandaka = resultRow.Zandaka1

                ElseIf kessanShiwake.Equals("0") Then
                    If rows(j).SeifuKbn.Equals("P") Then
                        resultRow.Zandaka1 = datas(0).Zandaka1KessanNashi
                    ElseIf rows(j).SeifuKbn.Equals("M") Then
                        resultRow.Zandaka1 = -1 * datas(0).Zandaka1KessanNashi
                    End If
                    tougetsuZandaka = resultRow.Zandaka1
                End If

                ' As for account lines, month t fills Zandaka1 through Zandaka t, and
                ' tougetsuZandaka follows the last column filled.
                If resultRow.Tsukisu >= 2 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka2 = datas(0).Zandaka2
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka2 = -1 * datas(0).Zandaka2
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka2 = datas(0).Zandaka2KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka2 = -1 * datas(0).Zandaka2KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka2
                End If
                If resultRow.Tsukisu >= 3 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka3 = datas(0).Zandaka3
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka3 = -1 * datas(0).Zandaka3
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka3 = datas(0).Zandaka3KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka3 = -1 * datas(0).Zandaka3KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka3
                End If
                If resultRow.Tsukisu >= 4 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka4 = datas(0).Zandaka4
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka4 = -1 * datas(0).Zandaka4
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka4 = datas(0).Zandaka4KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka4 = -1 * datas(0).Zandaka4KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka4
                End If
                If resultRow.Tsukisu >= 5 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka5 = datas(0).Zandaka5
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka5 = -1 * datas(0).Zandaka5
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka5 = datas(0).Zandaka5KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka5 = -1 * datas(0).Zandaka5KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka5
                End If
                If resultRow.Tsukisu >= 6 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka6 = datas(0).Zandaka6
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka6 = -1 * datas(0).Zandaka6
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka6 = datas(0).Zandaka6KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka6 = -1 * datas(0).Zandaka6KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka6
                End If
                If resultRow.Tsukisu >= 7 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka7 = datas(0).Zandaka7
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka7 = -1 * datas(0).Zandaka7
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka7 = datas(0).Zandaka7KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka7 = -1 * datas(0).Zandaka7KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka7

                End If

                If resultRow.Tsukisu >= 8 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka8 = datas(0).Zandaka8
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka8 = -1 * datas(0).Zandaka8
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka8 = datas(0).Zandaka8KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka8 = -1 * datas(0).Zandaka8KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka8

                End If
                If resultRow.Tsukisu >= 9 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka9 = datas(0).Zandaka9
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka9 = -1 * datas(0).Zandaka9
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka9 = datas(0).Zandaka9KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka9 = -1 * datas(0).Zandaka9KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka9

                End If
                If resultRow.Tsukisu >= 10 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka10 = datas(0).Zandaka10
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka10 = -1 * datas(0).Zandaka10
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka10 = datas(0).Zandaka10KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka10 = -1 * datas(0).Zandaka10KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka10

                End If
                If resultRow.Tsukisu >= 11 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka11 = datas(0).Zandaka11
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka11 = -1 * datas(0).Zandaka11
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka11 = datas(0).Zandaka11KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka11 = -1 * datas(0).Zandaka11KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka11

                End If
                If resultRow.Tsukisu >= 12 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka12 = datas(0).Zandaka12
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka12 = -1 * datas(0).Zandaka12
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka12 = datas(0).Zandaka12KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka12 = -1 * datas(0).Zandaka12KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka12

                End If
                If resultRow.Tsukisu >= 13 Then
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka13 = datas(0).Zandaka13
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka13 = -1 * datas(0).Zandaka13
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.Zandaka13 = datas(0).Zandaka13KessanNashi
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.Zandaka13 = -1 * datas(0).Zandaka13KessanNashi
                        End If
                    End If
                    tougetsuZandaka = resultRow.Zandaka13

                End If

                ' The opening balance is subtracted with the line's sign applied. Example:
                ' SeifuKbn M, stored opening 1000 and month balance 1500: the column holds -1500,
                ' and -1500 - (-1000) gives -500, which is -1 times the unsigned change of 500.
                If tsukisu > 0 Then '月０時発生算出
                    If kessanShiwake.Equals("1") Then

                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.TokiHassei = tougetsuZandaka - datas(0).KishuZandaka
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.TokiHassei = tougetsuZandaka - (datas(0).KishuZandaka * -1)
                        End If

                    ElseIf kessanShiwake.Equals("0") Then
                        If rows(j).SeifuKbn.Equals("P") Then
                            resultRow.TokiHassei = tougetsuZandaka - datas(0).KishuZandaka
                        ElseIf rows(j).SeifuKbn.Equals("M") Then
                            resultRow.TokiHassei = tougetsuZandaka - (datas(0).KishuZandaka * -1)
                        End If
                    End If
                End If

                ' KasenKbn comes from the total line; AmikakeKbn either mirrors it or both columns
                ' become null.
                If rows(j).IsKasenKbnNull Then
                    resultRow.SetKasenKbnNull()
                    resultRow.SetAmikakeKbnNull()
                Else
                    resultRow.KasenKbn = CInt(rows(j).KasenKbn)
                    resultRow.AmikakeKbn = resultRow.KasenKbn
                End If

                ' Same keep rule as account lines: the opening balance counts only in thousand-yen
                ' mode, and all thirteen columns are checked on the unscaled amounts.
                If kingakuTanni.Equals(("1")) Then
                    If resultRow.KishuZandaka <> 0 Then
                        flag = True
                    End If
                End If
                If resultRow.Zandaka1 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka2 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka3 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka4 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka5 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka6 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka7 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka8 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka9 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka10 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka11 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka12 <> 0 Then
                    flag = True
                End If
                If resultRow.Zandaka13 <> 0 Then
                    flag = True
                End If

                ' 金額単位:1 = 千円
                If kingakuTanni.Equals("1") Then
                    ' Scaling runs after the keep test, exactly as in GetKamokuZandakaData, so
                    ' kept rows may show zero after division.
                    resultRow.KishuZandaka = Math.RoundDown(resultRow.KishuZandaka / 1000, 0)
                    resultRow.Zandaka1 = Math.RoundDown(resultRow.Zandaka1 / 1000, 0)
                    resultRow.Zandaka2 = Math.RoundDown(resultRow.Zandaka2 / 1000, 0)
                    resultRow.Zandaka3 = Math.RoundDown(resultRow.Zandaka3 / 1000, 0)
                    resultRow.Zandaka4 = Math.RoundDown(resultRow.Zandaka4 / 1000, 0)
                    resultRow.Zandaka5 = Math.RoundDown(resultRow.Zandaka5 / 1000, 0)
                    resultRow.Zandaka6 = Math.RoundDown(resultRow.Zandaka6 / 1000, 0)
                    resultRow.Zandaka7 = Math.RoundDown(resultRow.Zandaka7 / 1000, 0)
                    resultRow.Zandaka8 = Math.RoundDown(resultRow.Zandaka8 / 1000, 0)
                    resultRow.Zandaka9 = Math.RoundDown(resultRow.Zandaka9 / 1000, 0)
                    resultRow.Zandaka10 = Math.RoundDown(resultRow.Zandaka10 / 1000, 0)
                    resultRow.Zandaka11 = Math.RoundDown(resultRow.Zandaka11 / 1000, 0)
                    resultRow.Zandaka12 = Math.RoundDown(resultRow.Zandaka12 / 1000, 0)
                    resultRow.Zandaka13 = Math.RoundDown(resultRow.Zandaka13 / 1000, 0)
                    resultRow.TokiHassei = Math.RoundDown(resultRow.TokiHassei / 1000, 0)

                End If

                If flag Then
                    result.C_ZaiRengetsuTaishakuOutputMeisai.AddC_ZaiRengetsuTaishakuOutputMeisaiRow(resultRow)
                End If

            End If
        Next

        Return result

    End Function

    ''' <summary>
    ''' Returns True only when all thirteen month balances of the kind chosen by kessanKbn are zero.
    ''' "1" checks the ZandakaN columns, and any other value, not just "0", checks the
    ''' ZandakaNKessanNashi columns. The opening balance is not examined, so an account with only an
    ''' opening balance counts as zero.
    ''' </summary>
    Private Function ZandakaZeroCheck(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                      ByVal kessanKbn As String) As Boolean
        Dim sucessFlg As Boolean = False
        Dim COUNTER As Integer = 0

        If kessanKbn.Equals("1") Then

            If row.Zandaka1 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka2 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka3 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka4 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka5 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka6 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka7 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka8 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka9 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka10 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka11 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka12 = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka13 = 0 Then
                COUNTER += 1
            End If
        Else
            If row.Zandaka1KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka2KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka3KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka4KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka5KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka6KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka7KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka8KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka9KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka10KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka11KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka12KessanNashi = 0 Then
                COUNTER += 1
            End If
            If row.Zandaka13KessanNashi = 0 Then
                COUNTER += 1
            End If
        End If
        ' COUNTER reaches 13 only when every checked column was zero; a single nonzero month gives
        ' 12 and a False result.
        If COUNTER = 13 Then
            sucessFlg = True
        End If
        Return sucessFlg
    End Function

#End Region

End Class
