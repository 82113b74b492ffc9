Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic

''' <summary> 
''' 連月損益計算書帳票作成クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKbRengetsuSonnekihyoOutputCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Used in two ways: as the report number that picks layout rows in CreateReportData, and as
    ''' the month count of the closing period. Every comparison of a month counter with it singles
    ''' out month 13. Month 13 has no Kingaku, Chk or Hyoka column of its own and is folded into the
    ''' month-12 columns.
    ''' </summary>
    Private Const ChohyoNumber As Integer = 13

    ''' <summary>
    ''' Filled only at the end of CreateReportData, by a second read of the output style, and handed
    ''' back in the result. The row builders read outputStyleDataRow instead.
    ''' </summary>
    Private outputStyleData As ZaiOutputStyleData
    ''' <summary>
    ''' First output style row, read throughout. KbRengetsuSonnekiKessanShiwakeKbn chooses kessan.
    ''' KbRengetsuSonnekiKingakuShurui "0" takes the actual-amount path of every writer, and any
    ''' other value takes the budget path. The Eigyo and Seizo output flags choose the sections
    ''' MakeMeisaiData visits.
    ''' </summary>
    Private outputStyleDataRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' All layout rows of this report. MakeMeisaiData filters them by section and GyoRenban, and
    ''' the two Shori methods look up each account's KamokuTotalSeifuKbn sign flag in them.
    ''' </summary>
    Private chohyoOrderExData As VZaiChohyoOrderExData
    Private chohyoOrderExDataNN As VZaiChohyoOrderExData
    ''' <summary>
    ''' Layout rows of the section being processed, sorted by GyoRenban. The outer index over this
    ''' array is moved past rows that share a GyoRenban once their report line has been written.
    ''' </summary>
    Private chohyoOrderExDataRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    ''' <summary>
    ''' Layout rows of the current report line (same GyoRenban and section). SetRengetsuMeisaiData
    ''' and GyosekiHyokaTsuikaSet read SeifuKbn and GyoKbn from element 0 of this field rather than
    ''' from their own argument, so it must be set for the line before either is called.
    ''' </summary>
    Private chohyoOrderExDataRowNN() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
    ''' <summary>
    ''' Account balances, loaded once per report. kamokuZanDataRow below holds the rows chosen for
    ''' the current line, and the writers read its element 0.
    ''' </summary>
    Private kamokuZanData As CZaiKamokuZandakaData
    Private kamokuZanDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
    ''' <summary>
    ''' Total balances, loaded once. gokeiZanDataRow holds the row found for the current total line
    ''' by its GokeiNaibuID.
    ''' </summary>
    Private gokeiZanData As CZaiGokeiKamokuZandakaData
    Private gokeiZanDataRow() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
    ''' <summary>
    ''' Account budgets, loaded once. kamokuYosanDataRow holds the current line's rows and, after
    ''' MakeKamokuYosanData, at most one row, possibly summed.
    ''' </summary>
    Private kamokuYosanData As CZaiKamokuYosanData
    Private kamokuYosanDataRow() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow
    ''' <summary>
    ''' Total budgets, loaded once. gokeiYosanDataRow holds the row of the current total line, read
    ''' at element 0 without a length check.
    ''' </summary>
    Private gokeiYosanData As CZaiGokeiKamokuYosanData
    Private gokeiYosanDataRow() As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
    Private jimushoInfoData As CmmJimushoInfoData
    ''' <summary>
    ''' First office row. Its JimushoName is read only after ClearJimushoName has edited the data
    ''' set.
    ''' </summary>
    Private jimushoInfoDataRow As CmmJimushoInfoData.M_CmmJimushoInfoRow
    Private isOutputDataFlg As Boolean = False
    ''' <summary>
    ''' Set for a line that sums two or more accounts with figures or budget, or for a total line
    ''' with budget. It is reset at the start of every layout row. SetRengetsuMeisaiData prints
    ''' "****" instead of the account code when the flag is True and the layout row has
    ''' CodeOutputKbn "0".
    ''' </summary>
    Private lengthFlg As Boolean = False
    ''' <summary>
    ''' Number of balance rows that passed IsKamokuTarget in the last MakeKamokuZandakaData call,
    ''' counted before they are summed into one row. MakeMeisaiData checks whether it is above 1.
    ''' </summary>
    Private zandakaCountRecord As Integer = 0
    ''' <summary>
    ''' Number of budget rows with a nonzero annual budget kept by the last MakeKamokuYosanData
    ''' call, counted before summing. It is used the same way as zandakaCountRecord.
    ''' </summary>
    Private yosanCountRecord As Integer = 0
    ''' <summary>
    ''' Period rows from GetTsukiInfo. IsYukoKbn and MakeHeaderData filter them by KiKbn = 1 and
    ''' YukoKbn, so a month with no valid row adds no amount anywhere in the report.
    ''' </summary>
    Private tsukisuData As CZaiTsukisuData

    ''' <summary>
    ''' Suffix appended to HasseiGaku and Zandaka column names. With "KessanNashi", month 3 reads
    ''' "Zandaka3KessanNashi"; with an empty suffix it reads "Zandaka3". Budget columns never take
    ''' the suffix.
    ''' </summary>
    Private kessan As String

    ''' <summary>
    ''' 連月損益計算書データの作成を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="tsukisuFrom">開始月数</param>
    ''' <param name="tsukisuTo">終了月数</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                     ByVal tsukisuFrom As Integer, _
                                     ByVal tsukisuTo As Integer) _
                                     As Kb.Data.ZaiKbRengetsuSonnekihyoOutputResultData

        ' Each month count in the range gets its own header and detail data set, held at index
        ' tsukisu minus tsukisuFrom. The arrays are returned as they are, even when a month's
        ' detail set stays empty.
        Dim ZaiRengetsuSonnekihyoHeaderRow As CZaiRengetsuSonnekihyoHeaderData.C_ZaiRengetsuSonnekihyoHeaderRow
        Dim ZaiRengetsuSonnekihyoHeaderDs() As CZaiRengetsuSonnekihyoHeaderData
        Dim ZaiRengetsuSonnekihyoMeisaiDs() As CZaiRengetsuSonnekihyoMeisaiData
        ' This local flag hides the class field of the same name. It is rewritten for every month,
        ' so only the value left by the last month in the range reaches result.OutputDataFlg.
        Dim isOutputDataFlg As Boolean

        ' The result is returned early, with only OutputStyleDs filled and OutputDataFlg False,
        ' whenever one of the table loads below comes back empty.
        Dim result As New Data.ZaiKbRengetsuSonnekihyoOutputResultData   '出力結果格納用データセットの定義
        ' Kept until the end of the method, where the same style is read a second time for the
        ' result.
        Dim outputStyleDac As New ZaiOutputStyleDac

        '出力定型を取得SQL結果を"結果格納用データセット"の「出力定型」に格納
        result.OutputStyleDs = outputStyleDac.SelectInfo(userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID)

        '出力定型の先頭行を取得
        Me.outputStyleDataRow = result.OutputStyleDs.M_ZaiOutputStyle.Item(0)

        '決算仕訳区分が０のとき
        If outputStyleDataRow.KbRengetsuSonnekiKessanShiwakeKbn = False Then

            ' With the closing-entry flag off, every HasseiGaku and Zandaka read in this class
            ' uses the columns ending in KessanNashi.
            kessan = "KessanNashi"

        Else
            ' With the flag on, the plain columns without a suffix are read.
            kessan = String.Empty

        End If

        '事務所名称を取得
        Dim jimushoInfoDac As New CmmJimushoInfoDac
        ' Office data for the same office and client IDs as the output style. The name is cleaned
        ' before the first row is kept.
        Me.jimushoInfoData = jimushoInfoDac.SelectInfo(userContext.JimushoID, _
                                                       userContext.Komonsaki.NaibuID)

        '必要のない文字を削除
        ZaiFwCommonLogic.ClearJimushoName(userContext, jimushoInfoData)

        ' ClearJimushoName has already edited the data set, so the name returned at the end is the
        ' edited one. At least one office row must exist because row 0 is read directly.
        Me.jimushoInfoDataRow = Me.jimushoInfoData.M_CmmJimushoInfo.Rows(0)

        '帳票展開順序情報Exと帳票グループ情報から処理対象の帳票を取得
        Dim chohyoOrderExDac As New ZaiFw2VChohyoOrderExDac
        ' Layout rows for report ChohyoNumber. They stay in the field for the whole report and are
        ' filtered again for every section, line and account.
        Me.chohyoOrderExData = chohyoOrderExDac.SelectInfo(userContext.JimushoID, _
                                           userContext.Komonsaki.NaibuID, _
                                           Me.ChohyoNumber)
        chohyoOrderExDac = Nothing

        '対象期情報を取得
        Dim tsukiCalcLogic As New ZaiFwTsukisuCalcLogic
        ' Period table for argument 1. An empty table ends the report at once, since IsYukoKbn
        ' could then validate no month and MakeHeaderData could find no period end.
        Me.tsukisuData = tsukiCalcLogic.GetTsukiInfo(userContext, 1)

        If Me.tsukisuData.C_ZaiTsukisu.Count.Equals(0) Then
            '出力対象データがないのでフラグを立てる
            result.OutputDataFlg = False

            Return result

        End If

        tsukiCalcLogic = Nothing

        Dim YosanLogic As ZaiMsYosanLogic
        Dim ZandakaLogic As New ZaiFw2ZandakaLogic

        ' Account balances for argument 1. If any of the four amount tables loaded here and below
        ' is empty, the report ends with no header or detail, even when only budgets would be
        ' printed.
        Me.kamokuZanData = ZandakaLogic.GetKamokuZandakaInfo(userContext, 1)

        If Me.kamokuZanData.C_ZaiKamokuZandaka.Count.Equals(0) Then
            '出力対象データがないのでフラグを立てる
            result.OutputDataFlg = False

            Return result

        End If

        ' Total balances. They are needed even on the budget path, because the empty check returns
        ' early regardless of KingakuShurui.
        Me.gokeiZanData = ZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, 1)

        If Me.gokeiZanData.C_ZaiGokeiKamokuZandaka.Count.Equals(0) Then
            '出力対象データがないのでフラグを立てる
            result.OutputDataFlg = False

            Return result

        End If

        ZandakaLogic = Nothing

        YosanLogic = New ZaiMsYosanLogic

        ' Account budgets, checked for emptiness like the balances.
        Me.kamokuYosanData = YosanLogic.GetKamokuYosanInfo(userContext, 1)

        If Me.kamokuYosanData.C_ZaiKamokuYosan.Count.Equals(0) Then
            '出力対象データがないのでフラグを立てる
            result.OutputDataFlg = False

            Return result

        End If

        ' Total budgets, the last of the four required tables.
        Me.gokeiYosanData = YosanLogic.GetGokeiKamokuYosanInfo(userContext, 1)

        If Me.gokeiYosanData.C_ZaiGokeiKamokuYosan.Count.Equals(0) Then
            '出力対象データがないのでフラグを立てる
            result.OutputDataFlg = False

            Return result

        End If

        YosanLogic = Nothing

        '対象月数から表示対象月を決定
        Dim tsukisu As Integer = tsukisuFrom
        ' Number of reports in the range, counting both ends: tsukisuFrom 3 and tsukisuTo 13 give
        ' 11, for month counts 3 to 13. With tsukisuTo one less than tsukisuFrom, the arrays are
        ' empty and the loop never runs.
        Dim maxTsukiNum As Integer = tsukisuTo - tsukisuFrom + 1

        ReDim ZaiRengetsuSonnekihyoHeaderDs(maxTsukiNum - 1)
        ReDim ZaiRengetsuSonnekihyoMeisaiDs(maxTsukiNum - 1)

        ' tsukisu becomes the month count of the report at index cnt. A value of 13 (ChohyoNumber)
        ' gives the closing-period report.
        For cnt = 0 To maxTsukiNum - 1
            tsukisu = tsukisuFrom + cnt

            ' A fresh pair of data sets for each month, so no rows are shared between months.
            ZaiRengetsuSonnekihyoHeaderDs(cnt) = New CZaiRengetsuSonnekihyoHeaderData
            ZaiRengetsuSonnekihyoMeisaiDs(cnt) = New CZaiRengetsuSonnekihyoMeisaiData

            'テーブルをAddNew⇒行クラスへ代入
            ZaiRengetsuSonnekihyoHeaderRow = ZaiRengetsuSonnekihyoHeaderDs(cnt).C_ZaiRengetsuSonnekihyoHeader.NewC_ZaiRengetsuSonnekihyoHeaderRow()

            '帳票ヘッダ部の作成
            ZaiRengetsuSonnekihyoHeaderRow = MakeHeaderData(userContext, tsukisu, ZaiRengetsuSonnekihyoHeaderRow)
            If ZaiRengetsuSonnekihyoHeaderRow Is Nothing Then
                isOutputDataFlg = False
            Else
                isOutputDataFlg = True
            End If

            ' The header row is added only after MakeHeaderData has filled it, giving exactly one
            ' header row per month's data set.
            ZaiRengetsuSonnekihyoHeaderDs(cnt).C_ZaiRengetsuSonnekihyoHeader.AddC_ZaiRengetsuSonnekihyoHeaderRow(ZaiRengetsuSonnekihyoHeaderRow)

            '帳票明細部の作成
            ZaiRengetsuSonnekihyoMeisaiDs(cnt) = MakeMeisaiData(userContext, tsukisu, ZaiRengetsuSonnekihyoMeisaiDs(cnt))

            ' The detail row count decides the flag for this month and overrides the header check
            ' just above it.
            If ZaiRengetsuSonnekihyoMeisaiDs(cnt).C_ZaiRengetsuSonnekihyoMeisai.Count = 0 Then
                isOutputDataFlg = False
            Else
                isOutputDataFlg = True
            End If

        Next

        ' Only the flag from the last month of the range is reported, as each pass overwrites it.
        result.OutputDataFlg = isOutputDataFlg

        ' The style is read again here. This fresh copy replaces the data set stored in result at
        ' the start.
        Me.outputStyleData = outputStyleDac.SelectInfo(userContext.JimushoID, _
                                            userContext.Komonsaki.NaibuID)

        'Return出力結果用DataSetへ代入
        result.OutputStyleDs = Me.outputStyleData
        result.ZaiRengetsuSonnekihyoHeaderDs = ZaiRengetsuSonnekihyoHeaderDs
        result.ZaiRengetsuSonnekihyoMeisaiDs = ZaiRengetsuSonnekihyoMeisaiDs
        ' Office name from the row kept earlier, after ClearJimushoName has edited it.
        result.JimushoName = Me.jimushoInfoDataRow.JimushoName
        Return result

    End Function

    ''' <summary>
    ''' 帳票ヘッダ部データの作成を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeHeaderData(ByVal userContext As UserContextData, _
                                    ByVal tsukisu As Integer, _
                                    ByVal rengetsuSonnekiHeaderRow As CZaiRengetsuSonnekihyoHeaderData.C_ZaiRengetsuSonnekihyoHeaderRow) _
                                    As CZaiRengetsuSonnekihyoHeaderData.C_ZaiRengetsuSonnekihyoHeaderRow

        '項目
        rengetsuSonnekiHeaderRow.KomonsakiID = userContext.Komonsaki.KomonsakiID
        ' Client ID and name come straight from userContext. Nothing in this method reads balances
        ' or budgets.
        rengetsuSonnekiHeaderRow.KomonsakiName = userContext.Komonsaki.Name
        ' KingakuShurui "0" labels the report as actual amounts and "1" as budget. Any other value
        ' leaves YosanKbn unset.
        If outputStyleDataRow.KbRengetsuSonnekiKingakuShurui = "0" Then
            '実績の場合
            rengetsuSonnekiHeaderRow.YosanKbn = "【実績】"

        ElseIf outputStyleDataRow.KbRengetsuSonnekiKingakuShurui = "1" Then
            '予算の場合
            rengetsuSonnekiHeaderRow.YosanKbn = "【予算】"

        End If

        ' ToJapaneseEra turns a date into era, year within the era and month. Both fiscal-year
        ' bounds and every period end below go through it.
        Dim dateUtil As New Framework.Library.DateUtil
        Dim fromNendoEra As Framework.Library.JapaneseEra = dateUtil.ToJapaneseEra(userContext.Komonsaki.FromJigyoNendo)
        Dim toNendoEra As Framework.Library.JapaneseEra = dateUtil.ToJapaneseEra(userContext.Komonsaki.ToJigyoNendo)

        '自事業年度
        rengetsuSonnekiHeaderRow.FromJigyoNendoEra = fromNendoEra.Era
        ' Month and day are read from the date itself, since they do not change with the era.
        rengetsuSonnekiHeaderRow.FromJigyoNendoYY = fromNendoEra.Year
        rengetsuSonnekiHeaderRow.FromJigyoNendoMM = userContext.Komonsaki.FromJigyoNendo.Month
        rengetsuSonnekiHeaderRow.FromJigyoNendoDD = userContext.Komonsaki.FromJigyoNendo.Day

        '至事業年度
        rengetsuSonnekiHeaderRow.ToJigyoNendoEra = toNendoEra.Era
        rengetsuSonnekiHeaderRow.ToJigyoNendoYY = toNendoEra.Year
        rengetsuSonnekiHeaderRow.ToJigyoNendoMM = userContext.Komonsaki.ToJigyoNendo.Month
        rengetsuSonnekiHeaderRow.ToJigyoNendoDD = userContext.Komonsaki.ToJigyoNendo.Day

        ' Month count of the period row being copied into the numbered header columns.
        Dim countTsukisu As Integer

        '対象月数を取得
        Dim taishoTsukiSql As New Text.StringBuilder
        ' Filter for valid periods of KiKbn 1 from month 1 to this report's month count. For
        ' tsukisu 5 it reads "KiKbn = 1 AND 1 <= Tsukisu AND Tsukisu <= 5 AND YukoKbn = True".
        taishoTsukiSql.Append("KiKbn = 1")
        taishoTsukiSql.Append(" AND 1 <= Tsukisu")
        taishoTsukiSql.Append(" AND Tsukisu <= ")
        taishoTsukiSql.Append(tsukisu)
        taishoTsukiSql.Append(" AND YukoKbn = True")

        ' Sorted ascending so that the last element is the latest valid period within the report.
        Dim taishoSortRows() As CZaiTsukisuData.C_ZaiTsukisuRow = DirectCast(Me.tsukisuData.C_ZaiTsukisu.Select(taishoTsukiSql.ToString, "Tsukisu ASC"), CZaiTsukisuData.C_ZaiTsukisuRow())

        ' The submission era, year and month come from KikanTo of the last valid period up to
        ' tsukisu. If month 5 is not valid in a 5-month report, month 4's end is used. At least
        ' one valid period must exist, because index Length - 1 is read without a check.
        toNendoEra = dateUtil.ToJapaneseEra(CDate(taishoSortRows(taishoSortRows.Length - 1)("KikanTo")))

        '提出先情報
        rengetsuSonnekiHeaderRow.TeishutsuEra = toNendoEra.Era
        rengetsuSonnekiHeaderRow.TeishutsuNen = toNendoEra.Year
        rengetsuSonnekiHeaderRow.TeishutsuTsuki = toNendoEra.Month

        '「tsukisu」ヶ月帳票か判定
        If tsukisu <> 13 Then
            '「tsukisu」ヶ月帳票の場合
            rengetsuSonnekiHeaderRow.Tsukisu = tsukisu & "ヶ"

        Else
            ' Month count 13 is labelled as the closing report. Every other count prints as the
            ' number followed by ヶ, such as "5ヶ".
            rengetsuSonnekiHeaderRow.Tsukisu = "決算"

        End If

        '表示対象月数をループ
        For cnt As Integer = 0 To taishoSortRows.Length - 1

            ' Only valid months reach this loop. A month that is not valid but lies within tsukisu
            ' keeps whatever the new header row held.
            countTsukisu = taishoSortRows(cnt).Tsukisu

            '13ヶ月ではない場合
            If Not countTsukisu = 13 Then
                ' Month 13 has no header columns. Months 1 to 12 write the era, year and month of
                ' their own period end into EraN, NenN and TsukiN, for example Era4, Nen4 and
                ' Tsuki4 for month 4.
                toNendoEra = dateUtil.ToJapaneseEra(CDate(taishoSortRows(cnt)("KikanTo")))

                rengetsuSonnekiHeaderRow("Era" & countTsukisu.ToString) = toNendoEra.Era
                rengetsuSonnekiHeaderRow("Nen" & countTsukisu.ToString) = toNendoEra.Year
                rengetsuSonnekiHeaderRow("Tsuki" & countTsukisu.ToString) = toNendoEra.Month

            End If

        Next

        '表示対象月数と帳票対象月数の差分ループ
        For cnt As Integer = tsukisu + 1 To 12
            ' Months after the report's count, up to 12, are blanked so the header shows only the
            ' months covered. For tsukisu 13 the range 14 To 12 is empty and nothing is cleared.
            rengetsuSonnekiHeaderRow("Era" & cnt.ToString) = String.Empty
            rengetsuSonnekiHeaderRow("Nen" & cnt.ToString) = 0
            rengetsuSonnekiHeaderRow("Tsuki" & cnt.ToString) = 0

        Next

        ' KessanKbn marks only the report whose month count equals ChohyoNumber.
        If tsukisu = ChohyoNumber Then         '決算処理の場合

            rengetsuSonnekiHeaderRow.KessanKbn = "【決算】"

        Else
            rengetsuSonnekiHeaderRow.KessanKbn = String.Empty

        End If

        ' Returns the same row it was given, now filled. CreateReportData adds it to the header
        ' table.
        Return rengetsuSonnekiHeaderRow

    End Function

    ''' <summary>
    ''' 連月損益計算書明細データの作成を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeMeisaiData(ByVal userContext As UserContextData, _
                                    ByVal tsukisu As Integer, _
                                    ByVal ZaiRengetsuSonnekihyoMeisaiDs As CZaiRengetsuSonnekihyoMeisaiData) _
                                    As CZaiRengetsuSonnekihyoMeisaiData

        ' Section bounds for the loop below: 1 is sales and 2 is manufacturing.
        Dim startChohyoCnt As Integer
        Dim endChohyoCnt As Integer
        ' Not reset for each layout row. In branches that assign neither this flag nor
        ' isTargetYosan, such as a GyoKbn other than "0" or "2" or a total line with several
        ' layout rows, the value from the previous line is kept.
        Dim isTargetKamoku As Boolean = False
        Dim kubun As Boolean
        ' Passed unchanged to GyosekiHyokaTsuikaSet, which makes its own rows. For other lines a
        ' new row is taken from the table before writing.
        Dim rengetsuSonnekiMeisaiRow As CZaiRengetsuSonnekihyoMeisaiData.C_ZaiRengetsuSonnekihyoMeisaiRow = Nothing
        Dim sb As Text.StringBuilder
        Dim isTargetYosan As Boolean = False

        '処理対象の帳票が、営業と製造どちらか両方か判定
        If outputStyleDataRow.KbRengetsuSonnekiEigyoOutput = True And outputStyleDataRow.KbRengetsuSonnekiSeizoOutput = True Then
            '営業・製造両方が対象の場合
            startChohyoCnt = 1
            endChohyoCnt = 2

        ElseIf outputStyleDataRow.KbRengetsuSonnekiEigyoOutput = True And outputStyleDataRow.KbRengetsuSonnekiSeizoOutput = False Then
            '営業のみが対象の場合
            startChohyoCnt = 1
            endChohyoCnt = 1

        ElseIf outputStyleDataRow.KbRengetsuSonnekiEigyoOutput = False And outputStyleDataRow.KbRengetsuSonnekiSeizoOutput = True Then
            '製造のみ対象の場合
            startChohyoCnt = 2
            endChohyoCnt = 2

        End If

        '処理対象の帳票ループ
        For chohyoKbn = startChohyoCnt To endChohyoCnt
            ' Only chohyoKbn 1 reads the sales layout. Every other value, including 0, reads the
            ' manufacturing rows.
            If chohyoKbn = 1 Then       '営業の場合
                '帳票展開順序情報から処理対象行を取得
                Me.chohyoOrderExDataRow = DirectCast(Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select("HyoKbn = 1 AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", "GyoRenban ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            Else                        '製造の場合

                ' In both sections, layout rows whose KamokuShiyoKbn and GokeiShiyoKbn are both
                ' other than 1 are left out.
                Me.chohyoOrderExDataRow = DirectCast(Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select("HyoKbn = 2 AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", "GyoRenban ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            End If

            '帳票展開順序情報を行番順でループ
            For cnt1 = 0 To Me.chohyoOrderExDataRow.Length - 1

                ' Both flags start clean for each layout row. The query that follows collects
                ' every layout row with the same GyoRenban in this section, since one report line
                ' can cite several accounts.
                lengthFlg = False
                kubun = False

                'ヘッダー部の行番号と表示区分で検索
                Me.chohyoOrderExDataRowNN = DirectCast(Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND HyoKbn = {1} AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", Me.chohyoOrderExDataRow(cnt1).GyoRenban, chohyoKbn), "GyoRenban ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                '金額出力区分が0（実績）か判定
                If outputStyleDataRow.KbRengetsuSonnekiKingakuShurui = "0" Then

                    ' Actual-amount path. A single layout row stands for one account (GyoKbn "0")
                    ' or one total (GyoKbn "2"); other GyoKbn values look up no data.
                    If chohyoOrderExDataRowNN.Length = 1 Then             '帳票展開順序情報が一件の場合

                        ' The account's balance rows are first narrowed by MakeKamokuZandakaData
                        ' to those with nonzero figures in valid months up to tsukisu. An account
                        ' whose figures are all zero gives an empty array and is not a target.
                        If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '勘定の場合

                            '帳票展開順序情報からデータを取得
                            Me.kamokuZanDataRow = DirectCast(Me.kamokuZanData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                            '帳票展開順序情報から件数、月数分の金額が無い場合、無しにする（項目「0」）
                            Me.kamokuZanDataRow = MakeKamokuZandakaData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, Me.kamokuZanDataRow)

                            'データがある場合
                            isTargetKamoku = Not Me.kamokuZanDataRow.Length = 0

                        ElseIf chohyoOrderExDataRowNN(0).GyoKbn = "2" Then

                            ' A total is a target when IsGokeiKamokuTarget finds a nonzero
                            ' occurrence or balance in a valid month. Element 0 is read, so the
                            ' total's ID must be present in the balance table.
                            Me.gokeiZanDataRow = DirectCast(Me.gokeiZanData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

                            '5.金額判定
                            isTargetKamoku = IsGokeiKamokuTarget(Me.gokeiZanDataRow(0), tsukisu)

                        End If

                    ElseIf chohyoOrderExDataRowNN.Length > 1 Then       '帳票展開順序情報が複数件の場合

                        ' Several layout rows on one line: the balances of all their accounts are
                        ' gathered, filtered and summed into at most one row.
                        If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '勘定の場合

                            ' Filter over every account on the line. IDs 10 and 11 give
                            ' "(KamokuNaibuID = 10 OR KamokuNaibuID = 11) ".
                            sb = New Text.StringBuilder
                            sb.Append("(")

                            For recCnt As Integer = 0 To (chohyoOrderExDataRowNN.Length - 1)

                                sb.Append("KamokuNaibuID = ")
                                sb.Append(chohyoOrderExDataRowNN(recCnt).InyoKamokuNaibuID.ToString)

                                If recCnt = (chohyoOrderExDataRowNN.Length - 1) Then        '配列最後のレコードの場合
                                    sb.Append(") ")

                                Else                                                        '配列最後以外の場合
                                    sb.Append(" OR ")

                                End If

                            Next

                            '帳票展開順序情報からデータを取得
                            Me.kamokuZanDataRow = DirectCast(Me.kamokuZanData.C_ZaiKamokuZandaka.Select(sb.ToString, "KamokuCodeChar ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                            ' The selected rows then go to MakeKamokuZandakaData, which returns
                            ' either an empty array or one summed row and records in
                            ' zandakaCountRecord how many accounts had figures.
                            sb = Nothing

                            '帳票展開順序情報から件数、月数分の金額が無い場合、無しにする（項目「0」）
                            Me.kamokuZanDataRow = MakeKamokuZandakaData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, Me.kamokuZanDataRow)

                            '正しくデータが取得出来た場合
                            If Not Me.kamokuZanDataRow.Length = 0 Then
                                ' When two or more accounts carry figures, lengthFlg lets
                                ' SetRengetsuMeisaiData print "****" in place of the code of the
                                ' layout row that labels the summed line.
                                isTargetKamoku = True

                                '取得データ（月数分の金額がある場合)が1件以上存在する場合、経過勘定項目列をブランクにする
                                If zandakaCountRecord > 1 Then

                                    lengthFlg = True

                                End If

                            Else
                                isTargetKamoku = False

                            End If

                        End If

                    Else
                        ' Reached when the line has no layout row in section chohyoKbn, as with
                        ' chohyoKbn 0, whose rows were taken from section 2.
                        isTargetKamoku = False

                    End If

                    '予算が対象か判定
                    If chohyoOrderExDataRowNN.Length = 1 Then             '帳票展開順序情報が一件の場合

                        ' The budget side of the line is decided separately, so a line with a
                        ' budget but no actual figures still prints. A single account is a target
                        ' when IsYosanTarget finds a nonzero monthly budget in a valid month;
                        ' element 0 is read without a check.
                        If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '勘定の場合

                            '帳票展開順序情報からデータを取得
                            Me.kamokuYosanDataRow = DirectCast(Me.kamokuYosanData.C_ZaiKamokuYosan.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())

                            '予算
                            isTargetYosan = IsYosanTarget(Me.kamokuYosanDataRow(0), tsukisu)

                        ElseIf chohyoOrderExDataRowNN(0).GyoKbn = "2" Then      '合計の場合

                            ' Single total line: the budget row found by GokeiNaibuID, read at
                            ' element 0.
                            Me.gokeiYosanDataRow = DirectCast(Me.gokeiYosanData.C_ZaiGokeiKamokuYosan.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())

                            '予算
                            isTargetYosan = IsGokeiYosanTarget(Me.gokeiYosanDataRow(0), tsukisu)

                            ' A total line with a budget also sets lengthFlg.
                            ' SetRengetsuMeisaiData reads the flag only in its account branch.
                            If isTargetYosan = True Then
                                lengthFlg = True
                            End If

                        End If

                    ElseIf chohyoOrderExDataRowNN.Length > 1 Then       '帳票展開順序情報が複数件の場合

                        ' Several accounts: their budget rows are filtered to nonzero annual
                        ' budgets and summed by MakeKamokuYosanData into at most one row.
                        If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '勘定の場合

                            sb = New Text.StringBuilder
                            sb.Append("(")

                            For recCnt As Integer = 0 To (chohyoOrderExDataRowNN.Length - 1)

                                sb.Append("KamokuNaibuID = ")
                                sb.Append(chohyoOrderExDataRowNN(recCnt).InyoKamokuNaibuID.ToString)

                                If recCnt = (chohyoOrderExDataRowNN.Length - 1) Then        '配列最後のレコードの場合
                                    sb.Append(") ")

                                Else                                                        '配列最後以外の場合
                                    sb.Append(" OR ")

                                End If

                            Next

                            '帳票展開順序情報からデータを取得
                            Me.kamokuYosanDataRow = DirectCast(Me.kamokuYosanData.C_ZaiKamokuYosan.Select(sb.ToString, "KamokuCodeChar ASC"), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())
                            sb = Nothing

                            '帳票展開順序情報から件数、月数分の金額が無い場合、無しにする（項目「0」）
                            Me.kamokuYosanDataRow = MakeKamokuYosanData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, Me.kamokuYosanDataRow)

                            '正しくデータが取得出来た場合
                            If Not Me.kamokuYosanDataRow.Length = 0 Then
                                ' The budget side is a target whenever at least one account has a
                                ' nonzero annual budget.
                                isTargetYosan = True

                                '取得データ（月数分の金額がある場合)が1件以上存在する場合、経過勘定項目列をブランクにする
                                If yosanCountRecord > 1 Then

                                    ' Two or more budget rows set lengthFlg, as on the balance
                                    ' side.
                                    lengthFlg = True

                                End If

                            Else
                                isTargetYosan = False

                            End If

                        End If

                    Else
                        ' No layout row on this line in the section, so there is no budget either.
                        isTargetYosan = False

                    End If

                    '金額、予算のどちらか一方は対象なのか判定
                    If isTargetKamoku = True OrElse isTargetYosan = True Then

                        '一方が対象なら、両方のデータセットを生成し、何れかに対象の１レコードが含まれているよう加工する
                        If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '勘定の場合

                            '金額と予算、両方のデータが正常に取得出来ているか確認
                            If isTargetKamoku = False Then      '金額が対象じゃない場合

                                ' Actual side is not a target. If its array is empty, the raw
                                ' balance rows of the account carried by the first (or summed)
                                ' budget row are reloaded, so SetRengetsuMeisaiData still finds
                                ' kamokuZanDataRow(0).
                                If Me.kamokuZanDataRow.Length = 0 Then       '勘定金額が取得出来ていない場合

                                    '帳票展開順序情報からデータを取得
                                    Me.kamokuZanDataRow = DirectCast(Me.kamokuZanData.C_ZaiKamokuZandaka.Select(String.Format("KamokuNaibuID = {0}", Me.kamokuYosanDataRow(0).KamokuNaibuID)), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                                End If

                            ElseIf isTargetYosan = False Then       '予算が対象じゃない場合

                                ' Budget side is not a target. An empty budget array is reloaded
                                ' with the raw budget rows of the first balance row's account.
                                If Me.kamokuYosanDataRow.Length = 0 Then     '予算金額が取得出来ていない場合

                                    '帳票展開順序情報からデータを取得
                                    Me.kamokuYosanDataRow = DirectCast(Me.kamokuYosanData.C_ZaiKamokuYosan.Select(String.Format("KamokuNaibuID = {0}", Me.kamokuZanDataRow(0).KamokuNaibuID)), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())

                                End If

                            End If

                        ElseIf chohyoOrderExDataRowNN(0).GyoKbn = "2" Then      '合計の場合

                            '金額と予算、両方のデータが正常に取得出来ているか確認
                            If isTargetKamoku = False Then      '金額が対象じゃない場合

                                ' Total with no actual figures: the balance row is reloaded by the
                                ' budget row's GokeiNaibuID.
                                If Me.gokeiZanDataRow.Length = 0 Then       '合計金額が取得出来ていない場合

                                    '帳票展開順序情報からデータを取得
                                    Me.gokeiZanDataRow = DirectCast(Me.gokeiZanData.C_ZaiGokeiKamokuZandaka.Select(String.Format("GokeiNaibuID = {0}", Me.gokeiYosanDataRow(0).GokeiNaibuID)), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

                                End If

                            ElseIf isTargetYosan = False Then       '予算が対象じゃない場合

                                ' Total with no budget: the budget row is reloaded by the balance
                                ' row's GokeiNaibuID.
                                If Me.gokeiYosanDataRow.Length = 0 Then     '予算金額が取得出来ていない場合

                                    '帳票展開順序情報からデータを取得
                                    Me.gokeiYosanDataRow = DirectCast(Me.gokeiYosanData.C_ZaiGokeiKamokuYosan.Select(String.Format("GokeiNaibuID = {0}", Me.gokeiZanDataRow(0).GokeiNaibuID)), CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())

                                End If

                            End If

                        End If

                        '件数が複数件の場合は勘定項目を名称順で並べ替え、フィルタをかける
                        If chohyoOrderExDataRowNN.Length > 1 Then

                            ' For lines with several layout rows, the rows are read again, keeping
                            ' only those whose account appears in the balance or budget rows kept
                            ' above, sorted by KamokuCodeChar. chohyoOrderExDataRowNN(0) then
                            ' becomes the first matching row in code order, and its name and code
                            ' label the summed line.
                            sb = New Text.StringBuilder
                            sb.Append(String.Format("GyoRenban = {0} AND HyoKbn = {1} AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", Me.chohyoOrderExDataRow(cnt1).GyoRenban, chohyoKbn))
                            sb.Append(" AND (")

                            For recCnt As Integer = 0 To (Me.kamokuZanDataRow.Length - 1)

                                sb.Append("InyoKamokuNaibuID = ")
                                sb.Append(Me.kamokuZanDataRow(recCnt).KamokuNaibuID)


                                ' The group closes after the last balance row only when no budget
                                ' rows follow; otherwise " OR " carries on into the budget list.
                                ' Balance ID 10 and budget ID 10 give "(InyoKamokuNaibuID = 10 OR
                                ' InyoKamokuNaibuID = 10) ".
                                If recCnt = (Me.kamokuZanDataRow.Length - 1) AndAlso 0 = Me.kamokuYosanDataRow.Length Then      '配列最後のレコードの場合
                                    sb.Append(") ")
                                Else                                                '配列最後以外の場合
                                    sb.Append(" OR ")

                                End If

                            Next

                            ' Budget IDs close the group, so the filter is complete whichever
                            ' array had rows.
                            For recCnt As Integer = 0 To (Me.kamokuYosanDataRow.Length - 1)

                                sb.Append("InyoKamokuNaibuID = ")
                                sb.Append(Me.kamokuYosanDataRow(recCnt).KamokuNaibuID)

                                If recCnt = (Me.kamokuYosanDataRow.Length - 1) Then      '配列最後のレコードの場合
                                    sb.Append(") ")
                                Else                                                '配列最後以外の場合
                                    sb.Append(" OR ")

                                End If

                            Next

                            ' Moves the loop counter forward by the number of layout rows of
                            ' this line, less one. For example, three layout rows skip the next
                            ' two layout rows of the sorted list.
                            cnt1 = cnt1 + (chohyoOrderExDataRowNN.Length - 1)

                            '名称順でソート
                            chohyoOrderExDataRowNN = DirectCast(Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select(sb.ToString, "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                        End If

                        ' GyoRenban 48 in sales and GyoRenban 53 in manufacturing are written by
                        ' GyosekiHyokaTsuikaSet as three rows with branch numbers 1 to 3, instead
                        ' of one row.
                        If chohyoKbn = 1 AndAlso chohyoOrderExDataRowNN(0).GyoRenban = 48 Then
                            '行番号が48行相当の場合

                            ZaiRengetsuSonnekihyoMeisaiDs = GyosekiHyokaTsuikaSet(userContext, rengetsuSonnekiMeisaiRow, chohyoOrderExDataRowNN(0), chohyoKbn, tsukisu, ZaiRengetsuSonnekihyoMeisaiDs)

                        ElseIf chohyoKbn = 2 AndAlso chohyoOrderExDataRowNN(0).GyoRenban = 53 Then
                            '行番号が53行相当の場合

                            ZaiRengetsuSonnekihyoMeisaiDs = GyosekiHyokaTsuikaSet(userContext, rengetsuSonnekiMeisaiRow, chohyoOrderExDataRowNN(0), chohyoKbn, tsukisu, ZaiRengetsuSonnekihyoMeisaiDs)

                        Else

                            'テーブルをAddNew⇒データを書き込んだ行クラスをテーブルへセット
                            rengetsuSonnekiMeisaiRow = ZaiRengetsuSonnekihyoMeisaiDs.C_ZaiRengetsuSonnekihyoMeisai.NewC_ZaiRengetsuSonnekihyoMeisaiRow

                            ' Both branches call the same writer, which chooses its own account or
                            ' total logic from chohyoOrderExDataRowNN(0). Only an account line
                            ' clears lengthFlg afterwards.
                            If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then
                                '勘定列の場合

                                '行計算処理を実行
                                rengetsuSonnekiMeisaiRow = SetRengetsuMeisaiData(userContext, rengetsuSonnekiMeisaiRow, chohyoOrderExDataRowNN(0), chohyoKbn, tsukisu, lengthFlg)
                                lengthFlg = False

                            Else
                                '合計列の場合

                                '行計算処理を実行
                                rengetsuSonnekiMeisaiRow = SetRengetsuMeisaiData(userContext, rengetsuSonnekiMeisaiRow, chohyoOrderExDataRowNN(0), chohyoKbn, tsukisu, lengthFlg)

                            End If

                            ' The filled row is added to the table only after every column has
                            ' been written.
                            ZaiRengetsuSonnekihyoMeisaiDs.C_ZaiRengetsuSonnekihyoMeisai.AddC_ZaiRengetsuSonnekihyoMeisaiRow(rengetsuSonnekiMeisaiRow)

                        End If

                    End If

                Else
                    '金額出力区分が1（予算）の場合

                    If chohyoOrderExDataRowNN.Length = 1 Then             '帳票展開順序情報が一件の場合

                        ' Budget path. Only budgets decide whether a line is written, and the
                        ' balance arrays are neither chosen nor read for it.
                        If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '勘定の場合

                            '帳票展開順序情報からデータを取得
                            Me.kamokuYosanDataRow = DirectCast(Me.kamokuYosanData.C_ZaiKamokuYosan.Select(String.Format("KamokuNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())

                            '予算
                            isTargetYosan = IsYosanTarget(Me.kamokuYosanDataRow(0), tsukisu)

                        ElseIf chohyoOrderExDataRowNN(0).GyoKbn = "2" Then      '合計の場合

                            ' Single total line: its budget row, read at element 0 without a
                            ' length check.
                            Me.gokeiYosanDataRow = DirectCast(Me.gokeiYosanData.C_ZaiGokeiKamokuYosan.Select(String.Format("GokeiNaibuID = {0}", chohyoOrderExDataRowNN(0).InyoKamokuNaibuID)), CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())

                            '予算
                            isTargetYosan = IsGokeiYosanTarget(Me.gokeiYosanDataRow(0), tsukisu)

                            ' As on the actual path, a total with a budget sets lengthFlg.
                            If isTargetYosan = True Then
                                lengthFlg = True
                            End If

                        End If

                    ElseIf chohyoOrderExDataRowNN.Length > 1 Then       '帳票展開順序情報が複数件の場合

                        ' Several accounts: their budgets are gathered by ID, filtered to nonzero
                        ' annual budgets and summed.
                        If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '勘定の場合

                            sb = New Text.StringBuilder
                            sb.Append("(")

                            For recCnt As Integer = 0 To (chohyoOrderExDataRowNN.Length - 1)

                                sb.Append("KamokuNaibuID = ")
                                sb.Append(chohyoOrderExDataRowNN(recCnt).InyoKamokuNaibuID.ToString)

                                If recCnt = (chohyoOrderExDataRowNN.Length - 1) Then        '配列最後のレコードの場合
                                    sb.Append(") ")

                                Else                                                        '配列最後以外の場合
                                    sb.Append(" OR ")

                                End If

                            Next

                            '帳票展開順序情報からデータを取得
                            Me.kamokuYosanDataRow = DirectCast(Me.kamokuYosanData.C_ZaiKamokuYosan.Select(sb.ToString, "KamokuCodeChar ASC"), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())
                            sb = Nothing

                            '帳票展開順序情報から件数、月数分の金額が無い場合、無しにする（項目「0」）
                            Me.kamokuYosanDataRow = MakeKamokuYosanData(tsukisu, chohyoOrderExDataRowNN(0).GyoRenban, Me.kamokuYosanDataRow)

                            '正しくデータが取得出来た場合
                            If Not Me.kamokuYosanDataRow.Length = 0 Then
                                ' At least one account with a nonzero annual budget makes the line
                                ' a target.
                                isTargetYosan = True

                                '取得データ（月数分の金額がある場合)が1件以上存在する場合、経過勘定項目列をブランクにする
                                If yosanCountRecord > 1 Then

                                    ' Two or more such budget rows set lengthFlg, which can mask
                                    ' the account code.
                                    lengthFlg = True

                                End If

                            Else
                                isTargetYosan = False

                            End If

                        End If

                    Else
                        ' No layout row on this line in the section.
                        isTargetYosan = False

                    End If

                    '予算が対象か判定
                    If isTargetYosan = True Then

                        '件数が複数件の場合は勘定項目を名称順で並べ替え、フィルタをかける
                        If chohyoOrderExDataRowNN.Length > 1 Then

                            ' The layout rows are read again, keeping only those whose account
                            ' appears among the kept budget rows, sorted by KamokuCodeChar, so
                            ' element 0 labels the line.
                            sb = New Text.StringBuilder
                            sb.Append(String.Format("GyoRenban = {0} AND HyoKbn = {1} AND (KamokuShiyoKbn = 1 OR GokeiShiyoKbn = 1)", Me.chohyoOrderExDataRow(cnt1).GyoRenban, chohyoKbn))
                            sb.Append(" AND (")

                            For recCnt As Integer = 0 To (Me.kamokuYosanDataRow.Length - 1)

                                sb.Append("InyoKamokuNaibuID = ")
                                sb.Append(Me.kamokuYosanDataRow(recCnt).KamokuNaibuID)

                                If recCnt = (Me.kamokuYosanDataRow.Length - 1) Then      '配列最後のレコードの場合
                                    sb.Append(") ")
                                Else                                                '配列最後以外の場合
                                    sb.Append(" OR ")

                                End If

                            Next

                            ' Moves past the remaining layout rows of this line, as on the actual
                            ' path.
                            cnt1 = cnt1 + (chohyoOrderExDataRowNN.Length - 1)
                            '名称順でソート
                            chohyoOrderExDataRowNN = DirectCast(Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select(sb.ToString, "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                        End If

                        ' GyoRenban 48 in sales and 53 in manufacturing get the three-row
                        ' treatment on the budget path as well.
                        If chohyoKbn = 1 AndAlso chohyoOrderExDataRowNN(0).GyoRenban = 48 Then
                            '行番号が48行相当の場合

                            ZaiRengetsuSonnekihyoMeisaiDs = GyosekiHyokaTsuikaSet(userContext, rengetsuSonnekiMeisaiRow, chohyoOrderExDataRowNN(0), chohyoKbn, tsukisu, ZaiRengetsuSonnekihyoMeisaiDs)

                        ElseIf chohyoKbn = 2 AndAlso chohyoOrderExDataRowNN(0).GyoRenban = 53 Then
                            '行番号が53行相当の場合

                            ZaiRengetsuSonnekihyoMeisaiDs = GyosekiHyokaTsuikaSet(userContext, rengetsuSonnekiMeisaiRow, chohyoOrderExDataRowNN(0), chohyoKbn, tsukisu, ZaiRengetsuSonnekihyoMeisaiDs)

                        Else

                            'テーブルをAddNew⇒データを書き込んだ行クラスをテーブルへセット
                            rengetsuSonnekiMeisaiRow = ZaiRengetsuSonnekihyoMeisaiDs.C_ZaiRengetsuSonnekihyoMeisai.NewC_ZaiRengetsuSonnekihyoMeisaiRow

                            ' The same writer runs for accounts and totals. Only an account line
                            ' clears lengthFlg afterwards.
                            If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then
                                '勘定列の場合

                                '行計算処理を実行
                                rengetsuSonnekiMeisaiRow = SetRengetsuMeisaiData(userContext, rengetsuSonnekiMeisaiRow, chohyoOrderExDataRowNN(0), chohyoKbn, tsukisu, lengthFlg)
                                lengthFlg = False

                            Else
                                '合計列の場合

                                '行計算処理を実行
                                rengetsuSonnekiMeisaiRow = SetRengetsuMeisaiData(userContext, rengetsuSonnekiMeisaiRow, chohyoOrderExDataRowNN(0), chohyoKbn, tsukisu, lengthFlg)

                            End If

                            ' Adds the written row; one row per report line outside GyoRenban 48
                            ' and 53.
                            ZaiRengetsuSonnekihyoMeisaiDs.C_ZaiRengetsuSonnekihyoMeisai.AddC_ZaiRengetsuSonnekihyoMeisaiRow(rengetsuSonnekiMeisaiRow)

                        End If

                    End If

                End If

            Next

        Next

        ' Returns the data set it received, now holding the rows of every visited section in
        ' layout order.
        Return ZaiRengetsuSonnekihyoMeisaiDs

    End Function

    ''' <summary>
    ''' 連月損益計算書明細へのセットを行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shoriTsukisu"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SetRengetsuMeisaiData(ByVal userContext As UserContextData, _
                                           ByVal sonnekiMeisaiRow As CZaiRengetsuSonnekihyoMeisaiData.C_ZaiRengetsuSonnekihyoMeisaiRow, _
                                           ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                           ByVal shoriHyoKbn As Integer, _
                                           ByVal shoriTsukisu As Integer, _
                                           ByVal lengthFlg As Boolean) _
                                           As CZaiRengetsuSonnekihyoMeisaiData.C_ZaiRengetsuSonnekihyoMeisaiRow

        ' Scratch value reused for each percentage and as a running budget sum. Its last value is
        ' what the WariaiChk check further down reads.
        Dim decWariai As Decimal = 0D
        ' Sign factor for every amount written to the row.
        Dim decHantei As Decimal = 1D
        Dim yosanFlg As Boolean

        ' The caller passes chohyoOrderExDataRowNN(0) as chohyoOrderExRow, so the field and the
        ' argument are the same row here. SeifuKbn "M" flips every amount written, so a stored
        ' 5,000 is written as -5,000.
        If chohyoOrderExDataRowNN(0).SeifuKbn.Equals("M") Then
            decHantei = -1D
        End If

        ' GyoKbn "0" writes an account row. Every other GyoKbn takes the total branch, which reads
        ' the gokei arrays.
        If chohyoOrderExDataRowNN(0).GyoKbn = "0" Then      '勘定の場合

            ' A single-row line always carries branch number 0; GyosekiHyokaTsuikaSet uses 1 to 3.
            sonnekiMeisaiRow.HyoKbn = shoriHyoKbn                                                                                       'ヘッダー部：表区分
            sonnekiMeisaiRow.GyoRenban = chohyoOrderExRow.GyoRenban                                                                     'ヘッダー部：行連番
            sonnekiMeisaiRow.GyoRenbanEda = 0                                                                                           'ヘッダー部：行連番枝番 作成
            sonnekiMeisaiRow.GyoKbn = chohyoOrderExRow.GyoKbn                                                                           'ヘッダー部：行区分
            ' Both half-width and full-width spaces are removed from the display name.
            sonnekiMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExRow.KamokuHyojiName, " ", ""), "　", "")                         '項目：事業者の科目名称

            ' The code is masked only on summed lines whose labelling layout row asks for codes
            ' not to be printed.
            If (lengthFlg = True AndAlso chohyoOrderExRow.CodeOutputKbn = "0") Then                                                     '経過勘定項目 かつ 科目コードを表示しない科目の場合
                sonnekiMeisaiRow.KamokuCode = "****"

            Else
                sonnekiMeisaiRow.KamokuCode = chohyoOrderExRow.KamokuCode

            End If

            ' Annual budget in full units, with the sign applied. It is cut to thousands only
            ' after the zero check at the end of the method.
            sonnekiMeisaiRow.YosanKingaku = NullReplace.NDec(kamokuYosanDataRow(0).NenYosanGaku) * decHantei                           '予算項目：予算金額

            ' Actual-amount path: cumulative figure, ratio marks and monthly occurrences with
            ' their marks.
            If outputStyleDataRow.KbRengetsuSonnekiKingakuShurui = "0" Then     '実績の場合

                ' The cumulative amount is the balance column of the report's own month, such as
                ' "Zandaka5KessanNashi". If that month is not valid, RuikeiKingaku is not assigned
                ' here.
                yosanFlg = IsYukoKbn(shoriTsukisu)

                If yosanFlg.Equals(True) Then
                    '有効

                    sonnekiMeisaiRow.RuikeiKingaku = NullReplace.NDec(kamokuZanDataRow(0)("Zandaka" & shoriTsukisu & kessan)) * decHantei
                End If

                '予算項目の計算
                If sonnekiMeisaiRow.RuikeiKingaku <> 0 AndAlso sonnekiMeisaiRow.YosanKingaku <> 0 Then

                    '表区分で判定を分ける
                    If chohyoOrderExRow.HyoKbn = 1 Then
                        '営業の場合

                        '行番号で判定を分ける
                        Select Case chohyoOrderExRow.GyoRenban
                            ' These sales lines flag shortfalls: below 80 gives "#", 80 up to
                            ' under 100 gives "&", and 100 or above is blank.
                            Case 1 To 7, 16, 48, 49, 51, 53
                                '1-7,16,48,49,51,53

                                If sonnekiMeisaiRow.YosanKingaku <> 0 Then

                                    ' Both amounts carry decHantei, so the sign cancels. 9,000
                                    ' against a budget of 10,000 gives 90, marked "&".
                                    decWariai = sonnekiMeisaiRow.RuikeiKingaku / sonnekiMeisaiRow.YosanKingaku * 100

                                    If decWariai < 80 Then
                                        sonnekiMeisaiRow.RuikeiChk = "#"

                                    ElseIf 80 <= decWariai AndAlso Not decWariai >= 100 Then
                                        sonnekiMeisaiRow.RuikeiChk = "&"

                                    ElseIf decWariai >= 100 Then
                                        sonnekiMeisaiRow.RuikeiChk = String.Empty

                                    End If
                                Else
                                    sonnekiMeisaiRow.RuikeiChk = String.Empty

                                End If

                            ' Other sales lines flag overruns: under 100 is blank, 100 up to under
                            ' 120 gives "*", and 120 or above gives "@". A value of 125 gives "@".
                            Case Else
                                '上記以外

                                If sonnekiMeisaiRow.YosanKingaku <> 0 Then

                                    decWariai = sonnekiMeisaiRow.RuikeiKingaku / sonnekiMeisaiRow.YosanKingaku * 100

                                    If decWariai < 100 Then
                                        sonnekiMeisaiRow.RuikeiChk = String.Empty

                                    ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                        sonnekiMeisaiRow.RuikeiChk = "*"

                                    ElseIf decWariai >= 120 Then
                                        sonnekiMeisaiRow.RuikeiChk = "@"

                                    End If
                                Else
                                    sonnekiMeisaiRow.RuikeiChk = String.Empty

                                End If

                        End Select

                    Else

                        ' Manufacturing lines always use the overrun ladder.
                        If sonnekiMeisaiRow.YosanKingaku <> 0 Then

                            '製造の場合
                            decWariai = sonnekiMeisaiRow.RuikeiKingaku / sonnekiMeisaiRow.YosanKingaku * 100

                            If decWariai < 100 Then
                                sonnekiMeisaiRow.RuikeiChk = String.Empty

                            ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                sonnekiMeisaiRow.RuikeiChk = "*"

                            ElseIf decWariai >= 120 Then
                                sonnekiMeisaiRow.RuikeiChk = "@"

                            End If
                        Else
                            sonnekiMeisaiRow.RuikeiChk = String.Empty

                        End If

                    End If

                Else
                    ' Either the cumulative amount or the annual budget is zero, so there is no
                    ' mark.
                    sonnekiMeisaiRow.RuikeiChk = String.Empty

                End If

                'メモ25の計算
                If shoriTsukisu <> 13 Then

                    ' For months 1 to 12, the ratio base is the budget summed over valid months up
                    ' to the report's month. Three valid months at 1,000 each give 3,000.
                    decWariai = 0D

                    '通期予算の加算
                    For monthCnt = 1 To shoriTsukisu

                        'ｎ月ごとの有効なし月かの判定
                        yosanFlg = IsYukoKbn(monthCnt)

                        If yosanFlg.Equals(True) Then
                            '有効

                            decWariai = decWariai + NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt))
                        End If

                    Next

                    If decWariai <> 0 Then
                        ' RuikeiKingaku already carries decHantei, so multiplying again restores
                        ' the stored sign, while the budget sum stays unsigned. 2,400 over 3,000
                        ' gives 80 before RoundDown to two places, whatever the sign flag.
                        sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown(sonnekiMeisaiRow.RuikeiKingaku() * decHantei / decWariai * 100, 2)

                    Else
                        ' No budget over the period, so the ratio is 0.
                        sonnekiMeisaiRow.Wariai = 0D
                    End If

                Else

                    ' The closing report measures against the annual budget NenYosanGaku instead
                    ' of a monthly sum.
                    If NullReplace.NDec(kamokuYosanDataRow(0).NenYosanGaku) <> 0 Then
                        sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown(sonnekiMeisaiRow.RuikeiKingaku() * decHantei / NullReplace.NDec(kamokuYosanDataRow(0).NenYosanGaku) * 100, 2)

                    Else
                        sonnekiMeisaiRow.Wariai = 0D
                    End If

                End If

                '100ｂ / 1bの計算
                If sonnekiMeisaiRow.RuikeiKingaku <> 0 AndAlso decWariai <> 0 Then

                    ' The guard just above reads decWariai as the earlier steps left it. For
                    ' months 1 to 12 it is the budget sum, so WariaiChk is set when that sum and
                    ' the cumulative amount are nonzero. For the closing report it still holds the
                    ' cumulative ratio from the RuikeiChk step, or 0 if that step did not run.
                    If chohyoOrderExRow.HyoKbn = 1 Then
                        '営業の場合

                        '行番号で判定を分ける
                        Select Case chohyoOrderExRow.GyoRenban
                            ' Same shortfall ladder as RuikeiChk, applied to the rounded Wariai.
                            Case 1 To 7, 16, 48, 49, 51, 53
                                '1-7,16,48,49,51,53

                                If sonnekiMeisaiRow.Wariai < 80 Then
                                    sonnekiMeisaiRow.WariaiChk = "#"

                                ElseIf 80 <= sonnekiMeisaiRow.Wariai AndAlso Not sonnekiMeisaiRow.Wariai >= 100 Then
                                    sonnekiMeisaiRow.WariaiChk = "&"

                                ElseIf sonnekiMeisaiRow.Wariai >= 100 Then
                                    sonnekiMeisaiRow.WariaiChk = String.Empty

                                End If

                            ' Same overrun ladder for the other sales lines.
                            Case Else
                                '上記以外

                                If sonnekiMeisaiRow.Wariai < 100 Then
                                    sonnekiMeisaiRow.WariaiChk = String.Empty

                                ElseIf 100 <= sonnekiMeisaiRow.Wariai AndAlso Not sonnekiMeisaiRow.Wariai >= 120 Then
                                    sonnekiMeisaiRow.WariaiChk = "*"

                                ElseIf sonnekiMeisaiRow.Wariai >= 120 Then
                                    sonnekiMeisaiRow.WariaiChk = "@"

                                End If

                        End Select

                    Else

                        '製造の場合
                        If sonnekiMeisaiRow.Wariai < 100 Then
                            ' Manufacturing rows use the overrun ladder on Wariai.
                            sonnekiMeisaiRow.WariaiChk = String.Empty

                        ElseIf 100 <= sonnekiMeisaiRow.Wariai AndAlso Not sonnekiMeisaiRow.Wariai >= 120 Then
                            sonnekiMeisaiRow.WariaiChk = "*"

                        ElseIf sonnekiMeisaiRow.Wariai >= 120 Then
                            sonnekiMeisaiRow.WariaiChk = "@"

                        End If

                    End If

                Else
                    ' No cumulative amount or no base, so WariaiChk is blank.
                    sonnekiMeisaiRow.WariaiChk = String.Empty

                End If

                '月ごとの金額の計算ループ
                For monthCnt = 1 To shoriTsukisu

                    '月が13月以下かの判定
                    If monthCnt <> ChohyoNumber Then

                        ' Each valid month up to the report's month copies its occurrence into
                        ' KingakuN. Months that are not valid keep the new row's values, and the
                        ' final sum and scaling treat them as zero through NDec.
                        yosanFlg = IsYukoKbn(monthCnt)

                        If yosanFlg.Equals(True) Then
                            '有効

                            '発生金額のセット
                            sonnekiMeisaiRow("Kingaku" & monthCnt) = NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku" & monthCnt & kessan)) * decHantei

                            ' Monthly marks use the stored, unsigned occurrence and budget, so the
                            ' sign flag does not change the ratio. If either is zero, the mark is
                            ' blank.
                            If NullReplace.NDec(sonnekiMeisaiRow("Kingaku" & monthCnt)) <> 0 AndAlso NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt)) <> 0 Then      '発生金額がある場合

                                '表区分で判定を分ける
                                If chohyoOrderExRow.HyoKbn = 1 Then
                                    '営業の場合

                                    '行番号で判定を分ける
                                    Select Case chohyoOrderExRow.GyoRenban
                                        Case 1 To 7, 16, 48, 49, 51, 53
                                            '1-7,16,48,49,51,53

                                            If NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt)) <> 0 Then

                                                ' Occurrence 700 against a budget of 1,000 is 70,
                                                ' marked "#" on these sales lines.
                                                decWariai = (NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku" & monthCnt & kessan)) / NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt))) * 100

                                                If decWariai < 80 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = "#"

                                                ElseIf 80 <= decWariai AndAlso Not decWariai >= 100 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = "&"

                                                ElseIf decWariai >= 100 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                                End If
                                            Else
                                                sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                            End If

                                        Case Else
                                            '上記以外

                                            If NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt)) <> 0 Then

                                                ' 1,150 against 1,000 is 115, marked "*".
                                                decWariai = (NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku" & monthCnt & kessan)) / NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt))) * 100

                                                If decWariai < 100 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                                ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = "*"

                                                ElseIf decWariai >= 120 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = "@"

                                                End If
                                            Else
                                                sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                            End If

                                    End Select

                                Else

                                    If NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt)) <> 0 Then

                                        ' Manufacturing months use the same overrun ladder: 1,250
                                        ' against 1,000 is 125, marked "@".
                                        decWariai = (NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku" & monthCnt & kessan)) / NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt))) * 100

                                        If decWariai < 100 Then
                                            sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                        ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                            sonnekiMeisaiRow("Chk" & monthCnt) = "*"

                                        ElseIf decWariai >= 120 Then
                                            sonnekiMeisaiRow("Chk" & monthCnt) = "@"

                                        End If
                                    Else
                                        sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                    End If

                                End If

                            Else
                                ' No occurrence or no monthly budget, so the month's mark is
                                ' blank.
                                sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                            End If

                        End If

                    Else
                        '13月目の場合

                        '発生金額の計算処理
                        sonnekiMeisaiRow.Kingaku12 = (NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku12" & kessan)) + NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku13" & kessan))) * decHantei

                        ' Month 13 has no column of its own. Its occurrence is added to month
                        ' 12, so 300 in month 12 and 50 in the closing month show 350 in
                        ' Kingaku12. This overwrites what the month-12 pass of this loop
                        ' wrote. The closing month is added here without a validity test.
                        ' Chk12 then compares the sum with the month-12 budget YosanGaku12.
                        If NullReplace.NDec(sonnekiMeisaiRow.Kingaku12) <> 0 AndAlso NullReplace.NDec(kamokuYosanDataRow(0).YosanGaku12) <> 0 Then

                            If chohyoOrderExRow.HyoKbn = 1 Then
                                '営業の場合

                                '行番号で判定を分ける
                                Select Case chohyoOrderExRow.GyoRenban
                                    Case 1 To 7, 16, 48, 49, 51, 53
                                        '1-7,16,48,49,51,53

                                        If NullReplace.NDec(kamokuYosanDataRow(0).YosanGaku12) <> 0 Then

                                            ' 300 in month 12 plus 50 in month 13, against a
                                            ' month-12 budget of 400, gives 87.5, marked "&" on
                                            ' these sales lines.
                                            decWariai = ((NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku12" & kessan)) + NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku13" & kessan))) / NullReplace.NDec(kamokuYosanDataRow(0).YosanGaku12)) * 100

                                            If decWariai < 80 Then
                                                sonnekiMeisaiRow.Chk12 = "#"

                                            ElseIf 80 <= decWariai AndAlso Not decWariai >= 100 Then
                                                sonnekiMeisaiRow.Chk12 = "&"

                                            ElseIf decWariai >= 100 Then
                                                sonnekiMeisaiRow.Chk12 = String.Empty

                                            End If
                                        Else
                                            sonnekiMeisaiRow.Chk12 = String.Empty

                                        End If
                                    Case Else
                                        '上記以外

                                        If NullReplace.NDec(kamokuYosanDataRow(0).YosanGaku12) <> 0 Then

                                            decWariai = ((NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku12" & kessan)) + NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku13" & kessan))) / NullReplace.NDec(kamokuYosanDataRow(0).YosanGaku12)) * 100

                                            If decWariai < 100 Then
                                                sonnekiMeisaiRow.Chk12 = String.Empty

                                            ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                                sonnekiMeisaiRow.Chk12 = "*"

                                            ElseIf decWariai >= 120 Then
                                                sonnekiMeisaiRow.Chk12 = "@"

                                            End If
                                        Else
                                            sonnekiMeisaiRow.Chk12 = String.Empty

                                        End If

                                End Select

                            Else

                                If NullReplace.NDec(kamokuYosanDataRow(0).YosanGaku12) <> 0 Then

                                    decWariai = ((NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku12" & kessan)) + NullReplace.NDec(kamokuZanDataRow(0)("HasseiGaku13" & kessan))) / NullReplace.NDec(kamokuYosanDataRow(0).YosanGaku12)) * 100

                                    If decWariai < 100 Then
                                        sonnekiMeisaiRow.Chk12 = String.Empty

                                    ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                        sonnekiMeisaiRow.Chk12 = "*"

                                    ElseIf decWariai >= 120 Then
                                        sonnekiMeisaiRow.Chk12 = "@"

                                    End If
                                Else
                                    sonnekiMeisaiRow.Chk12 = String.Empty

                                End If

                            End If

                        Else
                            sonnekiMeisaiRow.Chk12 = String.Empty

                        End If

                    End If

                Next

                ' Actual rows carry "0" in every evaluation column. Only GyosekiHyokaTsuikaSet
                ' computes real Hyoka marks, and the zero-total check below can blank the monthly
                ' ones.
                sonnekiMeisaiRow.RuisekiHyoka = "0"

                For monthCnt = 1 To 12
                    sonnekiMeisaiRow("Hyoka" & monthCnt) = "0"
                Next

            Else

                '有効無効の判定
                If shoriTsukisu <> 13 Then

                    ' Budget path. The cumulative column shows the budget summed over valid months
                    ' up to the report's month, or the annual budget for month 13. All ratios and
                    ' marks stay empty.
                    decWariai = 0D

                    '通期予算の加算
                    For monthCnt = 1 To shoriTsukisu

                        'ｎ月ごとの有効なし月かの判定
                        yosanFlg = IsYukoKbn(monthCnt)

                        If yosanFlg.Equals(True) Then
                            '有効

                            decWariai = decWariai + NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt))
                        End If

                    Next

                    sonnekiMeisaiRow.RuikeiKingaku = decWariai

                Else
                    sonnekiMeisaiRow.RuikeiKingaku = NullReplace.NDec(kamokuYosanDataRow(0).NenYosanGaku)
                End If

                ' The sign is applied once, after whichever sum was taken.
                sonnekiMeisaiRow.RuikeiKingaku = sonnekiMeisaiRow.RuikeiKingaku * decHantei     '計算区分の指定がある場合は符号を反映
                sonnekiMeisaiRow.RuikeiChk = String.Empty
                sonnekiMeisaiRow.Wariai = 0D
                sonnekiMeisaiRow.WariaiChk = String.Empty
                sonnekiMeisaiRow.RuisekiHyoka = "0"

                '月ごとの金額の計算ループ
                For monthCnt = 1 To shoriTsukisu

                    '月が13月以下かの判定
                    If monthCnt <> ChohyoNumber Then

                        ' Only valid months get their budget and blank marks; other months keep
                        ' the new row's values.
                        yosanFlg = IsYukoKbn(monthCnt)

                        If yosanFlg.Equals(True) Then
                            '有効

                            '予算金額のセット
                            sonnekiMeisaiRow("Kingaku" & monthCnt) = NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & monthCnt)) * decHantei
                            sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty
                            sonnekiMeisaiRow("Hyoka" & monthCnt) = String.Empty

                        End If

                    Else
                        '13月目の場合

                        '予算金額のセット
                        sonnekiMeisaiRow.Kingaku12 = NullReplace.NDec(kamokuYosanDataRow(0).YosanGaku12) * decHantei

                    End If

                Next

            End If

        Else        '合計の場合

            ' Total rows mirror the account branch using the gokei arrays. They take
            ' GokeiHyojiName and set no KamokuCode, so lengthFlg plays no part here.
            sonnekiMeisaiRow.HyoKbn = shoriHyoKbn                                                                                       'ヘッダー部：表区分
            sonnekiMeisaiRow.GyoRenban = chohyoOrderExRow.GyoRenban                                                                     'ヘッダー部：行連番
            sonnekiMeisaiRow.GyoRenbanEda = 0                                                                                           'ヘッダー部：行連番枝番 作成
            sonnekiMeisaiRow.GyoKbn = chohyoOrderExRow.GyoKbn                                                                           'ヘッダー部：行区分
            sonnekiMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExRow.GokeiHyojiName, " ", ""), "　", "")                          '項目：事業者の科目名称
            sonnekiMeisaiRow.YosanKingaku = NullReplace.NDec(gokeiYosanDataRow(0).NenYosanGaku) * decHantei                             '予算項目：予算金額

            ' Actual path for totals, with the same ladders and bases as for accounts.
            If outputStyleDataRow.KbRengetsuSonnekiKingakuShurui = "0" Then     '実績の場合

                ' The cumulative total is read only when the report's own month is valid.
                yosanFlg = IsYukoKbn(shoriTsukisu)

                If yosanFlg.Equals(True) Then
                    '有効

                    sonnekiMeisaiRow.RuikeiKingaku = NullReplace.NDec(gokeiZanDataRow(0)("Zandaka" & shoriTsukisu & kessan)) * decHantei
                End If

                '予算項目の計算
                If sonnekiMeisaiRow.RuikeiKingaku <> 0 AndAlso sonnekiMeisaiRow.YosanKingaku <> 0 Then

                    '表区分で判定を分ける
                    If chohyoOrderExRow.HyoKbn = 1 Then
                        '営業の場合

                        '行番号で判定を分ける
                        Select Case chohyoOrderExRow.GyoRenban
                            Case 1 To 7, 16, 48, 49, 51, 53
                                '1-7,16,48,49,51,53

                                If sonnekiMeisaiRow.YosanKingaku <> 0 Then

                                    ' Same ratio as for accounts. Stored 8,000 and 10,000 under
                                    ' sign flag "M" become -8,000 and -10,000 and still give 80.
                                    decWariai = sonnekiMeisaiRow.RuikeiKingaku / sonnekiMeisaiRow.YosanKingaku * 100

                                    If decWariai < 80 Then
                                        sonnekiMeisaiRow.RuikeiChk = "#"

                                    ElseIf 80 <= decWariai AndAlso Not decWariai >= 100 Then
                                        sonnekiMeisaiRow.RuikeiChk = "&"

                                    ElseIf decWariai >= 100 Then
                                        sonnekiMeisaiRow.RuikeiChk = String.Empty

                                    End If
                                Else
                                    sonnekiMeisaiRow.RuikeiChk = String.Empty

                                End If

                            Case Else
                                '上記以外

                                If sonnekiMeisaiRow.YosanKingaku <> 0 Then

                                    decWariai = sonnekiMeisaiRow.RuikeiKingaku / sonnekiMeisaiRow.YosanKingaku * 100

                                    If decWariai < 100 Then
                                        sonnekiMeisaiRow.RuikeiChk = String.Empty

                                    ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                        sonnekiMeisaiRow.RuikeiChk = "*"

                                    ElseIf decWariai >= 120 Then
                                        sonnekiMeisaiRow.RuikeiChk = "@"

                                    End If
                                Else
                                    sonnekiMeisaiRow.RuikeiChk = String.Empty

                                End If

                        End Select

                    Else

                        If sonnekiMeisaiRow.YosanKingaku <> 0 Then

                            '製造の場合
                            decWariai = sonnekiMeisaiRow.RuikeiKingaku / sonnekiMeisaiRow.YosanKingaku * 100

                            If decWariai < 100 Then
                                sonnekiMeisaiRow.RuikeiChk = String.Empty

                            ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                sonnekiMeisaiRow.RuikeiChk = "*"

                            ElseIf decWariai >= 120 Then
                                sonnekiMeisaiRow.RuikeiChk = "@"

                            End If
                        Else
                            sonnekiMeisaiRow.RuikeiChk = String.Empty

                        End If

                    End If

                Else
                    sonnekiMeisaiRow.RuikeiChk = String.Empty

                End If

                'メモ25の計算
                If shoriTsukisu <> 13 Then

                    ' Ratio base for the total: valid monthly budgets up to the report's month.
                    decWariai = 0D

                    '通期予算の加算
                    For monthCnt = 1 To shoriTsukisu

                        'ｎ月ごとの有効なし月かの判定
                        yosanFlg = IsYukoKbn(monthCnt)

                        If yosanFlg.Equals(True) Then
                            '有効

                            decWariai = decWariai + NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt))
                        End If

                    Next

                    If decWariai <> 0 Then
                        ' Sign restored as for accounts before dividing by the unsigned budget
                        ' sum.
                        sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown(sonnekiMeisaiRow.RuikeiKingaku() * decHantei / decWariai * 100, 2)

                    Else
                        sonnekiMeisaiRow.Wariai = 0D
                    End If

                Else

                    ' The closing report divides by the total's annual budget.
                    If NullReplace.NDec(gokeiYosanDataRow(0).NenYosanGaku) <> 0 Then
                        sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown(sonnekiMeisaiRow.RuikeiKingaku() * decHantei / NullReplace.NDec(gokeiYosanDataRow(0).NenYosanGaku) * 100, 2)

                    Else
                        sonnekiMeisaiRow.Wariai = 0D
                    End If

                End If

                '100ｂ / 1bの計算
                If sonnekiMeisaiRow.RuikeiKingaku <> 0 AndAlso decWariai <> 0 Then

                    ' The same decWariai guard applies: the budget sum for months 1 to 12, or the
                    ' leftover cumulative ratio for the closing report.
                    If chohyoOrderExRow.HyoKbn = 1 Then
                        '営業の場合

                        '行番号で判定を分ける
                        Select Case chohyoOrderExRow.GyoRenban
                            Case 1 To 7, 16, 48, 49, 51, 53
                                '1-7,16,48,49,51,53

                                If sonnekiMeisaiRow.Wariai < 80 Then
                                    sonnekiMeisaiRow.WariaiChk = "#"

                                ElseIf 80 <= sonnekiMeisaiRow.Wariai AndAlso Not sonnekiMeisaiRow.Wariai >= 100 Then
                                    sonnekiMeisaiRow.WariaiChk = "&"

                                ElseIf sonnekiMeisaiRow.Wariai >= 100 Then
                                    sonnekiMeisaiRow.WariaiChk = String.Empty

                                End If

                            Case Else
                                '上記以外

                                If sonnekiMeisaiRow.Wariai < 100 Then
                                    sonnekiMeisaiRow.WariaiChk = String.Empty

                                ElseIf 100 <= sonnekiMeisaiRow.Wariai AndAlso Not sonnekiMeisaiRow.Wariai >= 120 Then
                                    sonnekiMeisaiRow.WariaiChk = "*"

                                ElseIf sonnekiMeisaiRow.Wariai >= 120 Then
                                    sonnekiMeisaiRow.WariaiChk = "@"

                                End If

                        End Select

                    Else

                        '製造の場合
                        If sonnekiMeisaiRow.Wariai < 100 Then
                            sonnekiMeisaiRow.WariaiChk = String.Empty

                        ElseIf 100 <= sonnekiMeisaiRow.Wariai AndAlso Not sonnekiMeisaiRow.Wariai >= 120 Then
                            sonnekiMeisaiRow.WariaiChk = "*"

                        ElseIf sonnekiMeisaiRow.Wariai >= 120 Then
                            sonnekiMeisaiRow.WariaiChk = "@"

                        End If

                    End If

                Else
                    sonnekiMeisaiRow.WariaiChk = String.Empty

                End If

                '月ごとの金額の計算ループ
                For monthCnt = 1 To shoriTsukisu

                    '月が13月以下かの判定
                    If monthCnt <> ChohyoNumber Then

                        ' Monthly occurrences of the total for valid months only.
                        yosanFlg = IsYukoKbn(monthCnt)

                        If yosanFlg.Equals(True) Then
                            '有効

                            '発生金額のセット
                            sonnekiMeisaiRow("Kingaku" & monthCnt) = NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku" & monthCnt & kessan)) * decHantei

                            ' Marks come from the stored, unsigned total occurrence and monthly
                            ' budget.
                            If NullReplace.NDec(sonnekiMeisaiRow("Kingaku" & monthCnt)) <> 0 AndAlso NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt)) <> 0 Then      '発生金額がある場合

                                '表区分で判定を分ける
                                If chohyoOrderExRow.HyoKbn = 1 Then
                                    '営業の場合

                                    '行番号で判定を分ける
                                    Select Case chohyoOrderExRow.GyoRenban
                                        Case 1 To 7, 16, 48, 49, 51, 53
                                            '1-7,16,48,49,51,53

                                            If NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt)) <> 0 Then

                                                decWariai = (NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku" & monthCnt & kessan)) / NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt))) * 100

                                                If decWariai < 80 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = "#"

                                                ElseIf 80 <= decWariai AndAlso Not decWariai >= 100 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = "&"

                                                ElseIf decWariai >= 100 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                                End If
                                            Else
                                                sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                            End If

                                        Case Else
                                            '上記以外

                                            If NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt)) <> 0 Then

                                                decWariai = (NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku" & monthCnt & kessan)) / NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt))) * 100

                                                If decWariai < 100 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                                ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = "*"

                                                ElseIf decWariai >= 120 Then
                                                    sonnekiMeisaiRow("Chk" & monthCnt) = "@"

                                                End If
                                            Else
                                                sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                            End If

                                    End Select

                                Else

                                    If NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt)) <> 0 Then

                                        decWariai = (NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku" & monthCnt & kessan)) / NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt))) * 100

                                        If decWariai < 100 Then
                                            sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                        ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                            sonnekiMeisaiRow("Chk" & monthCnt) = "*"

                                        ElseIf decWariai >= 120 Then
                                            sonnekiMeisaiRow("Chk" & monthCnt) = "@"

                                        End If
                                    Else
                                        sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                                    End If

                                End If

                            Else
                                sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty

                            End If

                        End If

                    Else
                        '13月目の場合

                        '発生金額の計算処理
                        sonnekiMeisaiRow.Kingaku12 = (NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku12" & kessan)) + NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku13" & kessan))) * decHantei

                        ' As for accounts, month 13 of a total overwrites Kingaku12 with months 12
                        ' and 13 combined, with no validity test, and Chk12 compares that sum with
                        ' YosanGaku12.
                        If NullReplace.NDec(sonnekiMeisaiRow.Kingaku12) <> 0 AndAlso NullReplace.NDec(gokeiYosanDataRow(0).YosanGaku12) <> 0 Then

                            If chohyoOrderExRow.HyoKbn = 1 Then
                                '営業の場合

                                '行番号で判定を分ける
                                Select Case chohyoOrderExRow.GyoRenban
                                    Case 1 To 7, 16, 48, 49, 51, 53
                                        '1-7,16,48,49,51,53

                                        If NullReplace.NDec(gokeiYosanDataRow(0).YosanGaku12) <> 0 Then

                                            decWariai = ((NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku12" & kessan)) + NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku13" & kessan))) / NullReplace.NDec(gokeiYosanDataRow(0).YosanGaku12)) * 100

                                            If decWariai < 80 Then
                                                sonnekiMeisaiRow.Chk12 = "#"

                                            ElseIf 80 <= decWariai AndAlso Not decWariai >= 100 Then
                                                sonnekiMeisaiRow.Chk12 = "&"

                                            ElseIf decWariai >= 100 Then
                                                sonnekiMeisaiRow.Chk12 = String.Empty

                                            End If
                                        Else
                                            sonnekiMeisaiRow.Chk12 = String.Empty

                                        End If

                                    Case Else
                                        '上記以外

                                        If NullReplace.NDec(gokeiYosanDataRow(0).YosanGaku12) <> 0 Then

                                            decWariai = ((NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku12" & kessan)) + NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku13" & kessan))) / NullReplace.NDec(gokeiYosanDataRow(0).YosanGaku12)) * 100

                                            If decWariai < 100 Then
                                                sonnekiMeisaiRow.Chk12 = String.Empty

                                            ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                                sonnekiMeisaiRow.Chk12 = "*"

                                            ElseIf decWariai >= 120 Then
                                                sonnekiMeisaiRow.Chk12 = "@"

                                            End If
                                        Else
                                            sonnekiMeisaiRow.Chk12 = String.Empty

                                        End If

                                End Select

                            Else

                                If NullReplace.NDec(gokeiYosanDataRow(0).YosanGaku12) <> 0 Then

                                    decWariai = ((NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku12" & kessan)) + NullReplace.NDec(gokeiZanDataRow(0)("HasseiGaku13" & kessan))) / NullReplace.NDec(gokeiYosanDataRow(0).YosanGaku12)) * 100

                                    If decWariai < 100 Then
                                        sonnekiMeisaiRow.Chk12 = String.Empty

                                    ElseIf 100 <= decWariai AndAlso Not decWariai >= 120 Then
                                        sonnekiMeisaiRow.Chk12 = "*"

                                    ElseIf decWariai >= 120 Then
                                        sonnekiMeisaiRow.Chk12 = "@"

                                    End If
                                Else
                                    sonnekiMeisaiRow.Chk12 = String.Empty

                                End If

                            End If

                        Else
                            sonnekiMeisaiRow.Chk12 = String.Empty

                        End If

                    End If

                Next

                ' Evaluation columns hold "0" on actual total rows too.
                sonnekiMeisaiRow.RuisekiHyoka = "0"

                For monthCnt = 1 To 12
                    sonnekiMeisaiRow("Hyoka" & monthCnt) = "0"
                Next

            Else

                '有効無効の判定
                If shoriTsukisu <> 13 Then

                    ' Budget path for totals: cumulative budget over valid months, or the annual
                    ' figure for month 13.
                    decWariai = 0D

                    '通期予算の加算
                    For monthCnt = 1 To shoriTsukisu

                        'ｎ月ごとの有効なし月かの判定
                        yosanFlg = IsYukoKbn(monthCnt)

                        If yosanFlg.Equals(True) Then
                            '有効

                            decWariai = decWariai + NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt))
                        End If

                    Next

                    sonnekiMeisaiRow.RuikeiKingaku = decWariai

                Else
                    sonnekiMeisaiRow.RuikeiKingaku = NullReplace.NDec(gokeiYosanDataRow(0).NenYosanGaku)
                End If

                ' Sign applied once, with every mark and ratio cleared.
                sonnekiMeisaiRow.RuikeiKingaku = sonnekiMeisaiRow.RuikeiKingaku * decHantei     '計算区分の指定がある場合は符号を反映
                sonnekiMeisaiRow.RuikeiChk = String.Empty
                sonnekiMeisaiRow.Wariai = 0D
                sonnekiMeisaiRow.WariaiChk = String.Empty
                sonnekiMeisaiRow.RuisekiHyoka = "0"

                '月ごとの金額の計算ループ
                For monthCnt = 1 To shoriTsukisu

                    '月が13月以下かの判定
                    If monthCnt <> ChohyoNumber Then

                        ' Valid months get the total's monthly budget; month 13 rewrites Kingaku12
                        ' with YosanGaku12.
                        yosanFlg = IsYukoKbn(monthCnt)

                        If yosanFlg.Equals(True) Then
                            '有効

                            '予算金額のセット
                            sonnekiMeisaiRow("Kingaku" & monthCnt) = NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & monthCnt)) * decHantei
                            sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty
                            sonnekiMeisaiRow("Hyoka" & monthCnt) = String.Empty

                        End If

                    Else
                        '13月目の場合

                        '予算金額のセット
                        sonnekiMeisaiRow.Kingaku12 = NullReplace.NDec(gokeiYosanDataRow(0).YosanGaku12) * decHantei

                    End If

                Next

            End If

        End If

        ' The zero check uses full signed values before scaling. Budget, cumulative figure and the
        ' twelve months are added, so a row whose figures are all zero, or happen to cancel out
        ' such as 100 and -100, has its marks cleared.
        Dim sonnekiGokei As Decimal = sonnekiMeisaiRow.YosanKingaku + sonnekiMeisaiRow.RuikeiKingaku

        '合計へのセット
        For monthCnt = 1 To 12
            sonnekiGokei = sonnekiGokei + NullReplace.NDec(sonnekiMeisaiRow("Kingaku" & monthCnt))
        Next

        ' Amounts are shown in thousands: 12,345 becomes 12.345, and RoundDown with 0 digits gives
        ' the whole-thousand figure.
        sonnekiMeisaiRow.YosanKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(sonnekiMeisaiRow.YosanKingaku / 1000), 0)
        sonnekiMeisaiRow.RuikeiKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(sonnekiMeisaiRow.RuikeiKingaku / 1000), 0)

        For monthCnt = 1 To 12
            ' NDec turns month columns that were never assigned, such as months that are not
            ' valid, into zero before scaling.
            sonnekiMeisaiRow("Kingaku" & monthCnt) = Framework.Library.Math.RoundDown(NullReplace.NDec(sonnekiMeisaiRow("Kingaku" & monthCnt)) / 1000, 0)
        Next

        ' An all-zero row keeps its amounts but loses every mark; RuisekiHyoka is left as set
        ' above.
        If sonnekiGokei = 0 Then
            sonnekiMeisaiRow.RuikeiChk = String.Empty
            sonnekiMeisaiRow.Wariai = 0D
            sonnekiMeisaiRow.WariaiChk = String.Empty

            For monthCnt = 1 To 12
                sonnekiMeisaiRow("Chk" & monthCnt) = String.Empty
                sonnekiMeisaiRow("Hyoka" & monthCnt) = String.Empty
            Next

        End If

        ' The caller adds the returned row to the table.
        Return sonnekiMeisaiRow

    End Function

    ''' <summary>
    ''' 業績評価追加処理を行う
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <param name="shoriTsukisu"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GyosekiHyokaTsuikaSet(ByVal userContext As UserContextData, _
                                           ByVal sonnekiMeisaiRow As CZaiRengetsuSonnekihyoMeisaiData.C_ZaiRengetsuSonnekihyoMeisaiRow, _
                                           ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                           ByVal shoriHyoKbn As Integer, _
                                           ByVal shoriTsukisu As Integer, _
                                           ByVal sonnekiMeisai As CZaiRengetsuSonnekihyoMeisaiData) _
                                           As CZaiRengetsuSonnekihyoMeisaiData

        ' Scratch value for budget sums and for monthly and cumulative ratios. It is cleared after
        ' most uses because one variable serves every branch and month.
        Dim decJikanbun As Decimal = 0D
        ' Percentage of actual to budget for the current comparison.
        Dim decTsukibun As Decimal = 0D
        Dim yosanFlg As Boolean
        Dim decHantei As Decimal = 1D
        ' Holds the cumulative balance when RuisekiHyoka is rated, and the monthly budget when the
        ' monthly Hyoka marks are rated.
        Dim decKita As Decimal = 0D
        ' Month-12 budget, used when month 13 is rated together with month 12.
        Dim decYosan As Decimal = 0D
        ' Monthly occurrence being rated, or the month-12 plus month-13 sum.
        Dim decZan As Decimal = 0D

        Dim i, j As Integer

        ' The sign comes from the field row for the current line, which MakeMeisaiData also passes
        ' in as chohyoOrderExRow.
        If chohyoOrderExDataRowNN(0).SeifuKbn.Equals("M") Then
            decHantei = -1D
        End If

        '行区分し、勘定行の場合かを判定
        If "0".Equals(chohyoOrderExDataRowNN(0).GyoKbn) Then

            '業績評価追加された場合は、1行を⇒3行に分ける
            For gyoRenbanEda = 1 To 3

                'データセットの行にレコードを追加
                sonnekiMeisaiRow = sonnekiMeisai.C_ZaiRengetsuSonnekihyoMeisai.NewC_ZaiRengetsuSonnekihyoMeisaiRow

                'ヘッダー部：表区分
                sonnekiMeisaiRow.HyoKbn = shoriHyoKbn

                'ヘッダー部：行連番
                sonnekiMeisaiRow.GyoRenban = chohyoOrderExRow.GyoRenban

                'ヘッダー部：行連番枝番
                sonnekiMeisaiRow.GyoRenbanEda = gyoRenbanEda

                '転記される行の行区分をセット
                sonnekiMeisaiRow.GyoKbn = chohyoOrderExRow.GyoKbn

                '項目：事業者の科目名称
                sonnekiMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExRow.KamokuName, " ", ""), "　", "")

                '項目：科目コード
                sonnekiMeisaiRow.KamokuCode = chohyoOrderExRow.KamokuCode.ToString

                '項目：予算金額
                sonnekiMeisaiRow.YosanKingaku = NullReplace.NDec(kamokuYosanDataRow(0).NenYosanGaku) * decHantei

                '実績の場合
                If "0".Equals(outputStyleDataRow.KbRengetsuSonnekiKingakuShurui) Then

                    ' Actual path. Branch 1 is the budget row labelled B, branch 2 the actual row
                    ' labelled A, and branch 3 the evaluation row, which carries only marks.
                    Select Case sonnekiMeisaiRow.GyoRenbanEda

                        Case 1
                            'Bの場合
                            decJikanbun = 0D

                            '予算金額を求める
                            If Not shoriTsukisu = ChohyoNumber Then

                                ' Sums monthly budgets over valid months up to the report's month;
                                ' three valid months at 1,000 each give 3,000.
                                For j = 1 To shoriTsukisu

                                    yosanFlg = IsYukoKbn(j)

                                    If yosanFlg = True Then
                                        '有効の場合
                                        decJikanbun = decJikanbun + NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", j)))
                                    End If

                                Next

                            Else
                                ' The closing report uses the annual budget as the cumulative
                                ' budget.
                                decJikanbun = kamokuYosanDataRow(0).NenYosanGaku

                            End If

                            ' Branch 1 shows the signed cumulative budget and no mark.
                            sonnekiMeisaiRow.RuikeiKingaku = decJikanbun * decHantei
                            sonnekiMeisaiRow.RuikeiChk = String.Empty

                            '変数クリア
                            decJikanbun = 0D

                        Case 2
                            'Aの場合
                            decJikanbun = 0D
                            ' Branch 2 shows the cumulative balance of the report's month from the
                            ' kessan column family, with the sign applied.
                            decTsukibun = 0D

                            '発生金額を求める
                            sonnekiMeisaiRow.RuikeiKingaku = NullReplace.NDec(kamokuZanDataRow(0)(String.Format("Zandaka{0}{1}", shoriTsukisu, kessan))) * decHantei

                            '予算金額を求める
                            If Not shoriTsukisu = ChohyoNumber Then

                                For j = 1 To shoriTsukisu

                                    yosanFlg = IsYukoKbn(j)

                                    If yosanFlg = True Then
                                        '有効の場合
                                        decJikanbun = decJikanbun + NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", j)))
                                    End If

                                Next

                            Else
                                decJikanbun = kamokuYosanDataRow(0).NenYosanGaku

                            End If

                            ' The budget is signed like the balance, so the sign cancels in the
                            ' ratio below.
                            decJikanbun = decJikanbun * decHantei

                            '分子(  発生金額 ): 分母(  予算金額) = 時間分(    z% )
                            If Not sonnekiMeisaiRow.RuikeiKingaku = 0 AndAlso Not decJikanbun = 0D Then
                                ' 8,500 against 10,000 is 85. On sales GyoRenban 48 GetCheck gives
                                ' "&"; on manufacturing GyoRenban 53 it gives blank.
                                decTsukibun = sonnekiMeisaiRow.RuikeiKingaku / decJikanbun * 100

                                '評価
                                sonnekiMeisaiRow.RuikeiChk = GetCheck(chohyoOrderExRow, decTsukibun)

                            Else
                                sonnekiMeisaiRow.RuikeiChk = String.Empty

                            End If

                            '変数クリア
                            decJikanbun = 0D
                            decTsukibun = 0D

                        ' Branch 3 has no cumulative amount.
                        Case Else
                            sonnekiMeisaiRow.RuikeiKingaku = 0D
                            sonnekiMeisaiRow.RuikeiChk = String.Empty

                    End Select

                    'メモ25の計算
                    If sonnekiMeisaiRow.GyoRenbanEda = 2 Then

                        '通期予算の加算
                        If shoriTsukisu <> 13 Then

                            ' Branch 2 Wariai is the signed cumulative amount times decHantei,
                            ' over the unsigned budget sum of valid months, rounded by RoundDown
                            ' to two places.
                            decJikanbun = 0D

                            For recCnt = 1 To shoriTsukisu

                                'n月ごとの有効なし月かの判定
                                yosanFlg = IsYukoKbn(recCnt)

                                If yosanFlg Then
                                    '有効

                                    decJikanbun += NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", recCnt)))

                                End If

                            Next

                            ' With no budget over the period, Wariai is 0 and WariaiChk is blank.
                            If decJikanbun <> 0 Then

                                '分子(  発生金額 ): 分母(  予算金額) = メモ25(    z% )
                                sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown((sonnekiMeisaiRow.RuikeiKingaku * decHantei / decJikanbun) * 100, 2)

                                ' A mark from Wariai is set only when there is a cumulative
                                ' amount.
                                If sonnekiMeisaiRow.RuikeiKingaku <> 0 Then
                                    '評価
                                    sonnekiMeisaiRow.RuikeiChk = GetCheck(chohyoOrderExRow, sonnekiMeisaiRow.Wariai)
                                End If

                                'メモ25
                                decJikanbun = 0D

                            Else
                                'メモ25 = 無し
                                sonnekiMeisaiRow.Wariai = 0D

                                'メモ25
                                sonnekiMeisaiRow.WariaiChk = String.Empty
                                ' Cleared for the next use of the shared scratch value.
                                decJikanbun = 0D

                            End If

                        Else
                            'n月ごとの有効なし月かの判定
                            If Not kamokuYosanDataRow(0).NenYosanGaku = 0 Then

                                '分子(  発生金額 ): 分母(  予算金額) = メモ25(    z% )
                                sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown((sonnekiMeisaiRow.RuikeiKingaku * decHantei / kamokuYosanDataRow(0).NenYosanGaku) * 100, 2)

                                If sonnekiMeisaiRow.RuikeiKingaku <> 0 Then
                                    '評価
                                    sonnekiMeisaiRow.RuikeiChk = GetCheck(chohyoOrderExRow, sonnekiMeisaiRow.Wariai)
                                End If

                            Else
                                'メモ25 = 無し
                                sonnekiMeisaiRow.Wariai = 0D

                                'メモ25
                                sonnekiMeisaiRow.WariaiChk = String.Empty

                            End If

                        End If

                    Else

                        '通期予算の加算
                        If shoriTsukisu <> 13 Then

                            ' Branches 1 and 3 get Wariai by the same formula. Branch 1 divides
                            ' its own budget sum by itself and shows 100 whenever the sum is
                            ' nonzero; branch 3, holding 0, shows 0.
                            decJikanbun = 0D

                            For recCnt = 1 To shoriTsukisu

                                'n月ごとの有効なし月かの判定
                                yosanFlg = IsYukoKbn(recCnt)

                                If yosanFlg Then
                                    '有効

                                    decJikanbun += NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", recCnt)))

                                End If

                            Next

                            If decJikanbun <> 0 Then

                                '分子(  発生金額 ): 分母(  予算金額) = メモ25(    z% )
                                sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown((sonnekiMeisaiRow.RuikeiKingaku * decHantei / decJikanbun) * 100, 2)

                                'メモ25
                                decJikanbun = 0D

                            Else
                                'メモ25 = 無し
                                sonnekiMeisaiRow.Wariai = 0D

                                'メモ25
                                decJikanbun = 0D

                            End If

                        Else
                            'n月ごとの有効なし月かの判定
                            If Not kamokuYosanDataRow(0).NenYosanGaku = 0 Then

                                '分子(  発生金額 ): 分母(  予算金額) = メモ25(    z% )
                                sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown((sonnekiMeisaiRow.RuikeiKingaku * decHantei / kamokuYosanDataRow(0).NenYosanGaku) * 100, 2)

                            Else
                                'メモ25 = 無し
                                sonnekiMeisaiRow.Wariai = 0D

                            End If

                        End If

                        ' Branches 1 and 3 never carry a Wariai mark.
                        sonnekiMeisaiRow.WariaiChk = String.Empty

                    End If

                    ' Monthly columns are filled per branch. The loop runs up to the report's
                    ' month and reaches 13 only for the closing report.
                    For monthCnt = 1 To shoriTsukisu

                        '勘定行かの判定(実績のみ)
                        If sonnekiMeisaiRow.GyoRenbanEda = 2 Then

                            'ｎ月が13月以下かの判定
                            If Not monthCnt = ChohyoNumber Then
                                ' Branch 2 copies signed occurrences of valid months; the marks
                                ' use the unsigned stored figures.
                                yosanFlg = IsYukoKbn(monthCnt)

                                If yosanFlg = True Then
                                    '有効の場合

                                    '発生金額のセット
                                    sonnekiMeisaiRow(String.Format("Kingaku{0}", monthCnt)) = NullReplace.NDec(kamokuZanDataRow(0)(String.Format("HasseiGaku{0}{1}", monthCnt, kessan))) * decHantei

                                    '発生があればチェック記号を設定
                                    If Not NullReplace.NDec(sonnekiMeisaiRow(String.Format("Kingaku{0}", monthCnt))) = 0 AndAlso _
                                        Not NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt))) = 0 Then

                                        ' Occurrence 950 against a budget of 1,000 is 95, which
                                        ' GetCheck marks "&" on sales GyoRenban 48.
                                        decJikanbun = (NullReplace.NDec(kamokuZanDataRow(0)(String.Format("HasseiGaku{0}{1}", monthCnt, kessan))) / _
                                                       NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt)))) * 100
                                        sonnekiMeisaiRow(String.Format("Chk{0}", monthCnt)) = GetCheck(chohyoOrderExRow, decJikanbun)

                                    Else
                                        sonnekiMeisaiRow(String.Format("Chk{0}", monthCnt)) = String.Empty
                                    End If
                                End If

                            Else

                                '13月目の場合
                                '発生金額の計算処理
                                If IsYukoKbn(ChohyoNumber) Then
                                    ' Depends on the ascending loop: Kingaku12 already holds the
                                    ' month-12 occurrence when month 13 is reached. HasseiGaku13
                                    ' is added only if month 13 is valid, so 300 plus 50 gives
                                    ' 350.
                                    sonnekiMeisaiRow.Kingaku12 += NullReplace.NDec(kamokuZanDataRow(0)(String.Format("HasseiGaku13{0}", kessan))) * decHantei
                                End If

                                If Not sonnekiMeisaiRow.Kingaku12 = 0 AndAlso Not kamokuYosanDataRow(0).YosanGaku12 = 0 Then

                                    ' Kingaku12 carries decHantei, so multiplying again compares
                                    ' the stored sign with the unsigned YosanGaku12.
                                    decJikanbun = (sonnekiMeisaiRow.Kingaku12 * decHantei / kamokuYosanDataRow(0).YosanGaku12) * 100
                                    sonnekiMeisaiRow.Chk12 = GetCheck(chohyoOrderExRow, decJikanbun)

                                Else
                                    'チェック記号
                                    sonnekiMeisaiRow.Chk12 = String.Empty

                                End If

                            End If

                        ElseIf sonnekiMeisaiRow.GyoRenbanEda = 1 Then
                            '予算行の場合

                            'ｎ月が13月以下かの判定
                            If Not monthCnt = ChohyoNumber Then

                                ' Branch 1 copies valid monthly budgets and leaves marks blank.
                                yosanFlg = IsYukoKbn(monthCnt)

                                If yosanFlg = True Then
                                    '有効の場合

                                    '予算金額のセット
                                    sonnekiMeisaiRow(String.Format("Kingaku{0}", monthCnt)) = NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt))) * decHantei
                                    sonnekiMeisaiRow(String.Format("Chk{0}", monthCnt)) = String.Empty

                                End If

                            Else
                                'ｎ月が13月場合

                                '予算金額のセット
                                sonnekiMeisaiRow.Kingaku12 = kamokuYosanDataRow(0).YosanGaku12 * decHantei
                                ' Month 13 rewrites Kingaku12 with the month-12 budget, the same
                                ' value month 12 wrote if that month is valid.
                                sonnekiMeisaiRow.Chk12 = String.Empty

                            End If

                        ElseIf Not monthCnt = ChohyoNumber Then
                            '評価行の場合

                            sonnekiMeisaiRow(String.Format("Kingaku{0}", monthCnt)) = 0D
                            ' Branch 3 shows zero amounts and blank marks for months 1 to 12
                            ' within the report.
                            sonnekiMeisaiRow(String.Format("Chk{0}", monthCnt)) = String.Empty

                        End If

                    Next

                    '累計評価の計算
                    If sonnekiMeisaiRow.GyoRenbanEda = 3 Then

                        ' Base for the cumulative rating: valid monthly budgets summed up to the
                        ' report's month. When month 13 is reached, the sum is replaced outright
                        ' by the annual budget.
                        decJikanbun = 0D

                        '累計評価の計算
                        For recCnt = 1 To shoriTsukisu

                            If Not recCnt = ChohyoNumber Then

                                'n月ごとの有効なし月かの判定
                                yosanFlg = IsYukoKbn(recCnt)

                                If yosanFlg Then
                                    '有効

                                    decJikanbun += NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", recCnt)))

                                End If

                            Else
                                '予算金額の計算
                                decJikanbun = kamokuYosanDataRow(0).NenYosanGaku

                            End If

                        Next

                        '累計残高
                        decKita = NullReplace.NDec(kamokuZanDataRow(0)(String.Format("Zandaka{0}{1}", shoriTsukisu, kessan)))

                        ' Cumulative balance and budget are both taken unsigned here, so the
                        ' rating follows the stored figures.
                        If Not decJikanbun = 0D AndAlso Not decKita = 0D Then

                            ' Sales lines rate the ratio in eight steps, dashes below 100 and
                            ' stars from 100 up. 92 gives "－－", 105 gives "＊＊", and 120 or more
                            ' gives "＊＊＊＊".
                            decTsukibun = (decKita / decJikanbun) * 100

                            '評価
                            If chohyoOrderExRow.HyoKbn = 1 Then
                                '営業

                                If decTsukibun < 80 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－－－"

                                ElseIf 80 <= decTsukibun AndAlso decTsukibun < 90 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－－"

                                ElseIf 90 <= decTsukibun AndAlso decTsukibun < 96 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－"

                                ElseIf 96 <= decTsukibun AndAlso decTsukibun < 100 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－"

                                ElseIf 100 <= decTsukibun AndAlso decTsukibun < 104 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊"

                                ElseIf 104 <= decTsukibun AndAlso decTsukibun < 110 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊"

                                ElseIf 110 <= decTsukibun AndAlso decTsukibun < 120 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊＊"

                                ElseIf 120 <= decTsukibun Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊＊＊"

                                End If

                                '変数クリア
                                decJikanbun = 0D
                                decTsukibun = 0D

                            Else

                                ' Manufacturing reverses the scale. Below 83 gives "＠＠＠＠", 95
                                ' gives "＊＊", 105 gives "－", and 115 or more gives "－－－".
                                If decTsukibun < 83 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＠＠＠＠"

                                ElseIf 83 <= decTsukibun AndAlso decTsukibun < 91 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊＊"

                                ElseIf 91 <= decTsukibun AndAlso decTsukibun < 96 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊"

                                ElseIf 96 <= decTsukibun AndAlso decTsukibun < 101 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊"

                                ElseIf 101 <= decTsukibun AndAlso decTsukibun < 107 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－"

                                ElseIf 107 <= decTsukibun AndAlso decTsukibun < 115 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－"

                                ElseIf 115 <= decTsukibun Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－－"

                                End If

                                '変数クリア
                                decJikanbun = 0D
                                decTsukibun = 0D

                            End If

                        Else
                            '変数クリア
                            sonnekiMeisaiRow.RuisekiHyoka = String.Empty
                            decJikanbun = 0D
                            decTsukibun = 0D

                        End If

                    Else
                        ' Only branch 3 carries a cumulative rating.
                        sonnekiMeisaiRow.RuisekiHyoka = String.Empty

                    End If

                    ' Monthly ratings are written only on branch 3. Other branches blank Hyoka1 to
                    ' Hyoka12 within the report's months.
                    For monthCnt = 1 To shoriTsukisu

                        '評価行かの判定(実績のみ)
                        If sonnekiMeisaiRow.GyoRenbanEda = 3 Then

                            If chohyoOrderExRow.HyoKbn = 1 Then
                                '営業の場合


                                '12月目以下かの判定
                                If Not monthCnt = ChohyoNumber Then

                                    ' Months that are not valid keep the new row's Hyoka value.
                                    yosanFlg = IsYukoKbn(monthCnt)

                                    If yosanFlg = True Then
                                        '有効の場合

                                        decKita = NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt)))
                                        decZan = NullReplace.NDec(kamokuZanDataRow(0)(String.Format("HasseiGaku{0}{1}", monthCnt, kessan)))

                                        '予算額 <> 0 And 残高 <> 0の場合、評価をＰＬＯＴ
                                        '分子(  発生金額 ): 分母(  予算金額) = (     Z% )
                                        If Not decKita = 0 AndAlso Not decZan = 0 Then

                                            ' Occurrence 970 against a budget of 1,000 is 97,
                                            ' rated "－" on the sales scale.
                                            decTsukibun = (decZan / decKita) * 100

                                            If decTsukibun < 80 Then
                                                '以下
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－－－"

                                            ElseIf 80 <= decTsukibun AndAlso decTsukibun < 90 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－－"

                                            ElseIf 90 <= decTsukibun AndAlso decTsukibun < 96 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－"

                                            ElseIf 96 <= decTsukibun AndAlso decTsukibun < 100 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－"

                                            ElseIf 100 <= decTsukibun AndAlso decTsukibun < 104 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊"

                                            ElseIf 104 <= decTsukibun AndAlso decTsukibun < 110 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊"

                                            ElseIf 110 <= decTsukibun AndAlso decTsukibun < 120 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊＊"

                                            ElseIf 120 <= decTsukibun Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊＊＊"

                                            End If

                                        Else
                                            'チェック記号
                                            sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = String.Empty

                                        End If

                                    End If

                                Else
                                    ' Month 13 rates months 12 and 13 together against the
                                    ' month-12 budget in Hyoka12, with no validity test, replacing
                                    ' the month-12 rating.
                                    decZan = NullReplace.NDec(kamokuZanDataRow(0)(String.Format("HasseiGaku12{0}", kessan))) + NullReplace.NDec(kamokuZanDataRow(0)(String.Format("HasseiGaku13{0}", kessan)))
                                    decYosan = kamokuYosanDataRow(0).YosanGaku12

                                    '分子(  発生金額 ): 分母(  予算金額) = (     Z% )
                                    If Not decYosan = 0 AndAlso Not decZan = 0 Then

                                        decTsukibun = (decZan / decYosan) * 100

                                        If decTsukibun < 80 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－－－"

                                        ElseIf 80 <= decTsukibun AndAlso decTsukibun < 90 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－－"

                                        ElseIf 90 <= decTsukibun AndAlso decTsukibun < 96 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－"

                                        ElseIf 96 <= decTsukibun AndAlso decTsukibun < 100 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－"

                                        ElseIf 100 <= decTsukibun AndAlso decTsukibun < 104 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊"

                                        ElseIf 104 <= decTsukibun AndAlso decTsukibun < 110 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊"

                                        ElseIf 110 <= decTsukibun AndAlso decTsukibun < 120 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊＊"

                                        ElseIf 120 <= decTsukibun Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊＊＊"

                                        End If

                                    Else
                                        sonnekiMeisaiRow.Hyoka12 = String.Empty

                                    End If
                                End If

                                '変数クリア
                                decJikanbun = 0D
                                decTsukibun = 0D

                            Else
                                '製造の場合


                                '12月目以下かの判定
                                If Not monthCnt = ChohyoNumber Then

                                    ' Manufacturing months use the reversed scale.
                                    yosanFlg = IsYukoKbn(monthCnt)

                                    If yosanFlg = True Then
                                        '有効の場合

                                        decKita = NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt)))
                                        decZan = NullReplace.NDec(kamokuZanDataRow(0)(String.Format("HasseiGaku{0}{1}", monthCnt, kessan)))

                                        '予算額 <> 0 And 残高 <> 0の場合、評価をＰＬＯＴ
                                        '分子(  発生金額 ): 分母(  予算金額) = (     Z% )
                                        If Not decKita = 0 AndAlso Not decZan = 0 Then

                                            ' 880 against 1,000 is 88, rated "＊＊＊" for
                                            ' manufacturing.
                                            decTsukibun = (decZan / decKita) * 100

                                            If decTsukibun < 83 Then
                                                '以下
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＠＠＠＠"

                                            ElseIf 83 <= decTsukibun AndAlso decTsukibun < 91 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊＊"

                                            ElseIf 91 <= decTsukibun AndAlso decTsukibun < 96 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊"

                                            ElseIf 96 <= decTsukibun AndAlso decTsukibun < 101 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊"

                                            ElseIf 101 <= decTsukibun AndAlso decTsukibun < 107 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－"

                                            ElseIf 107 <= decTsukibun AndAlso decTsukibun < 115 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－"

                                            ElseIf 115 <= decTsukibun Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－－"

                                            End If

                                        Else
                                            'チェック記号
                                            sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = String.Empty

                                        End If

                                    End If

                                Else
                                    ' Month 13 combines months 12 and 13 for the manufacturing
                                    ' Hyoka12 in the same way.
                                    decZan = NullReplace.NDec(kamokuZanDataRow(0)(String.Format("HasseiGaku12{0}", kessan))) + NullReplace.NDec(kamokuZanDataRow(0)(String.Format("HasseiGaku13{0}", kessan)))
                                    decYosan = kamokuYosanDataRow(0).YosanGaku12

                                    '分子(  発生金額 ): 分母(  予算金額) = (     Z% )
                                    If Not decYosan = 0 AndAlso Not decZan = 0 Then

                                        decTsukibun = (decZan / decYosan) * 100

                                        If decTsukibun < 83 Then
                                            '以下
                                            sonnekiMeisaiRow.Hyoka12 = "＠＠＠＠"

                                        ElseIf 83 <= decTsukibun AndAlso decTsukibun < 91 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊＊"

                                        ElseIf 91 <= decTsukibun AndAlso decTsukibun < 96 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊"

                                        ElseIf 96 <= decTsukibun AndAlso decTsukibun < 101 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊"

                                        ElseIf 101 <= decTsukibun AndAlso decTsukibun < 107 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－"

                                        ElseIf 107 <= decTsukibun AndAlso decTsukibun < 115 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－"

                                        ElseIf 115 <= decTsukibun Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－－"

                                        End If

                                    Else
                                        sonnekiMeisaiRow.Hyoka12 = String.Empty

                                    End If
                                End If

                                '変数クリア
                                decJikanbun = 0D
                                decTsukibun = 0D
                            End If

                        Else
                            '評価行以外

                            'ｎ月が13月以下かの判定
                            If Not monthCnt = 13 Then
                                'チェック記号
                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = String.Empty
                            End If

                            '変数クリア
                            decJikanbun = 0D
                            ' The scratch values are reset for the next month.
                            decTsukibun = 0D

                        End If

                    Next

                Else

                    ' Budget path. Only branch 1 shows figures; branches 2 and 3 stay zero, and no
                    ' ratio or mark is computed.
                    Select Case sonnekiMeisaiRow.GyoRenbanEda

                        Case 1
                            '発生金額がない場合でも、扱いをAと同じに
                            If Not shoriTsukisu = ChohyoNumber Then
                                decJikanbun = 0D

                                For j = 1 To shoriTsukisu
                                    yosanFlg = IsYukoKbn(j)

                                    If yosanFlg Then
                                        '有効

                                        decJikanbun = decJikanbun + NullReplace.NDec(kamokuYosanDataRow(0)("YosanGaku" & CStr(j)))
                                    End If
                                Next
                                ' Unsigned sum; the sign is applied once after the Select.
                                sonnekiMeisaiRow.RuikeiKingaku = decJikanbun
                                decJikanbun = 0D

                            Else
                                ' The closing report uses the annual budget.
                                sonnekiMeisaiRow.RuikeiKingaku = NullReplace.NDec(kamokuYosanDataRow(0).NenYosanGaku)
                            End If

                            sonnekiMeisaiRow.RuikeiKingaku = sonnekiMeisaiRow.RuikeiKingaku * decHantei

                        Case Else
                            sonnekiMeisaiRow.RuikeiKingaku = 0D

                    End Select

                    sonnekiMeisaiRow.RuikeiChk = String.Empty
                    sonnekiMeisaiRow.Wariai = 0D
                    sonnekiMeisaiRow.WariaiChk = String.Empty

                    '予算金額
                    If sonnekiMeisaiRow.GyoRenbanEda = 1 Then         'n月ごとの有効なし月かの判定
                        ' Branch 1 copies valid monthly budgets. Month 13 rewrites Kingaku12 with
                        ' the month-12 budget.
                        For i = 1 To shoriTsukisu
                            '13月以下の場合
                            If Not i = ChohyoNumber Then

                                yosanFlg = IsYukoKbn(i)

                                If yosanFlg = True Then
                                    '有効

                                    '予算
                                    sonnekiMeisaiRow(String.Format("Kingaku{0}", i)) = NullReplace.NDec(kamokuYosanDataRow(0)(String.Format("YosanGaku{0}", i))) * decHantei
                                End If

                            Else
                                '予算
                                sonnekiMeisaiRow.Kingaku12 = NullReplace.NDec(kamokuYosanDataRow(0).YosanGaku12) * decHantei

                            End If
                        Next
                    Else
                        ' Branches 2 and 3 show zero in every month column.
                        For i = 1 To 12
                            sonnekiMeisaiRow(String.Format("Kingaku{0}", i)) = 0D
                        Next

                    End If

                    For i = 1 To 12
                        sonnekiMeisaiRow(String.Format("Chk{0}", i)) = String.Empty
                    Next

                    ' RuisekiHyoka holds "0" on branches 1 and 2 and stays blank on the evaluation
                    ' branch.
                    If Not gyoRenbanEda = 3 Then
                        sonnekiMeisaiRow.RuisekiHyoka = "0"
                    Else
                        sonnekiMeisaiRow.RuisekiHyoka = String.Empty
                    End If

                    For i = 1 To 12
                        sonnekiMeisaiRow(String.Format("Hyoka{0}", i)) = String.Empty
                    Next

                End If

                ' Same zero check as in SetRengetsuMeisaiData, taken on signed full amounts before
                ' scaling to thousands.
                Dim sonnekiGokei As Decimal = sonnekiMeisaiRow.YosanKingaku + sonnekiMeisaiRow.RuikeiKingaku

                For i = 1 To 12
                    sonnekiGokei = sonnekiGokei + NullReplace.NDec(sonnekiMeisaiRow(String.Format("Kingaku{0}", i)))
                Next

                '合計へのセット
                sonnekiMeisaiRow.YosanKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(sonnekiMeisaiRow.YosanKingaku / 1000), 0)
                ' Cumulative amount cut to thousands by RoundDown with 0 digits.
                sonnekiMeisaiRow.RuikeiKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(sonnekiMeisaiRow.RuikeiKingaku / 1000), 0)

                For i = 1 To 12
                    sonnekiMeisaiRow(String.Format("Kingaku{0}", i)) = Framework.Library.Math.RoundDown(NullReplace.NDec(sonnekiMeisaiRow(String.Format("Kingaku{0}", i))) / 1000, 0)
                Next

                ' An all-zero branch row loses its marks and Wariai.
                If sonnekiGokei = 0 Then
                    sonnekiMeisaiRow.RuikeiChk = String.Empty
                    sonnekiMeisaiRow.Wariai = 0D
                    sonnekiMeisaiRow.WariaiChk = String.Empty

                    For i = 1 To 12
                        sonnekiMeisaiRow(String.Format("Chk{0}", i)) = String.Empty
                        sonnekiMeisaiRow(String.Format("Hyoka{0}", i)) = String.Empty
                    Next

                End If

                'データセットの行をテーブルにセット
                sonnekiMeisai.C_ZaiRengetsuSonnekihyoMeisai.AddC_ZaiRengetsuSonnekihyoMeisaiRow(sonnekiMeisaiRow)

            Next

        Else
            '合計行の場合

            '業績評価追加された場合は、1行を⇒3行に分ける
            For gyoRenbanEda = 1 To 3

                ' Total lines repeat the account logic with the gokei arrays, labelled with the
                ' layout row's KamokuName and KamokuCode.
                sonnekiMeisaiRow = sonnekiMeisai.C_ZaiRengetsuSonnekihyoMeisai.NewC_ZaiRengetsuSonnekihyoMeisaiRow
                sonnekiMeisaiRow.HyoKbn = shoriHyoKbn                                                                               'ヘッダー部：表区分
                sonnekiMeisaiRow.GyoRenban = chohyoOrderExRow.GyoRenban                                                             'ヘッダー部：行連番
                sonnekiMeisaiRow.GyoRenbanEda = gyoRenbanEda                                                                        'ヘッダー部：行連番枝番
                sonnekiMeisaiRow.GyoKbn = chohyoOrderExRow.GyoKbn                                                                   '転記される行の行区分をセット
                sonnekiMeisaiRow.KamokuName = Replace(Replace(chohyoOrderExRow.KamokuName, " ", ""), "　", "")                      '項目：事業者の科目名称（空白を除去する）
                sonnekiMeisaiRow.KamokuCode = chohyoOrderExRow.KamokuCode.ToString                                                  '項目：科目コード
                ' Annual budget of the total, signed.
                sonnekiMeisaiRow.YosanKingaku = NullReplace.NDec(gokeiYosanDataRow(0).NenYosanGaku) * decHantei                      '項目：予算金額

                ' Actual path for a total line.
                If "0".Equals(outputStyleDataRow.KbRengetsuSonnekiKingakuShurui) Then

                    Select Case sonnekiMeisaiRow.GyoRenbanEda
                        ' Branch 1: budget summed over valid months, or the annual budget when the
                        ' month count is 13.
                        Case 1
                            'Bの場合
                            decJikanbun = 0D

                            '予算金額を求める
                            If Not shoriTsukisu = 13 Then

                                For j = 1 To shoriTsukisu

                                    yosanFlg = IsYukoKbn(j)

                                    If yosanFlg Then
                                        '有効

                                        decJikanbun = decJikanbun + NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & CStr(j)))
                                    End If
                                Next
                            Else
                                decJikanbun = gokeiYosanDataRow(0).NenYosanGaku
                            End If

                            sonnekiMeisaiRow.RuikeiKingaku = decJikanbun * decHantei

                            sonnekiMeisaiRow.RuikeiChk = String.Empty

                            '変数クリア
                            decJikanbun = 0D

                        ' Branch 2: cumulative balance of the total for the report's month,
                        ' signed.
                        Case 2
                            'Aの場合
                            decJikanbun = 0D
                            decTsukibun = 0D

                            '発生金額を求める
                            sonnekiMeisaiRow.RuikeiKingaku = NullReplace.NDec(gokeiZanDataRow(0)(String.Format("Zandaka{0}{1}", shoriTsukisu, kessan))) * decHantei

                            '予算金額を求める
                            If Not shoriTsukisu = ChohyoNumber Then

                                For j = 1 To shoriTsukisu

                                    yosanFlg = IsYukoKbn(j)

                                    If yosanFlg Then
                                        '有効

                                        decJikanbun = decJikanbun + NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & CStr(j)))
                                    End If
                                Next
                            Else
                                '予算金額
                                decJikanbun = gokeiYosanDataRow(0).NenYosanGaku
                            End If

                            '予算金額
                            decJikanbun = decJikanbun * decHantei

                            '発生金額 <> 0 And 予算金額 <> 0の場合、評価をＰＬＯＴ
                            '分子(  発生金額 ): 分母(  予算金額) = 時間分(    z% )
                            If Not sonnekiMeisaiRow.RuikeiKingaku = 0 AndAlso Not decJikanbun = 0D Then
                                ' Both sides are signed, so 9,600 against 8,000 gives 120, which
                                ' GetCheck marks "@" on lines outside the shortfall list.
                                decTsukibun = sonnekiMeisaiRow.RuikeiKingaku / decJikanbun * 100
                                sonnekiMeisaiRow.RuikeiChk = GetCheck(chohyoOrderExRow, decTsukibun)
                            Else
                                sonnekiMeisaiRow.RuikeiChk = String.Empty
                            End If

                            '変数クリア
                            decJikanbun = 0D
                            decTsukibun = 0D

                        ' Branch 3 has no cumulative amount.
                        Case Else
                            '発生金額を求める
                            sonnekiMeisaiRow.RuikeiKingaku = 0D
                            sonnekiMeisaiRow.RuikeiChk = String.Empty

                    End Select

                    'メモ25の計算
                    If sonnekiMeisaiRow.GyoRenbanEda = 2 Then

                        '通期予算の加算
                        If shoriTsukisu <> 13 Then

                            ' For totals, the branch-2 mark from Wariai is written to WariaiChk
                            ' when the cumulative amount is nonzero.
                            decJikanbun = 0D

                            For recCnt = 1 To shoriTsukisu

                                'n月ごとの有効なし月かの判定
                                yosanFlg = IsYukoKbn(recCnt)

                                If yosanFlg Then
                                    '有効

                                    decJikanbun += NullReplace.NDec(gokeiYosanDataRow(0)(String.Format("YosanGaku{0}", recCnt)))

                                End If

                            Next

                            If decJikanbun <> 0 Then
                                '分子(  発生金額 ): 分母(  予算金額) = メモ25(    z% )
                                sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown((sonnekiMeisaiRow.RuikeiKingaku * decHantei / decJikanbun) * 100, 2)

                                If sonnekiMeisaiRow.RuikeiKingaku <> 0 Then
                                    '評価
                                    sonnekiMeisaiRow.WariaiChk = GetCheck(chohyoOrderExRow, sonnekiMeisaiRow.Wariai)
                                End If

                                decJikanbun = 0D

                            Else
                                'メモ25 = 無し
                                sonnekiMeisaiRow.Wariai = 0D
                                sonnekiMeisaiRow.WariaiChk = String.Empty
                                ' No budget over the period, so Wariai is 0 and there is no mark.
                                decJikanbun = 0D

                            End If

                        Else
                            'n月ごとの有効なし月かの判定
                            If Not gokeiYosanDataRow(0).NenYosanGaku = 0 Then
                                '分子(  発生金額 ): 分母(  予算金額) = メモ25(    z% )
                                sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown((sonnekiMeisaiRow.RuikeiKingaku * decHantei / NullReplace.NDec(gokeiYosanDataRow(0).NenYosanGaku)) * 100, 2)

                                If sonnekiMeisaiRow.RuikeiKingaku <> 0 Then
                                    '評価
                                    sonnekiMeisaiRow.WariaiChk = GetCheck(chohyoOrderExRow, sonnekiMeisaiRow.Wariai)
                                End If

                            Else
                                'メモ25 = 無し
                                sonnekiMeisaiRow.Wariai = 0D
                                sonnekiMeisaiRow.WariaiChk = String.Empty

                            End If

                        End If

                    Else

                        '通期予算の加算
                        If shoriTsukisu <> 13 Then

                            ' Branches 1 and 3 of totals: branch 1 shows 100 when its budget sum
                            ' is nonzero, and branch 3 shows 0.
                            decJikanbun = 0D

                            For recCnt = 1 To shoriTsukisu

                                'n月ごとの有効なし月かの判定
                                yosanFlg = IsYukoKbn(recCnt)

                                If yosanFlg Then
                                    '有効

                                    decJikanbun += NullReplace.NDec(gokeiYosanDataRow(0)(String.Format("YosanGaku{0}", recCnt)))

                                End If

                            Next

                            If decJikanbun <> 0 Then
                                '分子(  発生金額 ): 分母(  予算金額) = メモ25(    z% )
                                sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown((sonnekiMeisaiRow.RuikeiKingaku * decHantei / decJikanbun) * 100, 2)
                                decJikanbun = 0D

                            Else
                                'メモ25 = 無し
                                sonnekiMeisaiRow.Wariai = 0D
                                decJikanbun = 0D

                            End If

                        Else
                            If Not gokeiYosanDataRow(0).NenYosanGaku = 0 Then
                                '分子(  発生金額 ): 分母(  予算金額) = メモ25(    z% )
                                sonnekiMeisaiRow.Wariai = Framework.Library.Math.RoundDown((sonnekiMeisaiRow.RuikeiKingaku * decHantei / NullReplace.NDec(gokeiYosanDataRow(0).NenYosanGaku)) * 100, 2)

                            Else
                                'メモ25 = 無し
                                sonnekiMeisaiRow.Wariai = 0D

                            End If

                        End If

                        ' No Wariai mark on branches 1 and 3.
                        sonnekiMeisaiRow.WariaiChk = String.Empty

                    End If

                    ' Monthly columns of the total, per branch, up to the report's month.
                    For monthCnt = 1 To shoriTsukisu

                        '実績行の場合
                        If sonnekiMeisaiRow.GyoRenbanEda = 2 Then

                            'ｎ月が13月以下かの判定
                            If Not monthCnt = ChohyoNumber Then
                                ' Branch 2 copies signed occurrences of valid months and marks
                                ' them from unsigned figures.
                                yosanFlg = IsYukoKbn(monthCnt)

                                If yosanFlg Then
                                    '有効

                                    '発生金額のセット
                                    sonnekiMeisaiRow(String.Format("Kingaku{0}", monthCnt)) = NullReplace.NDec(gokeiZanDataRow(0)(String.Format("HasseiGaku{0}{1}", monthCnt, kessan))) * decHantei

                                    If Not NullReplace.NDec(sonnekiMeisaiRow(String.Format("Kingaku{0}", monthCnt))) = 0 AndAlso _
                                        Not NullReplace.NDec(gokeiYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt))) = 0 Then
                                        ' An occurrence of 1,100 against 1,000 is 110, marked "*"
                                        ' outside the shortfall list.
                                        decJikanbun = NullReplace.NDec(gokeiZanDataRow(0)(String.Format("HasseiGaku{0}{1}", monthCnt, kessan))) / NullReplace.NDec(gokeiYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt))) * 100
                                        sonnekiMeisaiRow(String.Format("Chk{0}", monthCnt)) = GetCheck(chohyoOrderExRow, decJikanbun)
                                    Else
                                        sonnekiMeisaiRow(String.Format("Chk{0}", monthCnt)) = String.Empty
                                    End If
                                End If

                            Else
                                '13月目の場合
                                '発生金額の計算処理
                                If IsYukoKbn(ChohyoNumber) Then
                                    '有効

                                    sonnekiMeisaiRow.Kingaku12 += NullReplace.NDec(gokeiZanDataRow(0)(String.Format("HasseiGaku13{0}", kessan))) * decHantei

                                End If

                                ' Kingaku12 already holds month 12, plus month 13 when that month
                                ' is valid, before it is compared with the month-12 budget.
                                If Not sonnekiMeisaiRow.Kingaku12 = 0 AndAlso _
                                    Not gokeiYosanDataRow(0).YosanGaku12 = 0 Then
                                    decJikanbun = sonnekiMeisaiRow.Kingaku12 * decHantei / gokeiYosanDataRow(0).YosanGaku12 * 100

                                    sonnekiMeisaiRow.Chk12 = GetCheck(chohyoOrderExRow, decJikanbun)
                                Else

                                    'チェック記号
                                    sonnekiMeisaiRow.Chk12 = String.Empty

                                End If

                            End If

                        ElseIf sonnekiMeisaiRow.GyoRenbanEda = 1 Then
                            '予算行の場合

                            'ｎ月が13月以下かの判定
                            If Not monthCnt = ChohyoNumber Then

                                ' Branch 1 copies valid monthly budgets of the total.
                                yosanFlg = IsYukoKbn(monthCnt)

                                If yosanFlg Then
                                    '有効

                                    '予算金額のセット
                                    sonnekiMeisaiRow(String.Format("Kingaku{0}", monthCnt)) = NullReplace.NDec(gokeiYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt))) * decHantei
                                    sonnekiMeisaiRow(String.Format("Chk{0}", monthCnt)) = String.Empty
                                End If

                            Else
                                '予算金額のセット
                                sonnekiMeisaiRow.Kingaku12 = gokeiYosanDataRow(0).YosanGaku12 * decHantei
                                sonnekiMeisaiRow.Chk12 = String.Empty

                            End If

                        ElseIf Not monthCnt = ChohyoNumber Then
                            '評価行の場合

                            sonnekiMeisaiRow(String.Format("Kingaku{0}", monthCnt)) = 0D
                            ' Branch 3 shows zero amounts within the report's months.
                            sonnekiMeisaiRow(String.Format("Chk{0}", monthCnt)) = String.Empty

                        End If
                    Next

                    '累計評価の計算
                    If sonnekiMeisaiRow.GyoRenbanEda = 3 Then
                        ' Cumulative rating base for the total: valid monthly budgets, replaced by
                        ' the annual budget when month 13 is reached.
                        decJikanbun = 0D       '累計評価に使用

                        '累計評価の計算
                        For recCnt = 1 To shoriTsukisu

                            If Not recCnt = ChohyoNumber Then
                                yosanFlg = IsYukoKbn(recCnt)

                                If yosanFlg Then
                                    '有効

                                    decJikanbun += NullReplace.NDec(gokeiYosanDataRow(0)(String.Format("YosanGaku{0}", recCnt)))
                                End If
                            Else
                                '予算金額の計算
                                decJikanbun = gokeiYosanDataRow(0).NenYosanGaku

                            End If
                        Next

                        ' Cumulative balance of the total, unsigned.
                        decKita = NullReplace.NDec(gokeiZanDataRow(0)(String.Format("Zandaka{0}{1}", shoriTsukisu, kessan)))

                        ' A zero budget or a zero balance gives a blank rating.
                        If Not decJikanbun = 0D AndAlso Not decKita = 0D Then
                            decTsukibun = decKita / decJikanbun * 100

                            '評価
                            If chohyoOrderExRow.HyoKbn = 1 Then
                                '営業
                                If decTsukibun < 80 Then
                                    ' The sales scale runs from "－－－－" below 80 to "＊＊＊＊" at 120
                                    ' or more.
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－－－"

                                ElseIf 80 <= decTsukibun AndAlso decTsukibun < 90 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－－"

                                ElseIf 90 <= decTsukibun AndAlso decTsukibun < 96 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－"

                                ElseIf 96 <= decTsukibun AndAlso decTsukibun < 100 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－"

                                ElseIf 100 <= decTsukibun AndAlso decTsukibun < 104 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊"

                                ElseIf 104 <= decTsukibun AndAlso decTsukibun < 110 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊"

                                ElseIf 110 <= decTsukibun AndAlso decTsukibun < 120 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊＊"

                                ElseIf 120 <= decTsukibun Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊＊＊"

                                End If

                                decJikanbun = 0D
                                decTsukibun = 0D

                            Else
                                '製造
                                If decTsukibun < 83 Then
                                    ' The manufacturing scale runs from "＠＠＠＠" below 83 to "－－－"
                                    ' at 115 or more.
                                    sonnekiMeisaiRow.RuisekiHyoka = "＠＠＠＠"

                                ElseIf 83 <= decTsukibun AndAlso decTsukibun < 91 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊＊"

                                ElseIf 91 <= decTsukibun AndAlso decTsukibun < 96 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊＊"

                                ElseIf 96 <= decTsukibun AndAlso decTsukibun < 101 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "＊"

                                ElseIf 101 <= decTsukibun AndAlso decTsukibun < 107 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－"

                                ElseIf 107 <= decTsukibun AndAlso decTsukibun < 115 Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－"

                                ElseIf 115 <= decTsukibun Then
                                    sonnekiMeisaiRow.RuisekiHyoka = "－－－"

                                End If

                                decJikanbun = 0D
                                decTsukibun = 0D

                            End If

                        Else
                            sonnekiMeisaiRow.RuisekiHyoka = String.Empty
                            decJikanbun = 0D
                            decTsukibun = 0D

                        End If

                    Else
                        sonnekiMeisaiRow.RuisekiHyoka = String.Empty

                    End If

                    ' Monthly ratings of the total are written on branch 3 only.
                    For monthCnt = 1 To shoriTsukisu

                        '評価行の場合（実績のみ）
                        If sonnekiMeisaiRow.GyoRenbanEda = 3 Then

                            If chohyoOrderExRow.HyoKbn = 1 Then
                                '営業の場合

                                'ｎ月が13月以下かの判定
                                If Not monthCnt = ChohyoNumber Then
                                    yosanFlg = IsYukoKbn(monthCnt)

                                    If yosanFlg Then
                                        '有効

                                        decKita = NullReplace.NDec(gokeiYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt)))
                                        ' Unsigned monthly occurrence of the total, compared with
                                        ' its monthly budget.
                                        decZan = NullReplace.NDec(gokeiZanDataRow(0)(String.Format("HasseiGaku{0}{1}", monthCnt, kessan)))

                                        '予算額 <> 0 And 残高 <> 0の場合、評価をＰＬＯＴ
                                        If Not decKita = 0 AndAlso Not decZan = 0 Then
                                            decTsukibun = decZan / decKita * 100

                                            If decTsukibun < 80 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－－－"

                                            ElseIf 80 <= decTsukibun AndAlso decTsukibun < 90 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－－"

                                            ElseIf 90 <= decTsukibun AndAlso decTsukibun < 96 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－"

                                            ElseIf 96 <= decTsukibun AndAlso decTsukibun < 100 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－"

                                            ElseIf 100 <= decTsukibun AndAlso decTsukibun < 104 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊"

                                            ElseIf 104 <= decTsukibun AndAlso decTsukibun < 110 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊"

                                            ElseIf 110 <= decTsukibun AndAlso decTsukibun < 120 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊＊"

                                            ElseIf 120 <= decTsukibun Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊＊＊"

                                            End If

                                        Else
                                            'チェック記号
                                            sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = String.Empty
                                        End If
                                    End If
                                Else
                                    ' Month 13 adds the month-13 occurrence to month 12 for
                                    ' Hyoka12, with no validity test.
                                    decZan = NullReplace.NDec(gokeiZanDataRow(0)(String.Format("HasseiGaku12{0}", kessan))) + NullReplace.NDec(gokeiZanDataRow(0)(String.Format("HasseiGaku13{0}", kessan)))
                                    decYosan = gokeiYosanDataRow(0).YosanGaku12

                                    '予算額 <> 0 And 残高 <> 0の場合、評価をＰＬＯＴ
                                    If Not decYosan = 0 AndAlso Not decZan = 0 Then

                                        decTsukibun = decZan / decYosan * 100

                                        If decTsukibun < 80 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－－－"

                                        ElseIf 80 <= decTsukibun AndAlso decTsukibun < 90 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－－"

                                        ElseIf 90 <= decTsukibun AndAlso decTsukibun < 96 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－"

                                        ElseIf 96 <= decTsukibun AndAlso decTsukibun < 100 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－"

                                        ElseIf 100 <= decTsukibun AndAlso decTsukibun < 104 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊"

                                        ElseIf 104 <= decTsukibun AndAlso decTsukibun < 110 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊"

                                        ElseIf 110 <= decTsukibun AndAlso decTsukibun < 120 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊＊"

                                        ElseIf 120 <= decTsukibun Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊＊＊"

                                        End If

                                    Else
                                        'チェック記号
                                        sonnekiMeisaiRow.Hyoka12 = String.Empty

                                    End If
                                End If

                                decJikanbun = 0D
                                decTsukibun = 0D

                            Else
                                '製造の場合
                                'ｎ月が13月以下かの判定
                                If Not monthCnt = ChohyoNumber Then
                                    ' Manufacturing totals use the reversed scale month by month.
                                    yosanFlg = IsYukoKbn(monthCnt)

                                    If yosanFlg Then
                                        '有効

                                        decKita = NullReplace.NDec(gokeiYosanDataRow(0)(String.Format("YosanGaku{0}", monthCnt)))
                                        decZan = NullReplace.NDec(gokeiZanDataRow(0)(String.Format("HasseiGaku{0}{1}", monthCnt, kessan)))

                                        '予算額 <> 0 And 残高 <> 0の場合、評価をＰＬＯＴ
                                        If Not decKita = 0 AndAlso Not decZan = 0 Then
                                            decTsukibun = decZan / decKita * 100

                                            If decTsukibun < 83 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＠＠＠＠"

                                            ElseIf 83 <= decTsukibun AndAlso decTsukibun < 91 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊＊"

                                            ElseIf 91 <= decTsukibun AndAlso decTsukibun < 96 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊＊"

                                            ElseIf 96 <= decTsukibun AndAlso decTsukibun < 101 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "＊"

                                            ElseIf 101 <= decTsukibun AndAlso decTsukibun < 107 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－"

                                            ElseIf 107 <= decTsukibun AndAlso decTsukibun < 115 Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－"

                                            ElseIf 115 <= decTsukibun Then
                                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = "－－－"

                                            End If

                                        Else
                                            'チェック記号
                                            sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = String.Empty
                                        End If
                                    End If
                                Else
                                    ' Months 12 and 13 are combined against the month-12 budget
                                    ' for manufacturing totals as well.
                                    decZan = NullReplace.NDec(gokeiZanDataRow(0)(String.Format("HasseiGaku12{0}", kessan))) + NullReplace.NDec(gokeiZanDataRow(0)(String.Format("HasseiGaku13{0}", kessan)))
                                    decYosan = gokeiYosanDataRow(0).YosanGaku12

                                    '予算額 <> 0 And 残高 <> 0の場合、評価をＰＬＯＴ
                                    If Not decYosan = 0 AndAlso Not decZan = 0 Then

                                        decTsukibun = decZan / decYosan * 100
                                        If decTsukibun < 83 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＠＠＠＠"

                                        ElseIf 83 <= decTsukibun AndAlso decTsukibun < 91 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊＊"

                                        ElseIf 91 <= decTsukibun AndAlso decTsukibun < 96 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊＊"

                                        ElseIf 96 <= decTsukibun AndAlso decTsukibun < 101 Then
                                            sonnekiMeisaiRow.Hyoka12 = "＊"

                                        ElseIf 101 <= decTsukibun AndAlso decTsukibun < 107 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－"

                                        ElseIf 107 <= decTsukibun AndAlso decTsukibun < 115 Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－"

                                        ElseIf 115 <= decTsukibun Then
                                            sonnekiMeisaiRow.Hyoka12 = "－－－"

                                        End If

                                    Else
                                        'チェック記号
                                        sonnekiMeisaiRow.Hyoka12 = String.Empty
                                    End If
                                End If

                                decJikanbun = 0D
                                decTsukibun = 0D

                            End If

                        Else
                            '評価行以外の場合

                            'ｎ月が13月以下かの判定
                            If Not monthCnt = ChohyoNumber Then
                                'チェック記号
                                sonnekiMeisaiRow(String.Format("Hyoka{0}", monthCnt)) = String.Empty
                            End If

                            decJikanbun = 0D
                            decTsukibun = 0D

                        End If

                    Next

                Else
                    '発生金額がない場合でも、扱いをAと同じに
                    If sonnekiMeisaiRow.GyoRenbanEda = 1 Then

                        ' Budget path for totals: only branch 1 carries a cumulative budget.
                        If Not shoriTsukisu = 13 Then
                            decJikanbun = 0D

                            For j = 1 To shoriTsukisu

                                yosanFlg = IsYukoKbn(j)

                                If yosanFlg Then
                                    '有効

                                    decJikanbun = decJikanbun + NullReplace.NDec(gokeiYosanDataRow(0)("YosanGaku" & CStr(j)))
                                End If

                            Next
                            ' Unsigned sum; the sign follows below.
                            sonnekiMeisaiRow.RuikeiKingaku = decJikanbun
                            decJikanbun = 0D
                        Else
                            sonnekiMeisaiRow.RuikeiKingaku = NullReplace.NDec(gokeiYosanDataRow(0).NenYosanGaku)
                        End If

                        ' Sign applied once to branch 1.
                        sonnekiMeisaiRow.RuikeiKingaku = sonnekiMeisaiRow.RuikeiKingaku * decHantei

                    Else
                        sonnekiMeisaiRow.RuikeiKingaku = 0D

                    End If

                    sonnekiMeisaiRow.RuikeiChk = String.Empty
                    sonnekiMeisaiRow.Wariai = 0D
                    sonnekiMeisaiRow.WariaiChk = String.Empty

                    '予算金額
                    If sonnekiMeisaiRow.GyoRenbanEda = 1 Then
                        ' shoriTsukisu is ByVal, so this change stays within the call. It keeps
                        ' the loop within YosanGaku1 to YosanGaku12 and remains 12 for the later
                        ' branch passes, which on this path do not read it.
                        If shoriTsukisu = ChohyoNumber Then
                            shoriTsukisu = 12
                        End If
                        For i = 1 To shoriTsukisu

                            'ｎ月ごとの有効なし月かの判定
                            yosanFlg = IsYukoKbn(i)

                            If yosanFlg Then
                                '有効

                                sonnekiMeisaiRow(String.Format("Kingaku{0}", i)) = NullReplace.NDec(gokeiYosanDataRow(0)(String.Format("YosanGaku{0}", i))) * decHantei
                            End If

                        Next

                    Else
                        ' Branches 2 and 3 get zero in every month column.
                        For i = 1 To 12

                            '初期化
                            sonnekiMeisaiRow(String.Format("Kingaku{0}", i)) = 0D

                        Next

                    End If

                    For i = 1 To 12
                        sonnekiMeisaiRow(String.Format("Chk{0}", i)) = String.Empty

                    Next

                    ' RuisekiHyoka is "0" on branches 1 and 2 and blank on the evaluation branch.
                    If Not gyoRenbanEda = 3 Then
                        sonnekiMeisaiRow.RuisekiHyoka = "0"

                    Else
                        sonnekiMeisaiRow.RuisekiHyoka = String.Empty

                    End If

                    For i = 1 To 12
                        sonnekiMeisaiRow(String.Format("Hyoka{0}", i)) = String.Empty

                    Next

                End If

                ' Zero check on the signed full amounts, before scaling to thousands.
                Dim sonnekiGokei As Decimal = sonnekiMeisaiRow.YosanKingaku + sonnekiMeisaiRow.RuikeiKingaku

                For i = 1 To 12
                    sonnekiGokei += NullReplace.NDec(sonnekiMeisaiRow(String.Format("Kingaku{0}", i)))

                Next

                sonnekiMeisaiRow.YosanKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(sonnekiMeisaiRow.YosanKingaku / 1000), 0)
                ' Cumulative amount cut to thousands.
                sonnekiMeisaiRow.RuikeiKingaku = Framework.Library.Math.RoundDown(NullReplace.NDec(sonnekiMeisaiRow.RuikeiKingaku / 1000), 0)

                For i = 1 To 12
                    sonnekiMeisaiRow(String.Format("Kingaku{0}", i)) = Framework.Library.Math.RoundDown(NullReplace.NDec(sonnekiMeisaiRow(String.Format("Kingaku{0}", i))) / 1000, 0)
                Next

                ' An all-zero row loses its marks.
                If sonnekiGokei = 0 Then
                    sonnekiMeisaiRow.RuikeiChk = String.Empty
                    sonnekiMeisaiRow.Wariai = 0D
                    sonnekiMeisaiRow.WariaiChk = String.Empty

                    For i = 1 To 12
                        sonnekiMeisaiRow(String.Format("Chk{0}", i)) = String.Empty
                        sonnekiMeisaiRow(String.Format("Hyoka{0}", i)) = String.Empty
                    Next

                End If

                '行をテーブルにセット
                sonnekiMeisai.C_ZaiRengetsuSonnekihyoMeisai.AddC_ZaiRengetsuSonnekihyoMeisaiRow(sonnekiMeisaiRow)

            Next

        End If

        ' Returns the data set it received, now with three more rows.
        Return sonnekiMeisai

    End Function

    ''' <summary>
    ''' 勘定金額データの処理を行う
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeKamokuZandakaData(ByVal tsukisu As Integer, _
                                           ByVal gyoRenban As Integer, _
                                           ByVal kamokuZanDataRow() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) _
                                           As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        ' Collects the rows that pass IsKamokuTarget in a fresh data set. ImportRow copies each
        ' row, so the loaded balance table is not changed.
        Dim kamokuZandaka As New CZaiKamokuZandakaData
        Dim RowSort() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        '対象データがある場合
        If Not Me.kamokuZanDataRow.Length = 0 Then

            '取得データが対象かを判定
            For recCnt As Integer = 0 To (Me.kamokuZanDataRow.Length - 1)

                ' The loop reads the field, not the parameter. Both callers pass the field, so the
                ' two hold the same rows.
                If IsKamokuTarget(Me.kamokuZanDataRow(recCnt), tsukisu) Then

                    kamokuZandaka.C_ZaiKamokuZandaka.ImportRow(Me.kamokuZanDataRow(recCnt))

                End If

            Next

        End If

        ' Count taken before summing; above 1, MakeMeisaiData treats the line as a summed line.
        zandakaCountRecord = kamokuZandaka.C_ZaiKamokuZandaka.Count

        '対象データがある場合
        If kamokuZandaka.C_ZaiKamokuZandaka.Count <> 0 Then

            ' Even a single kept row goes through the summing, so the result always has at most
            ' one row, with the layout's sign already applied.
            kamokuZandaka = ShoriKamokuZandakaData(kamokuZandaka, tsukisu, gyoRenban)

        End If

        'テーブルを配列にセットして返す
        RowSort = DirectCast(kamokuZandaka.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        ' Select with no filter returns every row of the new table: none when no account had
        ' figures, otherwise the one summed row.
        Return RowSort
    End Function

    ''' <summary>
    ''' 勘定予算データの処理を行う
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function MakeKamokuYosanData(ByVal tsukisu As Integer, _
                                           ByVal gyoRenban As Integer, _
                                           ByVal kamokuYosanDataRow() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow) _
                                           As CZaiKamokuYosanData.C_ZaiKamokuYosanRow()

        ' Fresh data set for the kept budget rows; the loaded table is not changed.
        Dim kamokuYosan As New CZaiKamokuYosanData
        Dim RowSort() As CZaiKamokuYosanData.C_ZaiKamokuYosanRow

        '対象データがある場合
        If Not kamokuYosanDataRow.Length = 0 Then

            '取得データが対象かを判定
            For recCnt As Integer = 0 To (kamokuYosanDataRow.Length - 1)

                '年度予算額が0じゃないレコードが存在する場合
                If Not NullReplace.NDec(Me.kamokuYosanDataRow(recCnt).NenYosanGaku) = 0 Then
                    ' Keeps rows whose annual budget is nonzero, regardless of months or tsukisu.
                    ' As in the balance version, the field and the parameter hold the same rows.
                    kamokuYosan.C_ZaiKamokuYosan.ImportRow(Me.kamokuYosanDataRow(recCnt))

                End If

            Next

        End If

        ' Count taken before summing, and checked by MakeMeisaiData for a value above 1.
        yosanCountRecord = kamokuYosan.C_ZaiKamokuYosan.Count

        '対象データがある場合
        If kamokuYosan.C_ZaiKamokuYosan.Count <> 0 Then

            ' A single kept row comes back from ShoriKamokuYosanData unchanged, without the sign
            ' flag applied. Only two or more rows are summed with signs.
            kamokuYosan = ShoriKamokuYosanData(kamokuYosan, tsukisu, gyoRenban)

        End If

        'テーブルを配列にセットして返す
        RowSort = DirectCast(kamokuYosan.C_ZaiKamokuYosan.Select(), CZaiKamokuYosanData.C_ZaiKamokuYosanRow())

        ' Returns either no rows or one row.
        Return RowSort
    End Function

    ''' <summary>
    '''「勘定科目残高」テーブル情報を帳票展開番号に合わせて再編したテーブルを返す
    ''' </summary>
    ''' <param name="kamokuZanData">対象の勘定科目残高</param>
    ''' <param name="tsukisu"></param>
    ''' <param name="gyoRenban">行連番</param>
    ''' <returns>集計した勘定科目残高</returns>
    ''' <remarks></remarks>
    Private Function ShoriKamokuZandakaData(ByVal kamokuZanData As CZaiKamokuZandakaData, _
                                            ByVal tsukisu As Integer, _
                                            ByVal gyoRenban As Integer) _
                                            As CZaiKamokuZandakaData

        ' Builds one summed row, which is added to a new data set after the loop.
        Dim totalData As New CZaiKamokuZandakaData
        ' The row is created before the loop and collects every input row's amounts.
        Dim zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow = totalData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
        Dim yukoKbn As Boolean
        Dim fugo As Integer

        For i As Integer = 0 To (kamokuZanData.C_ZaiKamokuZandaka.Count - 1)

            '検索条件で加算処理する行を検索して取得する
            Dim targetRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

            ' Finds this account's layout row on the line to read KamokuTotalSeifuKbn. The query
            ' is not limited to a section, and element 0 is read, so the account must appear on
            ' that GyoRenban.
            targetRow = DirectCast(Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban, kamokuZanData.C_ZaiKamokuZandaka(i).KamokuNaibuID), "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            'マイナス項目の場合
            If targetRow(0).KamokuTotalSeifuKbn.Equals("M") Then
                ' Accounts flagged "M" are subtracted: occurrences of 500 and 200, the second
                ' flagged, give 300.
                fugo = -1
            Else
                fugo = 1
            End If

            ' Opening balance summed with the same sign.
            zandakaRow.KishuZandaka += kamokuZanData.C_ZaiKamokuZandaka(i).KishuZandaka * fugo

            '発生額 借方/貸方 残高 
            For cntTsuki As Integer = 1 To ChohyoNumber

                ' All 13 months are summed, each only when valid, for both the KessanNashi and the
                ' plain column families, so either kessan setting finds its totals. Debit and
                ' credit occurrences are added without the sign; occurrence and balance are added
                ' with it.
                yukoKbn = IsYukoKbn(cntTsuki)
                If yukoKbn.Equals(True) Then

                    '決算なし 発生額(借方)
                    zandakaRow("KarikataHasseiGaku" & cntTsuki.ToString & "KessanNashi") = NullReplace.NDec(zandakaRow("KarikataHasseiGaku" & cntTsuki.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZanData.C_ZaiKamokuZandaka(i)("KarikataHasseiGaku" & cntTsuki.ToString & "KessanNashi"))

                    '決算なし 発生額(貸方)
                    zandakaRow("KashikataHasseiGaku" & cntTsuki.ToString & "KessanNashi") = NullReplace.NDec(zandakaRow("KashikataHasseiGaku" & cntTsuki.ToString & "KessanNashi")) + NullReplace.NDec(kamokuZanData.C_ZaiKamokuZandaka(i)("KashikataHasseiGaku" & cntTsuki.ToString & "KessanNashi"))

                    '決算なし 発生額
                    zandakaRow("HasseiGaku" & cntTsuki.ToString & "KessanNashi") = NullReplace.NDec(zandakaRow("HasseiGaku" & cntTsuki.ToString & "KessanNashi")) + (NullReplace.NDec(kamokuZanData.C_ZaiKamokuZandaka(i)("HasseiGaku" & cntTsuki.ToString & "KessanNashi")) * fugo)

                    '決算なし 残高
                    zandakaRow("Zandaka" & cntTsuki.ToString & "KessanNashi") = NullReplace.NDec(zandakaRow("Zandaka" & cntTsuki.ToString & "KessanNashi")) + (NullReplace.NDec(kamokuZanData.C_ZaiKamokuZandaka(i)("Zandaka" & cntTsuki.ToString & "KessanNashi")) * fugo)

                    '発生額(借方)
                    zandakaRow("KarikataHasseiGaku" & cntTsuki.ToString) = NullReplace.NDec(zandakaRow("KarikataHasseiGaku" & cntTsuki.ToString)) + NullReplace.NDec(kamokuZanData.C_ZaiKamokuZandaka(i)("KarikataHasseiGaku" & cntTsuki.ToString))

                    '発生額(貸方)
                    zandakaRow("KashikataHasseiGaku" & cntTsuki.ToString) = NullReplace.NDec(zandakaRow("KashikataHasseiGaku" & cntTsuki.ToString)) + NullReplace.NDec(kamokuZanData.C_ZaiKamokuZandaka(i)("KashikataHasseiGaku" & cntTsuki.ToString))

                    '発生額
                    zandakaRow("HasseiGaku" & cntTsuki.ToString) = NullReplace.NDec(zandakaRow("HasseiGaku" & cntTsuki.ToString)) + (NullReplace.NDec(kamokuZanData.C_ZaiKamokuZandaka(i)("HasseiGaku" & cntTsuki.ToString)) * fugo)

                    '残高
                    zandakaRow("Zandaka" & cntTsuki.ToString) = NullReplace.NDec(zandakaRow("Zandaka" & cntTsuki.ToString)) + (NullReplace.NDec(kamokuZanData.C_ZaiKamokuZandaka(i)("Zandaka" & cntTsuki.ToString)) * fugo)

                End If

            Next

            '初回時のみ勘定科目マスタの内容をコピーする
            If i = 0 Then

                ' Descriptive columns come from the first input row only, so the summed row
                ' carries the first account's ID and names.
                zandakaRow.KamokuNaibuID = kamokuZanData.C_ZaiKamokuZandaka(i).KamokuNaibuID
                zandakaRow.HojoNaibuID = kamokuZanData.C_ZaiKamokuZandaka(i).HojoNaibuID
                zandakaRow.KamokuCode = kamokuZanData.C_ZaiKamokuZandaka(i).KamokuCode
                zandakaRow.KamokuCodeChar = kamokuZanData.C_ZaiKamokuZandaka(i).KamokuCodeChar
                zandakaRow.HojoCode = kamokuZanData.C_ZaiKamokuZandaka(i).HojoCode
                zandakaRow.KamokuHyojiName = kamokuZanData.C_ZaiKamokuZandaka(i).KamokuHyojiName
                zandakaRow.HojoHyojiName = kamokuZanData.C_ZaiKamokuZandaka(i).HojoHyojiName
                zandakaRow.YosoKbn = kamokuZanData.C_ZaiKamokuZandaka(i).YosoKbn
                zandakaRow.KariKashiKbn = kamokuZanData.C_ZaiKamokuZandaka(i).KariKashiKbn
                zandakaRow.BSPLKbn = kamokuZanData.C_ZaiKamokuZandaka(i).BSPLKbn
                zandakaRow.TotalHyoKbn = kamokuZanData.C_ZaiKamokuZandaka(i).TotalHyoKbn
                zandakaRow.TotalLevelKbn = kamokuZanData.C_ZaiKamokuZandaka(i).TotalLevelKbn
                zandakaRow.TotalSeifuKbn = kamokuZanData.C_ZaiKamokuZandaka(i).TotalSeifuKbn
                zandakaRow.ShukeisakiNaibuID = kamokuZanData.C_ZaiKamokuZandaka(i).ShukeisakiNaibuID
            End If

        Next

        'データセットの行にレコードを追加
        totalData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(zandakaRow)

        ' Returns a data set holding exactly the one summed row.
        Return totalData

    End Function

    ''' <summary>
    '''「勘定科目予算」テーブル情報を帳票展開番号に合わせて再編したテーブルを返す
    ''' </summary>
    ''' <param name="kamokuYosanData">対象の勘定科目予算</param>
    ''' <param name="tsukisu"></param>
    ''' <param name="gyoRenban">行連番</param>
    ''' <returns>集計した勘定科目予算</returns>
    ''' <remarks></remarks>
    Private Function ShoriKamokuYosanData(ByVal kamokuYosanData As CZaiKamokuYosanData, _
                                          ByVal tsukisu As Integer, _
                                          ByVal gyoRenban As Integer) _
                                          As CZaiKamokuYosanData

        ' Starts empty. It stays empty only when the input has no rows, which the caller never
        ' passes.
        Dim totalData As New CZaiKamokuYosanData
        Dim YosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow

        '1レコードのみの場合
        If kamokuYosanData.C_ZaiKamokuYosan.Count = 1 Then

            ' A single row is handed back as the very same data set, neither copied nor
            ' sign-adjusted.
            totalData = kamokuYosanData

            '複数レコードの場合、予算金額の加算処理
        ElseIf kamokuYosanData.C_ZaiKamokuYosan.Count > 1 Then

            Dim yukoKbn As Boolean
            Dim fugo As Integer

            ' Summed row for two or more input rows.
            YosanRow = totalData.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow()

            'ループした行でレコード加算
            For cnt As Integer = 0 To (kamokuYosanData.C_ZaiKamokuYosan.Count - 1)

                '検索条件で加算処理する行を検索して取得する
                Dim targetRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

                ' Layout row of this account on the line, read for its sign flag; element 0 must
                ' exist.
                targetRow = DirectCast(Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select(String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, kamokuYosanData.C_ZaiKamokuYosan(cnt).KamokuNaibuID.ToString), "KamokuCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())


                'マイナス項目の場合
                If targetRow(0).KamokuTotalSeifuKbn.Equals("M") Then
                    ' A flagged account's budget is subtracted from the sum.
                    fugo = -1
                Else
                    fugo = 1
                End If

                ' The annual budget and the twelve monthly budgets are summed with the sign.
                ' Months that are not valid are skipped and stay unset in the summed row.
                YosanRow.NenYosanGaku += kamokuYosanData.C_ZaiKamokuYosan(cnt).NenYosanGaku * fugo

                For cntTsuki As Integer = 1 To 12

                    yukoKbn = IsYukoKbn(cntTsuki)
                    If yukoKbn.Equals(True) Then
                        '月別予算額
                        YosanRow("YosanGaku" & cntTsuki.ToString) = NullReplace.NDec(YosanRow("YosanGaku" & cntTsuki.ToString)) + (NullReplace.NDec(kamokuYosanData.C_ZaiKamokuYosan(cnt)("YosanGaku" & cntTsuki.ToString)) * fugo)
                    End If

                Next

                '初回時のみ勘定科目マスタの内容をコピーする
                If cnt = 0 Then

                    ' Descriptive columns come from the first budget row, so KamokuNaibuID is the
                    ' first account's.
                    YosanRow.KamokuNaibuID = kamokuYosanData.C_ZaiKamokuYosan(cnt).KamokuNaibuID
                    YosanRow.KamokuCode = kamokuYosanData.C_ZaiKamokuYosan(cnt).KamokuCode
                    YosanRow.KamokuCodeChar = kamokuYosanData.C_ZaiKamokuYosan(cnt).KamokuCodeChar
                    YosanRow.HyojiName = kamokuYosanData.C_ZaiKamokuYosan(cnt).HyojiName
                    YosanRow.TotalHyoKbn = kamokuYosanData.C_ZaiKamokuYosan(cnt).TotalHyoKbn
                    YosanRow.TotalLevelKbn = kamokuYosanData.C_ZaiKamokuYosan(cnt).TotalLevelKbn
                    YosanRow.TotalSeifuKbn = kamokuYosanData.C_ZaiKamokuYosan(cnt).TotalSeifuKbn
                    YosanRow.ShukeisakiNaibuID = kamokuYosanData.C_ZaiKamokuYosan(cnt).ShukeisakiNaibuID
                End If

            Next

            'データセットに行のレコードを追加
            totalData.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(YosanRow)

        End If

        ' Returns either the input data set or the new one with its single summed row.
        Return totalData

    End Function

    ''' <summary>
    ''' 勘定項目の金額が出力対象かを判定する
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <returns>対象の月が1つでも有ればTrue、全てゼロのデータならFalse</returns>
    ''' <remarks>引数の月数までの有効月に、発生額または残高が0でない月があればTrueを返す</remarks>
    Private Function IsKamokuTarget(ByVal kamokuRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, _
                                    ByVal tsukisu As Integer) _
                                    As Boolean

        ' Returns at the first valid month up to tsukisu that has a nonzero occurrence or balance
        ' in the kessan column family. Month 13's columns are checked only for the closing report.
        For monthCnt As Integer = 1 To tsukisu
            '有効なし月かの判定

            If IsYukoKbn(monthCnt) Then

                If Not NullReplace.NDec(kamokuRow("HasseiGaku" & monthCnt & kessan)) = 0 OrElse Not NullReplace.NDec(kamokuRow("Zandaka" & monthCnt & kessan)) = 0 Then
                    Return True
                End If

            End If

        Next

        ' No valid month had a figure, so the account is left out.
        Return False

    End Function

    ''' <summary>
    ''' 合計科目の金額が出力対象かを判定する
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <returns>対象の月が1つでも有ればTrue、全てゼロのデータならFalse</returns>
    ''' <remarks>引数の月数までの有効月に、発生額または残高が0でない月があればTrueを返す</remarks>
    Private Function IsGokeiKamokuTarget(ByVal gokeiRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow, _
                                    ByVal tsukisu As Integer) _
                                    As Boolean

        ' Same rule for a total row: the first valid month with a nonzero occurrence or balance
        ' makes it a target.
        For monthCnt As Integer = 1 To tsukisu
            '有効なし月かの判定

            If IsYukoKbn(monthCnt) Then
                '有効の場合

                If Not NullReplace.NDec(gokeiRow("HasseiGaku" & monthCnt & kessan)) = 0 OrElse Not NullReplace.NDec(gokeiRow("Zandaka" & monthCnt & kessan)) = 0 Then
                    Return True
                End If

            End If

        Next

        ' All valid months zero, so the total is not a target.
        Return False

    End Function

    ''' <summary>
    ''' 勘定科目予算の金額が出力対象かを判定する
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <returns>対象の月が1つでも有ればTrue、全てゼロのデータならFalse</returns>
    ''' <remarks>引数の月数（決算の場合は12）までの有効月に、予算額が0でない月があればTrueを返す</remarks>
    Private Function IsYosanTarget(ByVal yosanRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow, _
                                   ByVal tsukisu As Integer) _
                                   As Boolean

        ' Budget columns stop at YosanGaku12, so the closing report checks months 1 to 12.
        Dim lastTsuki As Integer = tsukisu

        '渡された月が決算の場合
        If lastTsuki = ChohyoNumber Then
            lastTsuki = 12

        End If

        'ループでチェック
        For monthCnt As Integer = 1 To lastTsuki

            '有効なし月かの判定
            If IsYukoKbn(monthCnt) AndAlso _
               Not NullReplace.NDec(yosanRow("YosanGaku" & monthCnt)) = 0 Then
                ' The first valid month with a nonzero budget is enough.
                Return True

            End If

        Next

        ' No valid month with a budget, so the account is not a target.
        Return False

    End Function

    ''' <summary>
    ''' 合計科目予算の金額が出力対象かを判定する
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <returns>対象の月が1つでも有ればTrue、全てゼロのデータならFalse</returns>
    ''' <remarks>引数の月数（決算の場合は12）までの有効月に、予算額が0でない月があればTrueを返す</remarks>
    Private Function IsGokeiYosanTarget(ByVal gokeiRow As CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow, _
                                   ByVal tsukisu As Integer) _
                                   As Boolean

        ' The closing report is checked over months 1 to 12, as for accounts.
        Dim lastTsuki As Integer = tsukisu

        '渡された月が決算の場合
        If lastTsuki = ChohyoNumber Then
            lastTsuki = 12

        End If

        'ループでチェック
        For monthCnt As Integer = 1 To lastTsuki

            '有効なし月かの判定
            If IsYukoKbn(monthCnt) AndAlso _
               Not NullReplace.NDec(gokeiRow("YosanGaku" & monthCnt)) = 0 Then

                Return True

            End If

        Next

        ' No valid month with a budget, so the total is not a target.
        Return False

    End Function

    ''' <summary>
    ''' 引数で渡された月数が有効ならTrueを返します
    ''' </summary>
    ''' <param name="tsukisu"></param>
    ''' <returns>有効かどうか</returns>
    ''' <remarks>引数で渡された月数が存在し、更に有効ならTrue、存在しない、または存在しても無効ならFalseを返す</remarks>
    Private Function IsYukoKbn(ByVal tsukisu As Integer) As Boolean
        ' Runs a DataTable.Select on the period table for every call, with a filter such as "KiKbn
        ' = 1 And Tsukisu = 5 And YukoKbn = 1". A month with no row, or with only rows that are
        ' not valid, counts as not valid.
        Dim targetRow() As CZaiTsukisuData.C_ZaiTsukisuRow = CType(Me.tsukisuData.C_ZaiTsukisu.Select(String.Format("KiKbn = 1 And Tsukisu = {0} And YukoKbn = 1", tsukisu)), CZaiTsukisuData.C_ZaiTsukisuRow())

        'データが存在する場合
        If 0 < targetRow.Length Then
            Return True
        End If

        Return False

    End Function

    ''' <summary>
    ''' 指定された行データの表区分、行連番と割合から評価用のチェック記号を返す
    ''' </summary>
    ''' <param name="chohyoOrderExRow">帳票展開順序情報の行</param>
    ''' <param name="hantei">判定する割合</param>
    ''' <returns>チェック記号</returns>
    ''' <remarks></remarks>
    Private Function GetCheck(ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                              ByVal hantei As Decimal) _
                              As String

        ' Each ladder below covers every value, so a string is always returned.
        Dim check As String = Nothing

        '表区分が営業の場合
        If chohyoOrderExRow.HyoKbn = 1 Then

            '行番号で判定を分ける
            If (1 <= chohyoOrderExRow.GyoRenban AndAlso chohyoOrderExRow.GyoRenban <= 7) OrElse _
               (chohyoOrderExRow.GyoRenban = 16 OrElse chohyoOrderExRow.GyoRenban = 48 OrElse chohyoOrderExRow.GyoRenban = 49 OrElse chohyoOrderExRow.GyoRenban = 51 OrElse chohyoOrderExRow.GyoRenban = 53) Then

                '1-7,16,48,49,51,53
                If hantei < 80 Then
                    ' Sales GyoRenban 1 to 7, 16, 48, 49, 51 and 53 flag shortfalls: 79.9 gives
                    ' "#", and 80 up to under 100 gives "&".
                    check = "#"

                ElseIf 80 <= hantei AndAlso Not hantei >= 100 Then
                    check = "&"

                ElseIf hantei >= 100 Then
                    check = String.Empty

                End If

                ' Returns here so the overrun ladder below is not applied to these lines.
                Return check

            End If

        End If

        ' Every other sales line and every manufacturing line flags overruns: 99 is blank, 110
        ' gives "*", and 120 gives "@".
        If hantei < 100 Then        '①

            check = String.Empty

        ElseIf 100 <= hantei AndAlso Not hantei >= 120 Then     '②

            check = "*"

        ElseIf hantei >= 120 Then       '③

            check = "@"

        End If

        ' Returns the mark for the overrun ladder.
        Return check
    End Function

End Class
