' Builds the data for a month-by-month budget management report. CreateReportData stores the
' chosen period kind and month range, calls the inherited GetData, then runs MakeHeaderData before
' MakeMeisaiData on one shared result object. MakeHeaderData creates one single-row header dataset
' per month with the fiscal period, submission date, headcounts and office name. MakeMeisaiData
' pairs each month with the header at the same list index and calls CreateYosanKanriMeisaiData,
' which fills order, balance and budget datasets through CreateGassanData and executeGassan. For
' each filled order row it then computes one detail row, and keeps it only if
' MeisaiRowOutputHandan accepts it. The per-month getters pick debit or credit columns 1 to 13,
' with or without closing entries according to OutPutStyleRow, and the two CheckTaishoGyo
' overrides decide which kamoku and gokei rows count as targets.
Imports Jalnorex.Ixvorio
Imports Jalnorex.Ixvorio.Framework
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ka.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ka.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

''' <summary>
''' ZaiKaYosanKanri帳票データ作成クラス
''' </summary>
Public Class ZaiKaYosanKanriFormOutputCreateLogic
    Inherits ZaiKaYosanKanriOutputCreateLogic

    ''' <summary>
    ''' Nothing is set up here. CreateReportData assigns the user context and the period fields that
    ''' MakeHeaderData and MakeMeisaiData read, so it has to run before either of them.
    ''' </summary>
    Public Sub New()
    End Sub

    ''' <summary>
    ''' 帳票データを作成します
    ''' </summary>
    ''' <param name="userContext">ユーザー情報</param>
    ''' <param name="inputData">画面入力データ</param>
    ''' <returns>帳票データ</returns>
    ''' <remarks></remarks>
    Public Overrides Function CreateReportData(ByVal userContext As UserContextData, ByVal inputData As ZaiKaYosanKanriInputData) As ResultData
        '情報を設定する
        m_UserContext = userContext
        ' MakeHeaderData and MakeMeisaiData read these fields, so they are stored before any
        ' data is built.
        m_KiKbn = inputData.KiKbn
        ' TsukiSuFrom and TsukiSuTo are an inclusive month range. Both Make methods compute the
        ' same count from them, so the header list and the detail list end up the same length and
        ' line up by index.
        m_TsukiSuFrom = inputData.TsukiSuFrom
        m_TsukiSuTo = inputData.TsukiSuTo

        '帳票出力に必要なデータを取得する
        GetData(userContext)

        ' The flag starts False and is raised only by MakeMeisaiData. The header must be built
        ' before the details, because the details read the headcounts from it.
        Dim commonResultData As New ZaiKaYosanKanriFormOutputResultData()
        commonResultData.OutputDataFlg = False
        ' The inherited output style dataset is attached to the result so it travels with the
        ' header and detail lists.
        commonResultData.OutputStyleDs = OutPutStyleDs
        ' The report number is a fixed constant for this report and does not depend on the input
        ' data.
        commonResultData.ChohyoNumber = 13

        '帳票データを作成する
        'ヘッダーデータの作成
        MakeHeaderData(commonResultData)
        '明細データの作成
        MakeMeisaiData(commonResultData)

        ' At this point the result holds the header list, the detail list and the flag. Callers
        ' can read OutputDataFlg to tell whether any month produced a detail row.
        Return commonResultData
    End Function

    ''' <summary>
    ''' ヘッダー情報を生成する
    ''' </summary>
    ''' <param name="resultData">帳票データ</param>
    ''' <remarks></remarks>
    Protected Sub MakeHeaderData(ByVal resultData As ZaiKaYosanKanriFormOutputResultData)
        ' The fiscal-year entries are fetched for the current user. Only their KiKbn,
        ' FromJigyoNendo and ToJigyoNendo are used below.
        Dim zaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic()
        Dim datautil As DateUtil
        Dim target As ZaiFw6JigyoNendoData()
        target = New ZaiFw6JigyoNendoData(5) {}
        target = zaiFwTsukisuCalcLogic.GetJigyoNendo(Me.UserContext)

        'ヘッダー行(帳票の上の部分)
        Dim headerlist As List(Of CZaiYosanKanriFormOutputHeaderData)
        Dim headerRow As CZaiYosanKanriFormOutputHeaderData.C_ZaiYosanKanriFormOutputHeaderRow
        Dim headerRowds As CZaiYosanKanriFormOutputHeaderData

        ' The fiscal period for the selected KiKbn is picked from at least six entries, and
        ' the last matching entry wins. If none match, the period fields keep whatever values
        ' they had before.
        For i As Integer = 0 To 5
            ' m_KiKbn is the same value that later chooses how the headcounts are read: the month
            ' columns when it is 1, and the Tsuki13 column when it is 0.
            If target(i).KiKbn = m_KiKbn Then
                ' These inherited fields carry the chosen period into the header loop, where both
                ' dates are converted to Japanese era for every month.
                m_FromJigyoNendo = target(i).FromJigyoNendo
                m_ToJigyoNendo = target(i).ToJigyoNendo
            End If
        Next i

        Dim sortedTsukisuView As New DataView()
        ' This is the table's own DefaultView and not a separate view. The RowFilter set in the
        ' loop therefore stays on the table after this method returns, holding the last month's
        ' filter.
        sortedTsukisuView = m_TsukisuData.C_ZaiTsukisu.DefaultView
        ' One DateUtil is reused for every era conversion in the loop.
        datautil = New DateUtil
        Dim JpnEra As JapaneseEra
        Dim m As New Framework.Library.Math
        Dim recordCount As Integer
        ' The number of months covered is the inclusive range. For example, months 4 to 6 give
        ' 6 - 4 + 1 = 3 header rows. When TsukiSuTo is below TsukiSuFrom the count is zero or
        ' less and the lists stay empty.
        recordCount = m_TsukiSuTo - m_TsukiSuFrom + 1

        Dim headerRecordData As New CZaiYosanKanriFormOutputHeaderData()
        headerlist = New List(Of CZaiYosanKanriFormOutputHeaderData)

        ' Offset i stands for month TsukiSuFrom + i. For example, From 4 and i 2 give Tsukisu 6.
        For i As Integer = 0 To recordCount - 1
            ' The list entry is added before its row exists. The row is attached only at the end
            ' of this iteration, after every field on it has been set.
            headerRowds = New CZaiYosanKanriFormOutputHeaderData()
            headerlist.Add(headerRowds)

            'ヘッダー行設定
            headerRow = headerRowds.C_ZaiYosanKanriFormOutputHeader.NewC_ZaiYosanKanriFormOutputHeaderRow
            With headerRow
                ' Tsukisu is the month number for this row. It drives every column choice below,
                ' from the Tsukisu filter to the Tsuki columns of the headcount table.
                .Tsukisu = m_TsukiSuFrom + i

                ' The fiscal period bounds are the same for every month. Only Tsukisu and the
                ' submission fields vary per row.
                JpnEra = datautil.ToJapaneseEra(m_FromJigyoNendo)
                ' The period start is split into era, year, month and day fields taken from the
                ' converted value.
                .FromJigyoNendoEra = JpnEra.Era
                .FromJigyoNendoYY = JpnEra.Year
                .FromJigyoNendoMM = JpnEra.Month
                .FromJigyoNendoDD = JpnEra.Day

                ' The period end is converted the same way. Both conversions repeat for every
                ' month, although their inputs do not change inside the loop.
                JpnEra = datautil.ToJapaneseEra(m_ToJigyoNendo)
                .ToJigyoNendoEra = JpnEra.Era
                .ToJigyoNendoYY = JpnEra.Year
                .ToJigyoNendoMM = JpnEra.Month
                .ToJigyoNendoDD = JpnEra.Day

                ' The filter text is built from the integer month, for example "Tsukisu = 13" for
                ' the closing period.
                sortedTsukisuView.RowFilter = "Tsukisu = " + .Tsukisu.ToString()
                ' sortedTsukisuView is the same object as C_ZaiTsukisu.DefaultView, so the
                ' RowFilter set just above also narrows DefaultView. Index 0 is therefore the
                ' first C_ZaiTsukisu row for this Tsukisu. If no row matches, indexing fails
                ' for that month.
                JpnEra = datautil.ToJapaneseEra(CType(m_TsukisuData.C_ZaiTsukisu.DefaultView(0)("KikanTo"), DateTime))
                '予算管理表用の表出力は通常の表と異なり各月の提出月が常に入っている
                '(期が変わることで提出月は変わらないため)
                .TeishutsuEra = JpnEra.Era
                ' The submission year and month come from the KikanTo date of the matched Tsukisu
                ' row, so each month shows its own submission date.
                .TeishutsuYear = JpnEra.Year
                .TeishutsuMonth = JpnEra.Month
                ' Month 13 is the closing period and is labelled 決算 instead of a month count.
                If .Tsukisu = 13 Then
                    .TeishutsuTsukiSu = "決算"
                Else
                    ' Other months show the number followed by ヶ. For example, 5 becomes 5ヶ.
                    .TeishutsuTsukiSu = .Tsukisu.ToString() + "ヶ"
                End If

                Dim view As New DataView
                view = ZenshaNinzu.DefaultView
                ' sum is shared by the sales and production averages. It is reset to 0 before the
                ' production loop so the sales total does not leak into it. Because it is declared
                ' inside the loop with an initializer, it also restarts at 0 for each month.
                Dim sum As Decimal = 0

                ' Both selections are made again for every month, in ZenshaNinzu row order. With
                ' no SetteiKbn 1 row, the two sales fields are never assigned for the month. The
                ' production fields are still handled by the separate block further down.
                Dim eigyoninzuRows() As DataRow = ZenshaNinzu.Select("SetteiKbn = 1")
                Dim seizoninzuRows() As DataRow = ZenshaNinzu.Select("SetteiKbn = 2")
                If 0 < eigyoninzuRows.Length Then
                    '今月の営業人数
                    If m_KiKbn = 1 Then
                        If 0 < seizoninzuRows.Length Then
                            ' The current-month sales headcount includes the production
                            ' headcount (SetteiKbn 2) when such a row exists. Only the first
                            ' row of each SetteiKbn is used. When KiKbn is 1 the column for
                            ' this month is read, and when it is 0 the Tsuki13 column is read
                            ' for every month. Any other KiKbn leaves the field unset.
                            .TogetsuEigyoNinzu = NullReplace.NDec(eigyoninzuRows(0)("Tsuki" + .Tsukisu.ToString())) + NullReplace.NDec(seizoninzuRows(0)("Tsuki" + .Tsukisu.ToString()))
                        Else
                            .TogetsuEigyoNinzu = NullReplace.NDec(eigyoninzuRows(0)("Tsuki" + .Tsukisu.ToString()))
                        End If
                    ElseIf m_KiKbn = 0 Then
                        ' KiKbn 0 ignores the month and always reads Tsuki13. For example, Tsuki13
                        ' values of 8 for sales and 4 for production give 12 for every month.
                        If 0 < seizoninzuRows.Length Then
                            .TogetsuEigyoNinzu = NullReplace.NDec(eigyoninzuRows(0)("Tsuki13")) + NullReplace.NDec(seizoninzuRows(0)("Tsuki13"))
                        Else
                            .TogetsuEigyoNinzu = NullReplace.NDec(eigyoninzuRows(0)("Tsuki13"))
                        End If
                    End If

                    '平均営業人数
                    If m_KiKbn = 1 Then
                        ' The loop starts at month 1, not at TsukiSuFrom. The average therefore
                        ' covers every month from the start of the period up to this row's month,
                        ' even when the report shows a later range.
                        For tn As Integer = 1 To .Tsukisu
                            If 0 < seizoninzuRows.Length Then
                                ' When a production row exists, each month's sales and production
                                ' headcounts are added together before summing. For example, 8 + 2
                                ' and 9 + 2 give 21 over two months.
                                sum += NullReplace.NDec(eigyoninzuRows(0)("Tsuki" + tn.ToString())) + NullReplace.NDec(seizoninzuRows(0)("Tsuki" + tn.ToString()))
                            Else
                                sum += NullReplace.NDec(eigyoninzuRows(0)("Tsuki" + tn.ToString()))
                            End If
                        Next
                        ' The average headcount is the sum of months 1 to Tsukisu divided by
                        ' Tsukisu, kept to two places. For example, 10 + 10 + 11 = 31, and 31
                        ' / 3 = 10.333..., giving 10.33. At Tsukisu 13 the closing month is
                        ' included and the divisor is 13.
                        sum = Math.RoundDownAfterPoint((sum / (.Tsukisu)), 2)

                        ' The average is kept on the header row so that each detail row of this
                        ' month can divide its cumulative amount by it.
                        .HeikinEigyoNinzu = sum
                    ElseIf m_KiKbn = 0 Then
                        If 0 < seizoninzuRows.Length Then
                            ' For KiKbn 0 the average is simply the Tsuki13 value, with no
                            ' division, so it equals the current-month figure.
                            .HeikinEigyoNinzu = NullReplace.NDec(eigyoninzuRows(0)("Tsuki13")) + NullReplace.NDec(seizoninzuRows(0)("Tsuki13"))
                        Else
                            .HeikinEigyoNinzu = NullReplace.NDec(eigyoninzuRows(0)("Tsuki13"))
                        End If
                    End If
                End If

                '今月製造人数
                If 0 < seizoninzuRows.Length Then
                    ' The production headcount is filled whenever a SetteiKbn 2 row exists,
                    ' whether or not a sales row exists.
                    If m_KiKbn = 1 Then
                        ' For KiKbn 1 the production headcount comes from this row's own month
                        ' column, for example Tsuki7 for month 7.
                        .TogetsuSeizoNinzu = NullReplace.NDec(seizoninzuRows(0)("Tsuki" + .Tsukisu.ToString()))
                    ElseIf m_KiKbn = 0 Then
                        .TogetsuSeizoNinzu = NullReplace.NDec(seizoninzuRows(0)("Tsuki13"))
                    End If

                    '平均製造人数
                    sum = 0

                    If m_KiKbn = 1 Then
                        ' This is the same running total as the sales average, but over SetteiKbn
                        ' 2 alone. For example, 5 and 6 in months 1 and 2 give 11, and 11 / 2 =
                        ' 5.5, kept as 5.50.
                        For tn As Integer = 1 To .Tsukisu
                            sum += NullReplace.NDec(seizoninzuRows(0)("Tsuki" + tn.ToString()))
                        Next
                        sum = Math.RoundDownAfterPoint((sum / (.Tsukisu)), 2)

                        ' The production average is divided by the number of months since month 1,
                        ' matching the sales average.
                        .HeikinSeizoNinzu = sum
                    ElseIf m_KiKbn = 0 Then
                        ' As on the sales side, KiKbn 0 stores the Tsuki13 value directly as the
                        ' average.
                        .HeikinSeizoNinzu = NullReplace.NDec(seizoninzuRows(0)("Tsuki13"))
                    End If
                End If

                '事業所名取得
                Dim jimushoDac As New CmmJimushoInfoDac
                ' The office name is read from the first info row after ClearJimushoName has
                ' processed the data. It is the same for every month.
                Dim jimushoInfoData As CmmJimushoInfoData = jimushoDac.SelectInfo(UserContext.JimushoID, UserContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
                ZaiFwCommonLogic.ClearJimushoName(UserContext, jimushoInfoData)
                ' Row 0 of the info table must exist, so an empty result fails here for the month
                ' being built.
                .JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName
            End With
            ' Each month gets its own header dataset holding exactly one row. MakeMeisaiData
            ' reads row 0 of list entry i.
            headerlist(i).C_ZaiYosanKanriFormOutputHeader.AddC_ZaiYosanKanriFormOutputHeaderRow(headerRow)
        Next

        'ヘッダーデータ呼、データセットに保存
        resultData.YosanKanriFormHeaderDs = headerlist
    End Sub

    ''' <summary>
    ''' 明細情報を生成する
    ''' </summary>
    ''' <param name="resultData">帳票データ</param>
    ''' <remarks></remarks>
    Protected Sub MakeMeisaiData(ByVal resultData As ZaiKaYosanKanriFormOutputResultData)
        '明細行(帳票の下の部分)
        Dim MeisaiData As New CZaiYosanKanriFormOutputMeisaiData()
        ' The count uses the same formula as MakeHeaderData. That is what lets index i address the
        ' matching header below.
        Dim recordCount As Integer
        recordCount = m_TsukiSuTo - m_TsukiSuFrom + 1
        Dim Meisailist As List(Of CZaiYosanKanriFormOutputMeisaiData)
        Meisailist = New List(Of CZaiYosanKanriFormOutputMeisaiData)

        ' Months are processed in ascending order from TsukiSuFrom. Each pass builds its own
        ' datasets, so months do not share balance data.
        For i As Integer = 0 To recordCount - 1
            Dim Tsukisu As Integer
            ' For example, From 10 and i 3 give month 13, the closing period.
            Tsukisu = (m_TsukiSuFrom + i)
            Dim headerRow As CZaiYosanKanriFormOutputHeaderData.C_ZaiYosanKanriFormOutputHeaderRow
            ' MakeHeaderData must have run first. Header list index i and detail index i are
            ' the same month offset, and each header dataset holds exactly one row.
            headerRow = resultData.YosanKanriFormHeaderDs(i).C_ZaiYosanKanriFormOutputHeader(0)
            Dim meisaiRowData As CZaiYosanKanriFormOutputMeisaiData
            ' The month number and its header row are passed together. The header supplies the
            ' headcounts used for the per-person amounts.
            meisaiRowData = CreateYosanKanriMeisaiData(Tsukisu, headerRow)

            ' The output flag turns True as soon as any month yields at least one detail row.
            ' Otherwise it keeps the False set in CreateReportData.
            If meisaiRowData.C_ZaiYosanKanriFormOutputMeisai.Count <> 0 Then
                resultData.OutputDataFlg = True
            End If
            ' Every month is added even when it has no detail rows. This keeps the list the same
            ' length and order as the header list.
            Meisailist.Add(meisaiRowData)
        Next

        '明細データを保存
        resultData.YosanKanriFormMeisaiDs = Meisailist
    End Sub

    ''' <summary>
    ''' Builds the detail dataset for one month. It first fills fresh order, balance and budget
    ''' datasets through CreateGassanData, then walks the filled order rows and computes amounts,
    ''' ratios and budgets for each, with the sign from SeifuKbn applied. Ratios and per-person
    ''' figures divide only after checking the divisor for zero. The budget amounts are moved to
    ''' thousands only for rows that pass MeisaiRowOutputHandan.
    ''' </summary>
    Private Function CreateYosanKanriMeisaiData(ByVal tsukisu As Integer, ByVal headerRow As CZaiYosanKanriFormOutputHeaderData.C_ZaiYosanKanriFormOutputHeaderRow) As CZaiYosanKanriFormOutputMeisaiData
        Dim destDS As New CZaiYosanKanriFormOutputMeisaiData()
        Dim ZaiYosanKanriFormOutputDataTable As CZaiYosanKanriFormOutputMeisaiData.C_ZaiYosanKanriFormOutputMeisaiDataTable = destDS.C_ZaiYosanKanriFormOutputMeisai
        '売上高累計
        Dim uriageDaka As Decimal = GetJunUriageDaka(tsukisu)
        ' genka is the denominator for the ratio of HyoKbn values other than 1, while uriageDaka
        ' serves HyoKbn 1. Both, like bunbo, are computed once per month and shared by every order
        ' row.
        Dim genka As Decimal = GetSeizoGenka(tsukisu)
        ' bunbo is the signed sum of annual budgets for the gokei rows under IDSeizoGenka. It is
        ' only used for the budget composition ratio of HyoKbn 2 rows.
        Dim bunbo As Decimal = GetBunboKingakuForYosan(IDSeizoGenka, tsukisu)
        Dim destGokeiZandakaDs As CZaiGokeiKamokuZandakaYosanData
        Dim destKamokuZandakaDs As CZaiKamokuZandakaYosanData
        Dim destGokeiYosanDs As CZaiGokeiKamokuYosanKakuchoData
        Dim destKamokuYosanDs As CZaiKamokuYosanKakuchoData
        Dim destChohyoDs As VZaiChohyoOrderExData
        ' All five datasets are new for every month, so no rows from an earlier month are in them
        ' when CreateGassanData fills them.
        destKamokuZandakaDs = New CZaiKamokuZandakaYosanData()
        destKamokuYosanDs = New CZaiKamokuYosanKakuchoData()
        destGokeiZandakaDs = New CZaiGokeiKamokuZandakaYosanData()
        destGokeiYosanDs = New CZaiGokeiKamokuYosanKakuchoData()
        destChohyoDs = New VZaiChohyoOrderExData()

        ' These datasets are filled in place, so they must already exist here.
        ' CreateGassanData receives them ByVal, so its Nothing checks replace only its local
        ' copies and never reach this method.
        CreateGassanData(destChohyoDs, _
                         destGokeiZandakaDs, destGokeiYosanDs, _
                         destKamokuZandakaDs, destKamokuYosanDs, tsukisu)

        Dim gokeiKakchoDetailRows() As CZaiGokeiKamokuYosanKakuchoData.C_ZaiGokeiKamokuYosanKakuchoRow
        Dim gokeiZandakaRows() As CZaiGokeiKamokuZandakaYosanData.C_ZaiGokeiKamokuZandakaYosanRow
        Dim kamokuKakuchoDetailRows() As CZaiKamokuYosanKakuchoData.C_ZaiKamokuYosanKakuchoRow
        Dim kamokuZandakaRows() As CZaiKamokuZandakaYosanData.C_ZaiKamokuZandakaYosanRow

        ' One detail row is built per filled order row. Rows rejected by MeisaiRowOutputHandan
        ' are dropped before being added.
        For Each chohyoOrderRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In destChohyoDs.V_ZaiChohyoOrderEx
            ' The row is created from the output table but stays detached until it passes the
            ' output check near the end of the loop.
            Dim meisaiDataRow As CZaiYosanKanriFormOutputMeisaiData.C_ZaiYosanKanriFormOutputMeisaiRow
            Dim seifuHenkan As Integer
            meisaiDataRow = ZaiYosanKanriFormOutputDataTable.NewC_ZaiYosanKanriFormOutputMeisaiRow
            ' The month and the three order keys are copied first, so every kept row can be traced
            ' back to its order row.
            meisaiDataRow.Tsukisu = tsukisu
            ' HyoKbn selects the table layout. Values 1 and 2 have separate sets of fields below,
            ' and some fields are filled only for one of them.
            meisaiDataRow.HyoKbn = chohyoOrderRow.HyoKbn
            meisaiDataRow.Renban = chohyoOrderRow.GyoRenban
            meisaiDataRow.GyoKbn = chohyoOrderRow.GyoKbn

            ' GyoKbn "0" marks an account row, which takes its display name from KamokuHyojiName
            ' and its figures from the kamoku datasets. Any other value is treated as a total row
            ' that uses GokeiHyojiName and the gokei datasets.
            If chohyoOrderRow.GyoKbn = "0" Then
                meisaiDataRow.KamokuName = Strings.RemoveSpace(chohyoOrderRow.KamokuHyojiName)
            Else
                meisaiDataRow.KamokuName = Strings.RemoveSpace(chohyoOrderRow.GokeiHyojiName)
            End If

            ' For GyoKbn "0" rows, the lookup on the three keys must return at least one row,
            ' because index 0 is read below without a length check. Total rows look up
            ' gokeiZandakaRows instead.
            kamokuZandakaRows = destKamokuZandakaDs.C_ZaiKamokuZandakaYosan.Select("KamokuNaibuId = " + chohyoOrderRow.InyoKamokuNaibuID.ToString() _
                                                                                  + " AND KakuchoHyoKbn = " + chohyoOrderRow.HyoKbn.ToString() _
                                                                                  + " AND GyoRenban = " + chohyoOrderRow.GyoRenban.ToString())
            '管理コード：表示
            If chohyoOrderRow.GyoKbn = "0" Then
                ' An account that is not merged shows its own code. A merged account shows
                ' "***" unless CodeOutputKbn asks for the code.
                If kamokuZandakaRows(0).GassanKbn = 0 Then    '合算科目でない場合
                    meisaiDataRow.KamokuCode = chohyoOrderRow.KamokuCode.ToString
                Else
                    If chohyoOrderRow.CodeOutputKbn.Equals("0") Then
                        meisaiDataRow.KamokuCode = "***"
                    Else
                        meisaiDataRow.KamokuCode = chohyoOrderRow.KamokuCode.ToString
                    End If
                End If
            Else
                ' Total rows carry no account code.
                meisaiDataRow.NKamokuCode = DBNull.Value
            End If

            '借方/貸方変換
            If chohyoOrderRow.SeifuKbn = "P" Then
                ' P keeps stored amounts as they are and M flips them, so a stored 500 becomes
                ' -500. Any other SeifuKbn assigns nothing here. Because seifuHenkan is declared
                ' in the loop body without an initializer, VB keeps the value from the previous
                ' row, or 0 on the first row.
                seifuHenkan = 1
            ElseIf chohyoOrderRow.SeifuKbn = "M" Then
                seifuHenkan = -1
            End If

            '合計科目の残高を検索
            gokeiZandakaRows = destGokeiZandakaDs.C_ZaiGokeiKamokuZandakaYosan.Select("GokeiNaibuId = " + chohyoOrderRow.InyoKamokuNaibuID.ToString() _
                                                                                                + " AND KakuchoHyoKbn = " + chohyoOrderRow.HyoKbn.ToString() _
                                                                                                + " AND GyoRenban = " + chohyoOrderRow.GyoRenban.ToString())

            '前月累計
            If tsukisu = 1 Then
                ' Month 1 has no previous month, so the previous cumulative amount is stored as
                ' DBNull through the nullable setter.
                meisaiDataRow.NZengetsuRuikei = DBNull.Value
            Else
                If chohyoOrderRow.GyoKbn = "0" Then
                    ' The previous cumulative amount is the balance at tsukisu - 1. For example,
                    ' month 5 reads the month 4 balance.
                    meisaiDataRow.ZengetsuRuikei = GetZandakaFromKamokuZandaka(kamokuZandakaRows(0), tsukisu - 1) * seifuHenkan
                Else
                    ' Total rows read the same previous-month balance from the gokei row, which
                    ' must exist for the three keys.
                    meisaiDataRow.ZengetsuRuikei = GetZandakaFromGokeiZandaka(gokeiZandakaRows(0), tsukisu - 1) * seifuHenkan
                End If
            End If

            '当月発生
            If chohyoOrderRow.GyoKbn = "0" Then
                ' The month's movement and the cumulative amount both come from the same row
                ' kind, kamoku for GyoKbn "0" and gokei otherwise, with the row's sign
                ' applied.
                meisaiDataRow.TogetsuHassei = GetHasseiFromKamokuZandaka(kamokuZandakaRows(0), tsukisu) * seifuHenkan
            Else
                meisaiDataRow.TogetsuHassei = GetHasseiFromGokeiZandaka(gokeiZandakaRows(0), tsukisu) * seifuHenkan
            End If

            '当月累計
            If chohyoOrderRow.GyoKbn = "0" Then
                ' The current cumulative amount is the balance at tsukisu itself. It gets the same
                ' sign as the previous balance, so the movement and both balances share one sign
                ' convention.
                meisaiDataRow.TogetsuRuikei = GetZandakaFromKamokuZandaka(kamokuZandakaRows(0), tsukisu) * seifuHenkan
            Else
                meisaiDataRow.TogetsuRuikei = GetZandakaFromGokeiZandaka(gokeiZandakaRows(0), tsukisu) * seifuHenkan
            End If

            '売上割合
            If meisaiDataRow.HyoKbn = 1 Then
                ' HyoKbn 1 rows are measured against the sales figure. A zero sales figure gives 0
                ' instead of dividing.
                If uriageDaka = 0 Then
                    meisaiDataRow.UriageWariai = 0
                Else
                    ' For example, a cumulative 250,000 against sales of 1,000,000 gives 250,000 /
                    ' 1,000,000 * 100 = 25, stored as 25.00.
                    meisaiDataRow.UriageWariai = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuRuikei / uriageDaka * 100, 2)
                End If
            Else
                ' Every other HyoKbn is measured against the cost figure, again with 0 when the
                ' cost is zero.
                If genka = 0 Then
                    meisaiDataRow.UriageWariai = 0
                Else
                    ' For example, a cumulative 40,000 against a cost of 160,000 gives 25.00.
                    meisaiDataRow.UriageWariai = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuRuikei / genka * 100, 2)
                End If
            End If

            '当月1人平均金額
            If chohyoOrderRow.GyoKbn = "0" Then
                ' The per-person amount for this month uses this month's movement, not the
                ' cumulative balance. HyoKbn 1 divides by the header's sales headcount and other
                ' HyoKbn by the production headcount. A zero headcount gives 0.
                If meisaiDataRow.HyoKbn = 1 Then
                    If headerRow.TogetsuEigyoNinzu = 0 Then
                        meisaiDataRow.HitoriHeikinTogetsu = 0
                    Else
                        ' For example, a movement of 1,000,000 over 3 people gives 333,333.33,
                        ' kept as 333,333 with no decimals.
                        meisaiDataRow.HitoriHeikinTogetsu = Math.RoundDownAfterPoint(GetHasseiFromKamokuZandaka(kamokuZandakaRows(0), tsukisu) * seifuHenkan / headerRow.TogetsuEigyoNinzu, 0)
                    End If
                Else
                    If headerRow.TogetsuSeizoNinzu = 0 Then
                        meisaiDataRow.HitoriHeikinTogetsu = 0
                    Else
                        meisaiDataRow.HitoriHeikinTogetsu = Math.RoundDownAfterPoint(GetHasseiFromKamokuZandaka(kamokuZandakaRows(0), tsukisu) * seifuHenkan / headerRow.TogetsuSeizoNinzu, 0)
                    End If
                End If
            Else
                ' Total rows follow the same rule, with the movement taken from the gokei balance
                ' row.
                If meisaiDataRow.HyoKbn = 1 Then
                    If headerRow.TogetsuEigyoNinzu = 0 Then
                        meisaiDataRow.HitoriHeikinTogetsu = 0
                    Else
                        meisaiDataRow.HitoriHeikinTogetsu = Math.RoundDownAfterPoint(GetHasseiFromGokeiZandaka(gokeiZandakaRows(0), tsukisu) * seifuHenkan / headerRow.TogetsuEigyoNinzu, 0)
                    End If
                Else
                    If headerRow.TogetsuSeizoNinzu = 0 Then
                        meisaiDataRow.HitoriHeikinTogetsu = 0
                    Else
                        meisaiDataRow.HitoriHeikinTogetsu = Math.RoundDownAfterPoint(GetHasseiFromGokeiZandaka(gokeiZandakaRows(0), tsukisu) * seifuHenkan / headerRow.TogetsuSeizoNinzu, 0)
                    End If
                End If
            End If

            '当月1人平均累計
            If meisaiDataRow.HyoKbn = 1 Then
                ' The cumulative per-person amount divides the signed cumulative balance by the
                ' average headcount from the header, not by this month's headcount.
                If headerRow.HeikinEigyoNinzu = 0 Then
                    meisaiDataRow.HitoriHeikinRuikei = 0
                Else
                    ' For example, 3,000,000 cumulative over an average headcount of 10 gives
                    ' 300,000.
                    meisaiDataRow.HitoriHeikinRuikei = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuRuikei / headerRow.HeikinEigyoNinzu, 0)
                End If
            Else
                If headerRow.HeikinSeizoNinzu = 0 Then
                    meisaiDataRow.HitoriHeikinRuikei = 0
                Else
                    ' Other HyoKbn values use the average production headcount instead, with the
                    ' same zero guard.
                    meisaiDataRow.HitoriHeikinRuikei = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuRuikei / headerRow.HeikinSeizoNinzu, 0)
                End If
            End If


            '年間予算額
            kamokuKakuchoDetailRows = destKamokuYosanDs.C_ZaiKamokuYosanKakucho.Select("KamokuNaibuId = " + chohyoOrderRow.InyoKamokuNaibuID.ToString() _
                                                                                                + " AND KakuchoHyoKbn = " + chohyoOrderRow.HyoKbn.ToString() _
                                                                                                + " AND GyoRenban = " + chohyoOrderRow.GyoRenban.ToString())
            ' Both budget selections use the same three keys as the balance lookups: the
            ' referenced internal ID, the table kind and the row sequence.
            gokeiKakchoDetailRows = destGokeiYosanDs.C_ZaiGokeiKamokuYosanKakucho.Select("GokeiNaibuId = " + chohyoOrderRow.InyoKamokuNaibuID.ToString() _
                                                                                                + " AND KakuchoHyoKbn = " + chohyoOrderRow.HyoKbn.ToString() _
                                                                                                + " AND GyoRenban = " + chohyoOrderRow.GyoRenban.ToString())

            ' For GyoKbn "0" only kamokuKakuchoDetailRows(0) is read, otherwise only
            ' gokeiKakchoDetailRows(0). Both selects run for every row, but only the one used
            ' must be non-empty. The annual budget carries the same sign conversion as the
            ' actuals.
            If chohyoOrderRow.GyoKbn = "0" Then
                meisaiDataRow.NenkanYosan = kamokuKakuchoDetailRows(0).NenYosanGaku * seifuHenkan
            Else
                meisaiDataRow.NenkanYosan = gokeiKakchoDetailRows(0).NenYosanGaku * seifuHenkan
            End If

            '予算残高
            meisaiDataRow.YosanZandaka = meisaiDataRow.NenkanYosan - meisaiDataRow.TogetsuRuikei

            '予算消化率
            If meisaiDataRow.NenkanYosan = 0 Then
                ' A zero annual budget gives a consumption rate of 0. Otherwise, for example,
                ' 600,000 against 1,200,000 gives 50.00.
                meisaiDataRow.YosanShokaritsu = 0
            Else
                meisaiDataRow.YosanShokaritsu = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuRuikei / meisaiDataRow.NenkanYosan * 100, 2)
            End If

            '平均発生額
            If meisaiDataRow.HyoKbn = 1 Then
                ' The average movement is filled only for HyoKbn 1, and other rows leave it
                ' untouched. Month 13 divides by 12, so the closing period is averaged over twelve
                ' months rather than thirteen. For example, 1,200,000 / 12 = 100,000.
                If tsukisu = 13 Then
                    meisaiDataRow.HeikinHasseiGaku = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuRuikei / 12, 0)
                Else
                    ' Other months divide by the month number itself. For example, 900,000 in
                    ' month 3 gives 300,000.
                    meisaiDataRow.HeikinHasseiGaku = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuRuikei / tsukisu, 0)
                End If
            End If

            '[平均予算配分額]=[予算残高]÷(12-tsukisu)　NULL
            If meisaiDataRow.HyoKbn = 1 Then
                ' The remaining budget is spread over the months left, 12 - tsukisu. For example,
                ' month 9 with 300,000 left gives 300,000 / 3 = 100,000. Months 12 and 13 would
                ' divide by 0 or -1, so the field is set to DBNull instead.
                If tsukisu = 12 OrElse tsukisu = 13 Then
                    meisaiDataRow.NHeikinYosanHaibunGaku = DBNull.Value
                Else
                    meisaiDataRow.HeikinYosanHaibunGaku = Math.RoundDownAfterPoint(meisaiDataRow.YosanZandaka / (12 - tsukisu), 0)
                End If
            End If

            '平均予算差額
            If meisaiDataRow.HyoKbn = 1 Then
                ' The difference is the planned monthly allocation minus the actual monthly
                ' average, for example 100,000 - 80,000 = 20,000. Like the allocation, it is
                ' DBNull in months 12 and 13.
                If tsukisu = 12 OrElse tsukisu = 13 Then
                    meisaiDataRow.NHeikinYosanSagaku = DBNull.Value
                Else
                    meisaiDataRow.HeikinYosanSagaku = meisaiDataRow.HeikinYosanHaibunGaku - meisaiDataRow.HeikinHasseiGaku
                End If
            End If

            '予算構成比
            If meisaiDataRow.HyoKbn = 2 Then
                ' Only HyoKbn 2 rows get a budget composition ratio: each row's annual budget
                ' against the bunbo total. For example, 300,000 against 1,500,000 gives 20.00, and
                ' a zero total gives 0.
                If bunbo = 0 Then
                    meisaiDataRow.YosanKoseihi = 0
                Else
                    meisaiDataRow.YosanKoseihi = Math.RoundDownAfterPoint(meisaiDataRow.NenkanYosan / bunbo * 100, 2)
                End If
            End If

            '当月予算額
            If meisaiDataRow.HyoKbn = 2 Then
                ' The monthly budget is filled for HyoKbn 2 only. Month 13 has no monthly budget
                ' and stores DBNull for both account and total rows.
                If chohyoOrderRow.GyoKbn = "0" Then
                    If tsukisu = 13 Then
                        meisaiDataRow.NTogetsuYosan = DBNull.Value
                    Else
                        ' The monthly budget comes from the month's column of the budget row, with
                        ' the same sign conversion as the actuals.
                        meisaiDataRow.TogetsuYosan = GetYosanFromKamokuYosan(kamokuKakuchoDetailRows(0), tsukisu) * seifuHenkan
                    End If
                Else
                    If tsukisu = 13 Then
                        meisaiDataRow.NTogetsuYosan = DBNull.Value
                    Else
                        meisaiDataRow.TogetsuYosan = GetYosanFromGokeiYosan(gokeiKakchoDetailRows(0), tsukisu) * seifuHenkan
                    End If
                End If
            End If

            '当月予算差額
            If meisaiDataRow.HyoKbn = 2 Then
                ' The monthly budget difference is the monthly budget minus this month's signed
                ' movement, for example 200,000 - 150,000 = 50,000.
                If chohyoOrderRow.GyoKbn = "0" Then
                    meisaiDataRow.TogetstuYosanSagaku = meisaiDataRow.TogetsuYosan - GetHasseiFromKamokuZandaka(kamokuZandakaRows(0), tsukisu) * seifuHenkan
                Else
                    meisaiDataRow.TogetstuYosanSagaku = meisaiDataRow.TogetsuYosan - GetHasseiFromGokeiZandaka(gokeiZandakaRows(0), tsukisu) * seifuHenkan
                End If
            End If

            '当月予算消化率
            If meisaiDataRow.HyoKbn = 2 Then
                ' The monthly consumption rate is the signed movement over the monthly budget,
                ' times 100. For example, 150,000 / 200,000 * 100 = 75.00. A zero budget gives 0.
                If meisaiDataRow.TogetsuYosan = 0 Then
                    meisaiDataRow.TogetsuYosanShokaritsu = 0
                Else
                    If chohyoOrderRow.GyoKbn = "0" Then
                        meisaiDataRow.TogetsuYosanShokaritsu = Math.RoundDownAfterPoint(GetHasseiFromKamokuZandaka(kamokuZandakaRows(0), tsukisu) * seifuHenkan / meisaiDataRow.TogetsuYosan * 100, 2)
                    Else
                        meisaiDataRow.TogetsuYosanShokaritsu = Math.RoundDownAfterPoint(GetHasseiFromGokeiZandaka(gokeiZandakaRows(0), tsukisu) * seifuHenkan / meisaiDataRow.TogetsuYosan * 100, 2)
                    End If
                End If
            End If

            '明細行出力判定
            If MeisaiRowOutputHandan(meisaiDataRow) = True Then
                '表示は単位を「千円」にするため、計算後の値を以下の項目をすべて１０００で割る
                meisaiDataRow.NenkanYosan = Math.RoundDownAfterPoint(meisaiDataRow.NenkanYosan / 1000, 0)
                ' The display-row check above runs on the yen values before this conversion. A
                ' row whose only non-zero amount is 400 yen is still output and shows 0 here.
                ' Only these six budget-side fields become thousands: for example 1,234,400
                ' yen / 1000 = 1,234.4, kept as 1,234. ZengetsuRuikei, TogetsuHassei,
                ' TogetsuRuikei, HeikinHasseiGaku and the per-person amounts stay in yen.
                meisaiDataRow.YosanZandaka = Math.RoundDownAfterPoint(meisaiDataRow.YosanZandaka / 1000, 0)
                meisaiDataRow.HeikinYosanHaibunGaku = Math.RoundDownAfterPoint(meisaiDataRow.HeikinYosanHaibunGaku / 1000, 0)
                meisaiDataRow.HeikinYosanSagaku = Math.RoundDownAfterPoint(meisaiDataRow.HeikinYosanSagaku / 1000, 0)
                meisaiDataRow.TogetsuYosan = Math.RoundDownAfterPoint(meisaiDataRow.TogetsuYosan / 1000, 0)
                meisaiDataRow.TogetstuYosanSagaku = Math.RoundDownAfterPoint(meisaiDataRow.TogetstuYosanSagaku / 1000, 0)

                ' Only rows that passed the check are added, and only after their budget fields
                ' have been converted to thousands.
                ZaiYosanKanriFormOutputDataTable.AddC_ZaiYosanKanriFormOutputMeisaiRow(meisaiDataRow)
            Else
                ' A rejected row was never added to the table, so dropping the reference discards
                ' it.
                meisaiDataRow = Nothing
            End If
        Next
        ' AcceptChanges marks the added rows as unchanged before the dataset is returned.
        destDS.C_ZaiYosanKanriFormOutputMeisai.AcceptChanges()
        ' The dataset may hold no rows. MakeMeisaiData then leaves the output flag unchanged for
        ' this month.
        Return destDS
    End Function


    ''' <summary>
    ''' Fills the order dataset and the balance and budget datasets for one month. It hands each
    ''' inherited order row to executeGassan in turn and threads the keys of the previous row
    ''' through the calls.
    ''' </summary>
    Private Sub CreateGassanData(ByVal destChohyoDs As VZaiChohyoOrderExData, _
                                 ByVal destGokeiZandakaDs As CZaiGokeiKamokuZandakaYosanData, ByVal destGokeiYosanDs As CZaiGokeiKamokuYosanKakuchoData, _
                                 ByVal destKamokuZandakaDs As CZaiKamokuZandakaYosanData, ByVal destKamokuYosanDs As CZaiKamokuYosanKakuchoData, ByVal tsukisu As Integer)
        ' The only caller in this class passes newly created datasets, so these replacements are
        ' not reached from it.
        If destChohyoDs Is Nothing Then
            destChohyoDs = New VZaiChohyoOrderExData()
        End If
        If destGokeiZandakaDs Is Nothing Then
            destGokeiZandakaDs = New CZaiGokeiKamokuZandakaYosanData()
        End If
        If destKamokuZandakaDs Is Nothing Then
            destKamokuZandakaDs = New CZaiKamokuZandakaYosanData()
        End If
        If destKamokuYosanDs Is Nothing Then
            destKamokuYosanDs = New CZaiKamokuYosanKakuchoData()
        End If

        ' -1 means no previous row yet. executeGassan returns the keys of the row it handled,
        ' and they are passed to the next call.
        Dim prevHyoKbn As Integer = -1
        Dim prevGyoRenban As Integer = -1
        Dim prevInyoKamoku As Integer = -1
        ' This walks the inherited VZaiChohyoOrderEx, not destChohyoDs. destChohyoDs is what
        ' executeGassan fills, and that is what CreateYosanKanriMeisaiData iterates
        ' afterwards.
        For Each chohyoOrderRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow In VZaiChohyoOrderEx
            ' Each call gets the output datasets, the current order row, the month and the keys
            ' from the previous call. It returns a Hashtable holding the keys for the next call.
            Dim returnHash As Hashtable = executeGassan(destChohyoDs, chohyoOrderRow, destKamokuZandakaDs,
                                                    destKamokuYosanDs, destGokeiZandakaDs, destGokeiYosanDs,
                                                    tsukisu, prevHyoKbn, prevGyoRenban, prevInyoKamoku)
            ' The keys are read by name and converted with NullReplace.NInt. The three names must
            ' match the keys executeGassan puts into the Hashtable.
            prevHyoKbn = NullReplace.NInt(returnHash.Item("prevHyoKbn"))
            prevGyoRenban = NullReplace.NInt(returnHash.Item("prevGyoRenban"))
            prevInyoKamoku = NullReplace.NInt(returnHash.Item("prevInyoKamoku"))

        Next

    End Sub

    ''' <summary>
    ''' 帳票マスタ情報を取得します
    ''' </summary>
    ''' <returns>帳票マスタ情報</returns>
    ''' <remarks></remarks>
    Protected Overrides Function GetChohyoOrderExData(ByVal sonnekiOutput As Boolean, ByVal seizooutput As Boolean) As Zai.Fw.Data.VZaiChohyoOrderExData
        ' Both parameters are ignored. The query always passes False twice, together with the
        ' user's office ID and client internal ID.
        Dim vZaiChohyoOrderDataAccess As New ZaiKaVChohyoOrderExDac
        Return vZaiChohyoOrderDataAccess.SelectInfoKaVChohyoOrderKeieiBunseki(Me.UserContext.JimushoID, Me.UserContext.Komonsaki.NaibuID, False, False, Nothing, Nothing, 0)
    End Function

    ''' <summary>
    ''' 売上原価を取得します
    ''' </summary>
    ''' <param name="shikibetsuId">合計コード</param>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>計算された原価</returns>
    ''' <remarks></remarks>
    Private Function GetBunboKingakuForYosan(ByVal shikibetsuId As String, ByVal tsukisu As Integer) As Decimal
        '合計科目出力
        Dim zaiFwGokeiKamokuLogic As New ZaiFwGokeiKamokuLogic
        Dim gokeiKamokuData As ZaiGokeiKamokuData
        ' The gokei rows for the given element ID are looked up here. The result can be Nothing,
        ' which the check below handles by returning 0.
        gokeiKamokuData = zaiFwGokeiKamokuLogic.GetGokeiKamokuDataByYosoShikibetsuID(UserContext, shikibetsuId)

        Dim availableTempGokeiKamokuYosanRow() As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
        Dim gokeiKamokuYosanRow As ZaiGokeiKamokuData.M_ZaiGokeiKamokuRow
        Dim bunboKingaku As Decimal = 0
        Dim rowseifu() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim seifu As String = "P"
        ' The total is the annual budget of the first matching GokeiKamokuYosan row for each
        ' gokei row of the element. If there is no gokei data, 0 is returned.
        If gokeiKamokuData IsNot Nothing Then
            ' Each gokei row of the element adds its own signed amount.
            For Each gokeiKamokuYosanRow In gokeiKamokuData.M_ZaiGokeiKamoku
                ' Budget rows are matched by GokeiNaibuID. When none exists the row contributes 0,
                ' but it is still processed for its sign.
                availableTempGokeiKamokuYosanRow = GokeiKamokuYosan.Select("GokeiNaibuID = " + gokeiKamokuYosanRow.GokeiNaibuID.ToString)
                Dim kingaku As Decimal = 0
                If availableTempGokeiKamokuYosanRow.Length > 0 Then
                    kingaku = availableTempGokeiKamokuYosanRow(0).NenYosanGaku
                End If
                seifu = "P"
                ' The sign comes from the first order row of GyoKbn '2' that references this gokei
                ' ID.
                rowseifu = VZaiChohyoOrderEx.Select("GyoKbn = '2' AND InyoKamokuNaibuID = " + gokeiKamokuYosanRow.GokeiNaibuID.ToString)
                If rowseifu.Length > 0 Then
                    seifu = rowseifu(0).SeifuKbn
                End If

                ' The sign is applied only to the current gokei row's amount. For example, 100
                ' then 50 with "M" on the second gives 100 + (50 * -1) = 50. seifu is "P" for
                ' a gokei row when no GyoKbn '2' order row matches.
                If seifu = "M" Then
                    kingaku *= -1
                End If
                bunboKingaku += kingaku
            Next
        End If
        ' With no gokei data the loop is skipped and 0 is returned. The caller treats that as a
        ' zero denominator and sets the composition ratio to 0.
        Return bunboKingaku
    End Function

    ''' <summary>
    ''' A row is shown if any listed amount is non-zero. Ratios such as UriageWariai and
    ''' YosanShokaritsu are never checked, so a row with only a ratio is hidden. HyoKbn 1 also
    ''' checks the averages and allocation fields. HyoKbn 2 checks the monthly budget fields
    ''' instead and skips HitoriHeikinRuikei. Any other HyoKbn is always shown.
    ''' </summary>
    Private Function MeisaiRowOutputHandan(ByVal meisaiDataRow As CZaiYosanKanriFormOutputMeisaiData.C_ZaiYosanKanriFormOutputMeisaiRow) As Boolean

        ' Each check returns as soon as one listed field is non-zero, so the order of the checks
        ' does not change the result.
        If meisaiDataRow.HyoKbn = 1 Then
            If meisaiDataRow.ZengetsuRuikei <> 0 Then
                Return True
            End If
            If meisaiDataRow.TogetsuHassei <> 0 Then
                Return True
            End If
            If meisaiDataRow.TogetsuGensho <> 0 Then
                Return True
            End If
            If meisaiDataRow.TogetsuRuikei <> 0 Then
                Return True
            End If
            If meisaiDataRow.HeikinHasseiGaku <> 0 Then
                Return True
            End If
            If meisaiDataRow.HitoriHeikinTogetsu <> 0 Then
                Return True
            End If
            If meisaiDataRow.HitoriHeikinRuikei <> 0 Then
                Return True
            End If
            If meisaiDataRow.NenkanYosan <> 0 Then
                Return True
            End If
            If meisaiDataRow.YosanZandaka <> 0 Then
                Return True
            End If
            If meisaiDataRow.HeikinYosanHaibunGaku <> 0 Then
                Return True
            End If
            If meisaiDataRow.HeikinYosanSagaku <> 0 Then
                Return True
            End If
            ' All listed fields are zero, so the HyoKbn 1 row is dropped.
            Return False
        ElseIf meisaiDataRow.HyoKbn = 2 Then
            If meisaiDataRow.ZengetsuRuikei <> 0 Then
                Return True
            End If
            If meisaiDataRow.TogetsuHassei <> 0 Then
                Return True
            End If
            If meisaiDataRow.TogetsuGensho <> 0 Then
                Return True
            End If
            If meisaiDataRow.TogetsuRuikei <> 0 Then
                Return True
            End If
            If meisaiDataRow.HeikinHasseiGaku <> 0 Then
                Return True
            End If

            If meisaiDataRow.HitoriHeikinTogetsu <> 0 Then
                Return True
            End If

            If meisaiDataRow.NenkanYosan <> 0 Then
                Return True
            End If
            If meisaiDataRow.YosanZandaka <> 0 Then
                Return True
            End If
            If meisaiDataRow.TogetsuYosan <> 0 Then
                Return True
            End If
            If meisaiDataRow.TogetstuYosanSagaku <> 0 Then
                Return True
            End If
            ' No checked HyoKbn 2 field is non-zero, so the row is dropped.
            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' A kamoku row is a target unless the previous-month balance, this month's balance, this
    ''' month's movement, the annual budget and the budget summed over months 1 to tsukisu are
    ''' all zero. An empty zandaka or yosan array counts as zeros. For example, budgets of 100,
    ''' 100 and 150 for months 1 to 3 give 350 at tsukisu 3.
    ''' </summary>
    Protected Overrides Function CheckTaishoGyoForKamoku(zandakaRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, yosanRow() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow, tsukisu As Integer) As Boolean
        ' All totals start at 0, so when both arrays are empty the method returns False.
        Dim karikataGaku As Decimal = 0
        Dim karikataHassei As Decimal = 0
        Dim kashikataHassei As Decimal = 0
        Dim kurikiriZan As Decimal = 0
        Dim zengetsuIkoHasseiKingaku As Decimal = 0
        Dim yosanGaku As Decimal = 0
        Dim tsukisuYosanGaku As Decimal = 0

        ' Only the first balance row is read. All amounts come through the same getters that
        ' honour the closing-entry switch.
        If zandakaRow.Length > 0 Then
            karikataHassei = GetKarikataHasseiFromKamokuZandaka(zandakaRow(0), tsukisu)
            kashikataHassei = GetKashikataHasseiFromKamokuZandaka(zandakaRow(0), tsukisu)
            ' Month 1 has no previous month, so the carried-over balance is 0 there. Otherwise the
            ' balance at tsukisu - 1 is used.
            If tsukisu = 1 Then
                kurikiriZan = 0
            Else
                kurikiriZan = GetZandakaFromKamokuZandaka(zandakaRow(0), tsukisu - 1)
            End If
            ' The movement is this month's figure, and the balance at tsukisu is the cumulative
            ' figure. Both come from the first row.
            zengetsuIkoHasseiKingaku = GetHasseiFromKamokuZandaka(zandakaRow(0), tsukisu)
            karikataGaku = GetZandakaFromKamokuZandaka(zandakaRow(0), tsukisu)
        End If

        If yosanRow.Length > 0 Then
            yosanGaku = yosanRow(0).NenYosanGaku
            ' The loop sums monthly budgets from month 1 through tsukisu inclusive, so tsukisu 13
            ' also reads month 13.
            For i As Integer = 1 To tsukisu
                tsukisuYosanGaku += GetYosanFromKamokuYosan(yosanRow(0), i)
            Next
        End If

        ' The row is dropped only when all five totals are zero. Any single non-zero value,
        ' positive or negative, keeps it.
        If kurikiriZan = 0 AndAlso karikataGaku = 0 AndAlso zengetsuIkoHasseiKingaku = 0 _
            AndAlso yosanGaku = 0 AndAlso tsukisuYosanGaku = 0 Then

            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' This is the same rule as CheckTaishoGyoForKamoku, applied to total-row balances and
    ''' budgets. For tsukisu 1 the previous balance is taken as 0.
    ''' </summary>
    Protected Overrides Function CheckTaishoGyoForGokei(zandakaRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, yosanRow() As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow, tsukisu As Integer) As Boolean
        ' All totals start at 0, so empty arrays give False, exactly as in the kamoku version.
        Dim karikataGaku As Decimal = 0
        Dim karikataHassei As Decimal = 0
        Dim kashikataHassei As Decimal = 0
        Dim kurikiriZan As Decimal = 0
        Dim zengetsuIkoHasseiKingaku As Decimal = 0
        Dim yosanGaku As Decimal = 0
        Dim tsukisuYosanGaku As Decimal = 0

        ' Only row 0 is read. The getters used are the gokei overloads for the plain gokei balance
        ' row type.
        If zandakaRow.Length > 0 Then
            karikataHassei = GetKarikataHasseiFromGokeiZandaka(zandakaRow(0), tsukisu)
            kashikataHassei = GetKashikataHasseiFromGokeiZandaka(zandakaRow(0), tsukisu)
            If tsukisu = 1 Then
                kurikiriZan = 0
            Else
                kurikiriZan = GetZandakaFromGokeiZandaka(zandakaRow(0), tsukisu - 1)
            End If
            karikataGaku = GetZandakaFromGokeiZandaka(zandakaRow(0), tsukisu)
            zengetsuIkoHasseiKingaku = GetHasseiFromGokeiZandaka(zandakaRow(0), tsukisu)
        End If

        If yosanRow.Length > 0 Then
            yosanGaku = yosanRow(0).NenYosanGaku
            ' The budget sum runs from month 1 to tsukisu. For example, monthly budgets of 200 and
            ' 300 give 500 at tsukisu 2.
            For i As Integer = 1 To tsukisu
                tsukisuYosanGaku += GetYosanFromGokeiYosan(yosanRow(0), i)
            Next
        End If

        ' This is the same five-way zero test as for kamoku rows.
        If kurikiriZan = 0 AndAlso karikataGaku = 0 AndAlso zengetsuIkoHasseiKingaku = 0 _
           AndAlso yosanGaku = 0 AndAlso tsukisuYosanGaku = 0 Then

            Return False
        Else
            Return True
        End If
    End Function

    ''' <summary>
    ''' YosanKanriHyoKessanShiwakeKbn selects the columns that include closing entries;
    ''' otherwise the KessanNashi columns are read. Only tsukisu 1 to 13 are valid, and anything
    ''' else raises Pap05Exception. The same pattern repeats in every debit and credit getter
    ''' below, for both kamoku and gokei row types.
    ''' </summary>
    Private Function GetKarikataHasseiFromKamokuZandaka(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal
        ' The switch is read on every call, so all months of one report use the same column set as
        ' long as the style row does not change.
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.KarikataHasseiGaku1
                Case 2
                    Return row.KarikataHasseiGaku2
                Case 3
                    Return row.KarikataHasseiGaku3
                Case 4
                    Return row.KarikataHasseiGaku4
                Case 5
                    Return row.KarikataHasseiGaku5
                Case 6
                    Return row.KarikataHasseiGaku6
                Case 7
                    Return row.KarikataHasseiGaku7
                Case 8
                    Return row.KarikataHasseiGaku8
                Case 9
                    Return row.KarikataHasseiGaku9
                Case 10
                    Return row.KarikataHasseiGaku10
                Case 11
                    Return row.KarikataHasseiGaku11
                Case 12
                    Return row.KarikataHasseiGaku12
                Case 13
                    Return row.KarikataHasseiGaku13
                Case Else
                    ' Tsukisu 0, 14 or any other value outside 1 to 13 ends up here and stops the
                    ' report with this exception.
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            ' Without the switch the KessanNashi columns are read. For example, month 3 returns
            ' KarikataHasseiGaku3KessanNashi.
            Select Case tsukisu
                Case 1
                    Return row.KarikataHasseiGaku1KessanNashi
                Case 2
                    Return row.KarikataHasseiGaku2KessanNashi
                Case 3
                    Return row.KarikataHasseiGaku3KessanNashi
                Case 4
                    Return row.KarikataHasseiGaku4KessanNashi
                Case 5
                    Return row.KarikataHasseiGaku5KessanNashi
                Case 6
                    Return row.KarikataHasseiGaku6KessanNashi
                Case 7
                    Return row.KarikataHasseiGaku7KessanNashi
                Case 8
                    Return row.KarikataHasseiGaku8KessanNashi
                Case 9
                    Return row.KarikataHasseiGaku9KessanNashi
                Case 10
                    Return row.KarikataHasseiGaku10KessanNashi
                Case 11
                    Return row.KarikataHasseiGaku11KessanNashi
                Case 12
                    Return row.KarikataHasseiGaku12KessanNashi
                Case 13
                    Return row.KarikataHasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' This overload is for the budget-joined kamoku balance row. It reads the same column names
    ''' under the same switch as the plain row version above.
    ''' </summary>
    Private Function GetKarikataHasseiFromKamokuZandaka(ByVal row As CZaiKamokuZandakaYosanData.C_ZaiKamokuZandakaYosanRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.KarikataHasseiGaku1
                Case 2
                    Return row.KarikataHasseiGaku2
                Case 3
                    Return row.KarikataHasseiGaku3
                Case 4
                    Return row.KarikataHasseiGaku4
                Case 5
                    Return row.KarikataHasseiGaku5
                Case 6
                    Return row.KarikataHasseiGaku6
                Case 7
                    Return row.KarikataHasseiGaku7
                Case 8
                    Return row.KarikataHasseiGaku8
                Case 9
                    Return row.KarikataHasseiGaku9
                Case 10
                    Return row.KarikataHasseiGaku10
                Case 11
                    Return row.KarikataHasseiGaku11
                Case 12
                    Return row.KarikataHasseiGaku12
                Case 13
                    Return row.KarikataHasseiGaku13
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.KarikataHasseiGaku1KessanNashi
                Case 2
                    Return row.KarikataHasseiGaku2KessanNashi
                Case 3
                    Return row.KarikataHasseiGaku3KessanNashi
                Case 4
                    Return row.KarikataHasseiGaku4KessanNashi
                Case 5
                    Return row.KarikataHasseiGaku5KessanNashi
                Case 6
                    Return row.KarikataHasseiGaku6KessanNashi
                Case 7
                    Return row.KarikataHasseiGaku7KessanNashi
                Case 8
                    Return row.KarikataHasseiGaku8KessanNashi
                Case 9
                    Return row.KarikataHasseiGaku9KessanNashi
                Case 10
                    Return row.KarikataHasseiGaku10KessanNashi
                Case 11
                    Return row.KarikataHasseiGaku11KessanNashi
                Case 12
                    Return row.KarikataHasseiGaku12KessanNashi
                Case 13
                    Return row.KarikataHasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' This is the credit-side counterpart of the debit getter for the plain kamoku balance row. It
    ''' has the same column switch and the same exception for months outside 1 to 13.
    ''' </summary>
    Private Function GetKashikataHasseiFromKamokuZandaka(ByVal row As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.KashikataHasseiGaku1
                Case 2
                    Return row.KashikataHasseiGaku2
                Case 3
                    Return row.KashikataHasseiGaku3
                Case 4
                    Return row.KashikataHasseiGaku4
                Case 5
                    Return row.KashikataHasseiGaku5
                Case 6
                    Return row.KashikataHasseiGaku6
                Case 7
                    Return row.KashikataHasseiGaku7
                Case 8
                    Return row.KashikataHasseiGaku8
                Case 9
                    Return row.KashikataHasseiGaku9
                Case 10
                    Return row.KashikataHasseiGaku10
                Case 11
                    Return row.KashikataHasseiGaku11
                Case 12
                    Return row.KashikataHasseiGaku12
                Case 13
                    Return row.KashikataHasseiGaku13
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.KashikataHasseiGaku1KessanNashi
                Case 2
                    Return row.KashikataHasseiGaku2KessanNashi
                Case 3
                    Return row.KashikataHasseiGaku3KessanNashi
                Case 4
                    Return row.KashikataHasseiGaku4KessanNashi
                Case 5
                    Return row.KashikataHasseiGaku5KessanNashi
                Case 6
                    Return row.KashikataHasseiGaku6KessanNashi
                Case 7
                    Return row.KashikataHasseiGaku7KessanNashi
                Case 8
                    Return row.KashikataHasseiGaku8KessanNashi
                Case 9
                    Return row.KashikataHasseiGaku9KessanNashi
                Case 10
                    Return row.KashikataHasseiGaku10KessanNashi
                Case 11
                    Return row.KashikataHasseiGaku11KessanNashi
                Case 12
                    Return row.KashikataHasseiGaku12KessanNashi
                Case 13
                    Return row.KashikataHasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' This is the credit-side overload for the budget-joined kamoku balance row, following the
    ''' same month mapping.
    ''' </summary>
    Private Function GetKashikataHasseiFromKamokuZandaka(ByVal row As CZaiKamokuZandakaYosanData.C_ZaiKamokuZandakaYosanRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.KashikataHasseiGaku1
                Case 2
                    Return row.KashikataHasseiGaku2
                Case 3
                    Return row.KashikataHasseiGaku3
                Case 4
                    Return row.KashikataHasseiGaku4
                Case 5
                    Return row.KashikataHasseiGaku5
                Case 6
                    Return row.KashikataHasseiGaku6
                Case 7
                    Return row.KashikataHasseiGaku7
                Case 8
                    Return row.KashikataHasseiGaku8
                Case 9
                    Return row.KashikataHasseiGaku9
                Case 10
                    Return row.KashikataHasseiGaku10
                Case 11
                    Return row.KashikataHasseiGaku11
                Case 12
                    Return row.KashikataHasseiGaku12
                Case 13
                    Return row.KashikataHasseiGaku13
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.KashikataHasseiGaku1KessanNashi
                Case 2
                    Return row.KashikataHasseiGaku2KessanNashi
                Case 3
                    Return row.KashikataHasseiGaku3KessanNashi
                Case 4
                    Return row.KashikataHasseiGaku4KessanNashi
                Case 5
                    Return row.KashikataHasseiGaku5KessanNashi
                Case 6
                    Return row.KashikataHasseiGaku6KessanNashi
                Case 7
                    Return row.KashikataHasseiGaku7KessanNashi
                Case 8
                    Return row.KashikataHasseiGaku8KessanNashi
                Case 9
                    Return row.KashikataHasseiGaku9KessanNashi
                Case 10
                    Return row.KashikataHasseiGaku10KessanNashi
                Case 11
                    Return row.KashikataHasseiGaku11KessanNashi
                Case 12
                    Return row.KashikataHasseiGaku12KessanNashi
                Case 13
                    Return row.KashikataHasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function


    ''' <summary>
    ''' This debit getter is for the plain gokei balance row and is used by CheckTaishoGyoForGokei.
    ''' </summary>
    Private Function GetKarikataHasseiFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.KarikataHasseiGaku1
                Case 2
                    Return row.KarikataHasseiGaku2
                Case 3
                    Return row.KarikataHasseiGaku3
                Case 4
                    Return row.KarikataHasseiGaku4
                Case 5
                    Return row.KarikataHasseiGaku5
                Case 6
                    Return row.KarikataHasseiGaku6
                Case 7
                    Return row.KarikataHasseiGaku7
                Case 8
                    Return row.KarikataHasseiGaku8
                Case 9
                    Return row.KarikataHasseiGaku9
                Case 10
                    Return row.KarikataHasseiGaku10
                Case 11
                    Return row.KarikataHasseiGaku11
                Case 12
                    Return row.KarikataHasseiGaku12
                Case 13
                    Return row.KarikataHasseiGaku13
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.KarikataHasseiGaku1KessanNashi
                Case 2
                    Return row.KarikataHasseiGaku2KessanNashi
                Case 3
                    Return row.KarikataHasseiGaku3KessanNashi
                Case 4
                    Return row.KarikataHasseiGaku4KessanNashi
                Case 5
                    Return row.KarikataHasseiGaku5KessanNashi
                Case 6
                    Return row.KarikataHasseiGaku6KessanNashi
                Case 7
                    Return row.KarikataHasseiGaku7KessanNashi
                Case 8
                    Return row.KarikataHasseiGaku8KessanNashi
                Case 9
                    Return row.KarikataHasseiGaku9KessanNashi
                Case 10
                    Return row.KarikataHasseiGaku10KessanNashi
                Case 11
                    Return row.KarikataHasseiGaku11KessanNashi
                Case 12
                    Return row.KarikataHasseiGaku12KessanNashi
                Case 13
                    Return row.KarikataHasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' This debit getter is for the budget-joined gokei balance row, with the same month columns
    ''' and switch.
    ''' </summary>
    Private Function GetKarikataHasseiFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaYosanData.C_ZaiGokeiKamokuZandakaYosanRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.KarikataHasseiGaku1
                Case 2
                    Return row.KarikataHasseiGaku2
                Case 3
                    Return row.KarikataHasseiGaku3
                Case 4
                    Return row.KarikataHasseiGaku4
                Case 5
                    Return row.KarikataHasseiGaku5
                Case 6
                    Return row.KarikataHasseiGaku6
                Case 7
                    Return row.KarikataHasseiGaku7
                Case 8
                    Return row.KarikataHasseiGaku8
                Case 9
                    Return row.KarikataHasseiGaku9
                Case 10
                    Return row.KarikataHasseiGaku10
                Case 11
                    Return row.KarikataHasseiGaku11
                Case 12
                    Return row.KarikataHasseiGaku12
                Case 13
                    Return row.KarikataHasseiGaku13
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.KarikataHasseiGaku1KessanNashi
                Case 2
                    Return row.KarikataHasseiGaku2KessanNashi
                Case 3
                    Return row.KarikataHasseiGaku3KessanNashi
                Case 4
                    Return row.KarikataHasseiGaku4KessanNashi
                Case 5
                    Return row.KarikataHasseiGaku5KessanNashi
                Case 6
                    Return row.KarikataHasseiGaku6KessanNashi
                Case 7
                    Return row.KarikataHasseiGaku7KessanNashi
                Case 8
                    Return row.KarikataHasseiGaku8KessanNashi
                Case 9
                    Return row.KarikataHasseiGaku9KessanNashi
                Case 10
                    Return row.KarikataHasseiGaku10KessanNashi
                Case 11
                    Return row.KarikataHasseiGaku11KessanNashi
                Case 12
                    Return row.KarikataHasseiGaku12KessanNashi
                Case 13
                    Return row.KarikataHasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' This credit getter is for the plain gokei balance row and is also called by
    ''' CheckTaishoGyoForGokei.
    ''' </summary>
    Private Function GetKashikataHasseiFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.KashikataHasseiGaku1
                Case 2
                    Return row.KashikataHasseiGaku2
                Case 3
                    Return row.KashikataHasseiGaku3
                Case 4
                    Return row.KashikataHasseiGaku4
                Case 5
                    Return row.KashikataHasseiGaku5
                Case 6
                    Return row.KashikataHasseiGaku6
                Case 7
                    Return row.KashikataHasseiGaku7
                Case 8
                    Return row.KashikataHasseiGaku8
                Case 9
                    Return row.KashikataHasseiGaku9
                Case 10
                    Return row.KashikataHasseiGaku10
                Case 11
                    Return row.KashikataHasseiGaku11
                Case 12
                    Return row.KashikataHasseiGaku12
                Case 13
                    Return row.KashikataHasseiGaku13
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.KashikataHasseiGaku1KessanNashi
                Case 2
                    Return row.KashikataHasseiGaku2KessanNashi
                Case 3
                    Return row.KashikataHasseiGaku3KessanNashi
                Case 4
                    Return row.KashikataHasseiGaku4KessanNashi
                Case 5
                    Return row.KashikataHasseiGaku5KessanNashi
                Case 6
                    Return row.KashikataHasseiGaku6KessanNashi
                Case 7
                    Return row.KashikataHasseiGaku7KessanNashi
                Case 8
                    Return row.KashikataHasseiGaku8KessanNashi
                Case 9
                    Return row.KashikataHasseiGaku9KessanNashi
                Case 10
                    Return row.KashikataHasseiGaku10KessanNashi
                Case 11
                    Return row.KashikataHasseiGaku11KessanNashi
                Case 12
                    Return row.KashikataHasseiGaku12KessanNashi
                Case 13
                    Return row.KashikataHasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

    ''' <summary>
    ''' This credit getter is for the budget-joined gokei balance row. Like the others, it throws
    ''' Pap05Exception for a month outside 1 to 13.
    ''' </summary>
    Private Function GetKashikataHasseiFromGokeiZandaka(ByVal row As CZaiGokeiKamokuZandakaYosanData.C_ZaiGokeiKamokuZandakaYosanRow, ByVal tsukisu As Integer) As Decimal
        If OutPutStyleRow.YosanKanriHyoKessanShiwakeKbn Then
            Select Case tsukisu
                Case 1
                    Return row.KashikataHasseiGaku1
                Case 2
                    Return row.KashikataHasseiGaku2
                Case 3
                    Return row.KashikataHasseiGaku3
                Case 4
                    Return row.KashikataHasseiGaku4
                Case 5
                    Return row.KashikataHasseiGaku5
                Case 6
                    Return row.KashikataHasseiGaku6
                Case 7
                    Return row.KashikataHasseiGaku7
                Case 8
                    Return row.KashikataHasseiGaku8
                Case 9
                    Return row.KashikataHasseiGaku9
                Case 10
                    Return row.KashikataHasseiGaku10
                Case 11
                    Return row.KashikataHasseiGaku11
                Case 12
                    Return row.KashikataHasseiGaku12
                Case 13
                    Return row.KashikataHasseiGaku13
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        Else
            Select Case tsukisu
                Case 1
                    Return row.KashikataHasseiGaku1KessanNashi
                Case 2
                    Return row.KashikataHasseiGaku2KessanNashi
                Case 3
                    Return row.KashikataHasseiGaku3KessanNashi
                Case 4
                    Return row.KashikataHasseiGaku4KessanNashi
                Case 5
                    Return row.KashikataHasseiGaku5KessanNashi
                Case 6
                    Return row.KashikataHasseiGaku6KessanNashi
                Case 7
                    Return row.KashikataHasseiGaku7KessanNashi
                Case 8
                    Return row.KashikataHasseiGaku8KessanNashi
                Case 9
                    Return row.KashikataHasseiGaku9KessanNashi
                Case 10
                    Return row.KashikataHasseiGaku10KessanNashi
                Case 11
                    Return row.KashikataHasseiGaku11KessanNashi
                Case 12
                    Return row.KashikataHasseiGaku12KessanNashi
                Case 13
                    Return row.KashikataHasseiGaku13KessanNashi
                Case Else
                    Throw New Pap05Exception("勘定科目残高取得処理でエラーが発生しました")
            End Select
        End If
    End Function

End Class
