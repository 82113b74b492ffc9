' Helper methods for a multi-month departmental report: choosing the item-order rows to print,
' counting how many month-by-department pages are needed, and building the single header row for
' one page. GetChohyoOrderExData reads the extension order rows for report number ChohyoNumber and
' keeps only the rows of the selected statements whose usage flags allow them. It copies every
' kept row into a fresh table through CopychohyoOrderExRow. GetHairetsuNumber sizes the work from
' the department count that GetBumonData returns. RengetsuOutputFormHeader fills the era dates,
' month labels and office name from the data passed to it.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data


''' <summary>
''' 部門予決算月計帳票出力用フォームロジック
''' </summary>
Partial Public Class ZaiBmRengetsuOutputFormCreateLogic
    Inherits BusinessLogicBase

    ''' <summary>
    ''' Serves two purposes: it is the report number passed to SelectInfo, and in
    ''' RengetsuOutputFormHeader a tsukisu equal to 13 marks the page as the closing (決算) page.
    ''' </summary>
    Private Const ChohyoNumber As Integer = 13

#Region "メソッド"

    ''' <summary>
    ''' 帳票項目順序情報の拡張項目データを取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="sonnekiKeisan">損益計算書出力区分</param>
    ''' <param name="seizoGenka">製造原価報告書出力区分</param>
    ''' <returns>帳票項目順序情報の拡張項目データ</returns>
    ''' <remarks></remarks>
    Private Function GetChohyoOrderExData( _
                    ByVal userContext As UserContextData, _
                    ByVal sonnekiKeisan As Integer, _
                    ByVal seizoGenka As Integer _
                ) As VZaiChohyoOrderExData

        ' Loads the extension order rows for the user's office and the client's NaibuID under
        ' report number 13; the rows are filtered and reordered below, never changed in place.
        Dim cmmChohyoOrderExData As VZaiChohyoOrderExData = _
                DirectCast(New VZaiChohyoOrderExDac().SelectInfo( _
                                        userContext.JimushoID, _
                                        userContext.Komonsaki.NaibuID, _
                                        ChohyoNumber, _
                                        Nothing, _
                                        Nothing, _
                                        0), VZaiChohyoOrderExData)

        Dim sortedVZaiChohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim outputChohyoOrderExData As VZaiChohyoOrderExData
        Dim outputChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim isOutput As Boolean
        ' Collects copies of the loaded rows, grouped by HyoKbn, and then replaces
        ' cmmChohyoOrderExData.
        Dim workChohyoOrderExData As New VZaiChohyoOrderExData
        Dim workChohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim filter As String

        '表区分ごとに並び替えて作業用データに格納
        For hyoKbn As Integer = 1 To 2
            ' Only HyoKbn 1 and 2 are gathered, so a loaded row with any other HyoKbn never
            ' reaches the work table or the output.
            If hyoKbn = 1 Then
                filter = "HyoKbn = 1"
            Else
                filter = "HyoKbn = 2"
            End If

            sortedVZaiChohyoOrderExRow = DirectCast(cmmChohyoOrderExData.V_ZaiChohyoOrderEx.Select( _
                                                                        filter, _
                                                                        "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), _
                                                    VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

            For j As Integer = 0 To sortedVZaiChohyoOrderExRow.Length - 1
                ' A DataRow can belong to only one table, so each source row is copied into a new
                ' row of the work table rather than added directly.
                workChohyoOrderExRow = workChohyoOrderExData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                workChohyoOrderExRow = CopychohyoOrderExRow(workChohyoOrderExRow, sortedVZaiChohyoOrderExRow(j))
                workChohyoOrderExData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(workChohyoOrderExRow)
            Next
        Next

        cmmChohyoOrderExData = workChohyoOrderExData

        ' The empty filter takes every work row, so the final order runs across both HyoKbn values
        ' by GyoRenban, then KamokuCodeChar, then GokeiCodeChar.
        sortedVZaiChohyoOrderExRow = DirectCast(cmmChohyoOrderExData.V_ZaiChohyoOrderEx.Select( _
                                                                    "", _
                                                                    "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), _
                                                VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        '出力対象の行のみ抽出
        outputChohyoOrderExData = New VZaiChohyoOrderExData

        For k As Integer = 0 To sortedVZaiChohyoOrderExRow.Length - 1
            ' Rows start as printable, and only the checks below can exclude them.
            isOutput = True

            ' A row is considered only when its statement was requested: HyoKbn 1 needs
            ' sonnekiKeisan = 1 and HyoKbn 2 needs seizoGenka = 1. Within that statement, GyoKbn
            ' "0" rows need KamokuShiyoKbn "1", GyoKbn "2" rows need GokeiShiyoKbn "1", and rows
            ' with any other GyoKbn are kept without any flag check. Example: sonnekiKeisan = 1
            ' and seizoGenka = 0, so a HyoKbn 2 row goes to the Else branch and is dropped.
            If sonnekiKeisan = 1 And sortedVZaiChohyoOrderExRow(k).HyoKbn = 1 Then
                '損益計算書
                If sortedVZaiChohyoOrderExRow(k).GyoKbn.Equals("0") Then
                    If Not sortedVZaiChohyoOrderExRow(k).KamokuShiyoKbn.Equals("1") Then
                        isOutput = False
                    End If
                ElseIf sortedVZaiChohyoOrderExRow(k).GyoKbn.Equals("2") Then
                    If Not sortedVZaiChohyoOrderExRow(k).GokeiShiyoKbn.Equals("1") Then
                        isOutput = False
                    End If
                End If
            ElseIf seizoGenka = 1 And sortedVZaiChohyoOrderExRow(k).HyoKbn = 2 Then
                '製造原価報告書
                If sortedVZaiChohyoOrderExRow(k).GyoKbn.Equals("0") Then
                    If Not sortedVZaiChohyoOrderExRow(k).KamokuShiyoKbn.Equals("1") Then
                        isOutput = False
                    End If
                ElseIf sortedVZaiChohyoOrderExRow(k).GyoKbn.Equals("2") Then
                    If Not sortedVZaiChohyoOrderExRow(k).GokeiShiyoKbn.Equals("1") Then
                        isOutput = False
                    End If
                End If
            Else
                ' The row's statement was not requested. If neither flag is 1, every row ends here
                ' and the result is an empty table.
                isOutput = False
            End If

            If isOutput Then
                ' Kept rows are copied into the output table in the sorted order, so the caller
                ' receives them already ordered.
                outputChohyoOrderExRow = outputChohyoOrderExData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                outputChohyoOrderExRow = CopychohyoOrderExRow(outputChohyoOrderExRow, sortedVZaiChohyoOrderExRow(k))
                outputChohyoOrderExData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(outputChohyoOrderExRow)
            End If
        Next

        Return outputChohyoOrderExData

    End Function

    ''' <summary>
    ''' VZaiChohyoOrderExRow を Copyする
    ''' </summary>
    ''' <param name="copySakiRow">Copy先行</param>
    ''' <param name="copyMotoRow">Copy元行</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CopychohyoOrderExRow( _
                    ByVal copySakiRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                    ByVal copyMotoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) _
                        As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' ItemArray copies every column value by position. This works because both rows come from
        ' V_ZaiChohyoOrderEx tables with the same schema. The target row stays detached until the
        ' caller adds it to its table.
        copySakiRow.ItemArray = copyMotoRow.ItemArray

        Return copySakiRow

    End Function

    ''' <summary>
    ''' 配列数量を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="tsukisuFrom">対象月数From</param>
    ''' <param name="tsukisuTo">対象月数To</param>
    ''' <param name="sonnekiKeisan">損益計算書出力区分</param>
    ''' <param name="seizoGenka">製造原価報告書出力区分</param>
    ''' <param name="bumonKbn">部門区分</param>
    ''' <param name="fromBumonCode">部門コードFrom</param>
    ''' <param name="toBumonCode">部門コードTo</param>
    ''' <returns>配列数量</returns>
    ''' <remarks></remarks>
    Private Function GetHairetsuNumber( _
                    ByVal userContext As UserContextData, _
                    ByVal tsukisuFrom As Integer, _
                    ByVal tsukisuTo As Integer, _
                    ByVal sonnekiKeisan As Integer, _
                    ByVal seizoGenka As Integer, _
                    ByVal bumonKbn As Integer, _
                    ByVal fromBumonCode As String, _
                    ByVal toBumonCode As String _
                ) As Integer

        Dim outputBumon As Integer

        ' The department count is the number of rows GetBumonData returns for the given division
        ' and code range.
        Dim cmmZaiKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData = _
                    GetBumonData(userContext, bumonKbn, fromBumonCode, toBumonCode)

        outputBumon = cmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfo.Count

        '月数分かける部門
        Dim hairetsuNum As Integer

        ' The count is months × departments × number of statements. Example: months 4 to 6 with 5
        ' departments and both statements gives 3 × 5 × 2 = 30; with one statement it gives 15. If
        ' neither flag is 1, no branch runs and 0 is returned. If tsukisuTo is less than
        ' tsukisuFrom, the month factor is zero or negative.
        If sonnekiKeisan = 1 And seizoGenka = 1 Then
            hairetsuNum = (tsukisuTo - tsukisuFrom + 1) * outputBumon * 2
        ElseIf sonnekiKeisan = 1 And seizoGenka = 0 Then
            hairetsuNum = (tsukisuTo - tsukisuFrom + 1) * outputBumon
        ElseIf sonnekiKeisan = 0 And seizoGenka = 1 Then
            hairetsuNum = (tsukisuTo - tsukisuFrom + 1) * outputBumon
        End If

        Return hairetsuNum

    End Function

    ''' <summary>
    ''' 帳票ヘッダーの設定を行う
    ''' </summary>
    ''' <param name="tsukisu">対象月数</param>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="titleKbn">タイトル区分</param>
    ''' <param name="hyojiKingaku">表示金額</param>
    ''' <param name="komonsakiBumonInfoDataRow">部門マスタデータ</param>
    ''' <param name="jigyoDataEraFrom">開始和暦情報</param>
    ''' <param name="jigyoDataEraTo">終了和暦情報</param>
    ''' <param name="tsukisuData">月数データ</param>
    ''' <param name="jimushoInfoData">事務所マスタデータ</param>
    ''' <returns>帳票ヘッダーデータ</returns>
    ''' <remarks></remarks>
    Private Function RengetsuOutputFormHeader( _
                        ByVal tsukisu As Integer, _
                        ByVal userContext As UserContextData, _
                        ByVal titleKbn As Integer, _
                        ByVal hyojiKingaku As Integer, _
                        ByVal komonsakiBumonInfoDataRow() As CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow, _
                        ByVal jigyoDataEraFrom As JapaneseEra, _
                        ByVal jigyoDataEraTo As JapaneseEra, _
                        ByVal tsukisuData As CZaiTsukisuData, _
                        ByVal jimushoInfoData As CmmJimushoInfoData _
                    ) As CZaiBumonRengetsuOutputFormHeaderData

        '月度帳票用ユーザフォームヘッダーデータから、行データを1行作成
        Dim headerData As New CZaiBumonRengetsuOutputFormHeaderData
        ' One header row is created from the typed table, filled field by field, and added only at
        ' the end.
        Dim headerDataRow As CZaiBumonRengetsuOutputFormHeaderData.C_ZaiBumonRengetsuOutputFormHeaderRow
        headerDataRow = headerData.C_ZaiBumonRengetsuOutputFormHeader.NewC_ZaiBumonRengetsuOutputFormHeaderRow

        '対象月数
        headerDataRow.Tsukisu = tsukisu
        '部門コード
        headerDataRow.BumonCode = komonsakiBumonInfoDataRow(0).BumonCode
        'タイトル区分
        headerDataRow.TitleKbn = titleKbn
        '部門名
        headerDataRow.BumonName = komonsakiBumonInfoDataRow(0).BumonName
        '表示金額
        If hyojiKingaku = 1 Then
            ' Only values 1 and 2 set a label; any other hyojiKingaku leaves YosanKbn unset.
            headerDataRow.YosanKbn = "【実績】"
        ElseIf hyojiKingaku = 2 Then
            headerDataRow.YosanKbn = "【予算】"
        End If
        'from 事業年度和暦
        headerDataRow.FromJigyoNendoEra = jigyoDataEraFrom.Era
        ' The fiscal-year start and end are stored as separate era, year, month and day fields,
        ' copied directly from the JapaneseEra values.
        headerDataRow.FromJigyoNendoNen = jigyoDataEraFrom.Year
        headerDataRow.FromJigyoNendoTsuki = jigyoDataEraFrom.Month
        headerDataRow.FromJigyoNendoHi = jigyoDataEraFrom.Day
        'to 事業年度和暦
        headerDataRow.ToJigyoNendoEra = jigyoDataEraTo.Era
        headerDataRow.ToJigyoNendoNen = jigyoDataEraTo.Year
        headerDataRow.ToJigyoNendoTsuki = jigyoDataEraTo.Month
        headerDataRow.ToJigyoNendoHi = jigyoDataEraTo.Day

        Dim selectedTsukisuData() As CZaiTsukisuData.C_ZaiTsukisuRow
        Dim dateUtility As DateUtil
        Dim targetEra As JapaneseEra

        '決算月データの取得
        selectedTsukisuData = DirectCast(tsukisuData.C_ZaiTsukisu.Select( _
                                                                "YukoKbn = true And KiKbn = 1 And Tsukisu = " & _
                                                                tsukisu.ToString()), _
                                            CZaiTsukisuData.C_ZaiTsukisuRow())

        dateUtility = New DateUtil()
        ' The submission date is the KikanTo of the first valid period-1 month row whose Tsukisu
        ' equals tsukisu. If no row matches, indexing element 0 throws.
        targetEra = dateUtility.ToJapaneseEra(selectedTsukisuData(0).KikanTo)

        '提出月和暦にセット

        headerDataRow.TeishutsuEra = targetEra.Era
        ' Only the era, year and month of the submission date are stored; the day is not.
        headerDataRow.TeishutsuNen = targetEra.Year
        headerDataRow.TeishutsuTsuki = targetEra.Month

        '年度期間月度開始対象月を取得
        selectedTsukisuData = DirectCast(tsukisuData.C_ZaiTsukisu.Select( _
                                                            "KiKbn = 1 And YukoKbn = True And Tsukisu <= " & tsukisu, _
                                                            "Tsukisu ASC"), _
                                            CZaiTsukisuData.C_ZaiTsukisuRow())

        ' The rows with Tsukisu up to the current month fill the numbered slots in ascending
        ' order. Era and year come from each row's KikanTo, but the month comes from the row's
        ' Tsuki. Example: tsukisu = 3 fills slots 1 to 3 and leaves slots 4 to 12 unset. A row
        ' with Tsukisu 13 matches the filter but has no Case, so it is ignored.
        If 0 < selectedTsukisuData.Length Then
            For i As Integer = 0 To selectedTsukisuData.Length - 1
                targetEra = dateUtility.ToJapaneseEra(selectedTsukisuData(i).KikanTo)
                'それぞれの開始和暦に対象月度の開始項目設定用に格納
                Select Case selectedTsukisuData(i).Tsukisu
                    Case 1
                        headerDataRow.Era1 = targetEra.Era
                        headerDataRow.Nen1 = targetEra.Year
                        headerDataRow.Tsuki1 = selectedTsukisuData(i).Tsuki
                    Case 2
                        headerDataRow.Era2 = targetEra.Era
                        headerDataRow.Nen2 = targetEra.Year
                        headerDataRow.Tsuki2 = selectedTsukisuData(i).Tsuki
                    Case 3
                        headerDataRow.Era3 = targetEra.Era
                        headerDataRow.Nen3 = targetEra.Year
                        headerDataRow.Tsuki3 = selectedTsukisuData(i).Tsuki
                    Case 4
                        headerDataRow.Era4 = targetEra.Era
                        headerDataRow.Nen4 = targetEra.Year
                        headerDataRow.Tsuki4 = selectedTsukisuData(i).Tsuki
                    Case 5
                        headerDataRow.Era5 = targetEra.Era
                        headerDataRow.Nen5 = targetEra.Year
                        headerDataRow.Tsuki5 = selectedTsukisuData(i).Tsuki
                    Case 6
                        headerDataRow.Era6 = targetEra.Era
                        headerDataRow.Nen6 = targetEra.Year
                        headerDataRow.Tsuki6 = selectedTsukisuData(i).Tsuki
                    Case 7
                        headerDataRow.Era7 = targetEra.Era
                        headerDataRow.Nen7 = targetEra.Year
                        headerDataRow.Tsuki7 = selectedTsukisuData(i).Tsuki
                    Case 8
                        headerDataRow.Era8 = targetEra.Era
                        headerDataRow.Nen8 = targetEra.Year
                        headerDataRow.Tsuki8 = selectedTsukisuData(i).Tsuki
                    Case 9
                        headerDataRow.Era9 = targetEra.Era
                        headerDataRow.Nen9 = targetEra.Year
                        headerDataRow.Tsuki9 = selectedTsukisuData(i).Tsuki
                    Case 10
                        headerDataRow.Era10 = targetEra.Era
                        headerDataRow.Nen10 = targetEra.Year
                        headerDataRow.Tsuki10 = selectedTsukisuData(i).Tsuki
                    Case 11
                        headerDataRow.Era11 = targetEra.Era
                        headerDataRow.Nen11 = targetEra.Year
                        headerDataRow.Tsuki11 = selectedTsukisuData(i).Tsuki
                    Case 12
                        headerDataRow.Era12 = targetEra.Era
                        headerDataRow.Nen12 = targetEra.Year
                        headerDataRow.Tsuki12 = selectedTsukisuData(i).Tsuki
                End Select
            Next
        End If

        ' A month number equal to ChohyoNumber (13) is treated as the closing month; every other
        ' month gets an empty KessanKbn.
        If tsukisu = ChohyoNumber Then
            '決算区分
            headerDataRow.KessanKbn = "【決算】"
        Else
            headerDataRow.KessanKbn = ""
        End If

        '事務所名
        headerDataRow.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName
        ' The row is added only after every field is set, so the returned table always holds
        ' exactly this one header row. Its JimushoName comes from the first row of the office
        ' data.
        headerData.C_ZaiBumonRengetsuOutputFormHeader.AddC_ZaiBumonRengetsuOutputFormHeaderRow(headerDataRow)

        Return headerData

    End Function

#End Region

End Class
