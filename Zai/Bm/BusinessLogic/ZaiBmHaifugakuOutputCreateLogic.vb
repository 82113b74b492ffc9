' Builds month-by-month header and detail row sets for a report of common-expense department
' amounts and their allocation to other departments. It has an income-statement part (TitleKbn 1)
' and a manufacturing-cost part (TitleKbn 2). CreateReportData loads departments, balances and
' display-order rows once. For each month it calls the header builder, then the detail builder,
' and drops pages that have no detail rows. Pages hold up to six departments, and the header
' builder and GetBumonArrayList must split them the same way, because detail rows pair with header
' rows by page number. GetHaifugaku computes one department's figures for one line and passes its
' row choices back through three shared fields.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess

''' <summary>
''' 配賦額出力ビジネスロジッククラス
''' </summary>
''' <remarks></remarks>
<ClassVersionAttribute("11.0.0")> _
Public Class ZaiBmHaifugakuOutputCreateLogic
    Inherits BusinessLogicBase

    '=========================================================================================
    '  変数定義
    ' ----------------------------------------------------------------------------------------
    Private Const ChohyoNumber As Integer = 1
    ''' <summary>
    ''' Index into the display-order rows of the row that labels a line made of several order rows.
    ''' GetHaifugaku sets it to the first row with a nonzero amount, then moves it to any row with a
    ''' smaller KamokuCodeChar. The detail builder resets it to 0 before each line and treats 0 as
    ''' not set. That is harmless: GetHaifugaku only stores indexes at or after the line's first
    ''' row, so a stored 0 means the line itself starts at index 0.
    ''' </summary>
    Private minExCount As Integer
    ''' <summary>
    ''' Set by GetHaifugaku when rows with a nonzero amount on the current line carry different
    ''' KamokuCodeChar values, in any column of the page. When set, the code column shows either
    ''' "****" or the lowest code, depending on CodeOutputKbn, and the stored-rate override for the
    ''' line is skipped. The detail builder clears it before each line.
    ''' </summary>
    Private hasFukusuGyou As Boolean
    ''' <summary>
    ''' KamokuCodeChar of the first row found with a nonzero amount on the current line. Empty means
    ''' none has been found yet, so only the first nonzero row across all six GetHaifugaku calls for
    ''' the line sets it. It is reset together with the two fields above, and later nonzero rows are
    ''' compared against it.
    ''' </summary>
    Private minKamokuCodeChar As String = String.Empty


#Region "帳票データの取得"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]帳票データの取得
    ''' </summary>
    ''' <returns>ZaiBmHaifugakuOutputResultData</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                  ByVal kiKbn As Integer, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, _
                                  ByVal kessanShiwake As Integer, ByVal shutsuKingaku As Integer, _
                                  ByVal tanni As Integer, _
                                  ByVal fromBumonCode As String, ByVal toBumonCode As String) As ZaiBmHaifugakuOutputResultData
        '=========================================================================================
        '  変数定義
        ' ----------------------------------------------------------------------------------------
        '共通経費部門一覧データ
        Dim kyoutsuhiBumonData As CmmZaiKomonsakiBumonInfoData
        ' Internal IDs of the common-expense departments, in the order they were fetched. Index i
        ' here is also group i in bumonNaibuHaiReitu and balance set i in bumonGokeiZandakaData.
        ' The three line up because every group in the grouping loop below starts at a
        ' common-expense row.
        Dim kyoutsuhiBumon() As Integer
        '月別部門共通経費配賦計算後集計済残高
        Dim bumonGokeiZandakaData() As CZaiBumonGokeiZandakaData
        Dim bumonGokeiZandaka As CZaiBumonGokeiZandakaData
        Dim bumonZandakaData() As CZaiBumonZandakaData
        Dim bumonKanjoGokeiZandakaData As CZaiBumonGokeiZandakaData
        '部門別比例配賦額作成データ
        Dim bumonKanjoData As ZaiBmKomonsakiBumonInfoData
        Dim bumonInfoSubData As ZaiBmKomonsakiBumonInfoData.ZaiBmKomonsakiBumonInfoRow
        '部門別計比例配賦率
        Dim bumonNaibuHaiReitu As New ArrayList
        '帳票表示順序用データ
        Dim chohyoOrderExDataForSoneki As VZaiChohyoOrderExData
        Dim chohyoOrderExDataForSeizou As VZaiChohyoOrderExData
        '月数データ
        Dim tsukiInfoData As CZaiTsukisuData
        Dim sbSqlWhere As Text.StringBuilder
        ' Counts months whose raw detail set is empty. It starts at -1 so that it reaches
        ' tsukisuTo - tsukisuFrom exactly when every month in the range was empty.
        Dim dataCnt As Integer = -1
        '事業年度情報
        Dim jigyoNendoData() As ZaiFw6JigyoNendoData
        '「貸借対照表-振替設定用」情報
        Dim kasenData As ZaiBumonKamokuZandakaData
        Dim filteredRows() As DataRow = Nothing
        '部門別科目集計残高保持データ
        Dim bumonKanjoGoukeiZan As CZaiBumonKyotsuhiHaifuData


        '-----出力した行をチェックするために追加--------------------------------------
        Dim rows() As DataRow

        '------------------------------------------------------------------------------------
        '  変数定義
        '------------------------------------------------------------------------------------
        '配賦額ヘッダデータセット名
        Dim headerDs() As CZaiBumonHaifugakuOutputHeaderData
        Dim headerNewRow As CZaiBumonHaifugakuOutputHeaderData.C_ZaiBumonHaifugakuOutputHeaderRow
        Dim headerRows() As CZaiBumonHaifugakuOutputHeaderData.C_ZaiBumonHaifugakuOutputHeaderRow
        Dim outputHeaderDs() As CZaiBumonHaifugakuOutputHeaderData

        '配賦額明細データセット名
        Dim meisaiDs() As CZaiBumonHaifugakuOutputMeisaiData
        Dim meisaiNewRow As CZaiBumonHaifugakuOutputMeisaiData.C_ZaiBumonHaifugakuOutputMeisaiRow
        Dim meisaiRows() As CZaiBumonHaifugakuOutputMeisaiData.C_ZaiBumonHaifugakuOutputMeisaiRow
        Dim outputMeisaiDs() As CZaiBumonHaifugakuOutputMeisaiData
        Dim resultData As New ZaiBmHaifugakuOutputResultData
        Dim bumonCodeIdList As New ArrayList
        Dim bumonHaiReituSyuukei As New ArrayList
        ' Becomes True only when the empty-month count shows that no month produced any detail
        ' rows; it then turns the result into the error result at the end.
        Dim tempHaiReitu As Boolean = False
        Dim zandakaLogic As New ZaiFw2ZandakaLogic


        '================================================================================
        '  配賦金額明細データを求める
        '--------------------------------------------------------------------------------
        ReDim headerDs(tsukisuTo - tsukisuFrom)
        ' Each array gets the upper bound tsukisuTo - tsukisuFrom, which gives one slot per month
        ' in the range, inclusive: months 4 to 6 give three slots. headerDs and meisaiDs hold each
        ' month's raw build. The output arrays hold copies of those sets with empty pages removed
        ' and later pages renumbered.
        ReDim meisaiDs(tsukisuTo - tsukisuFrom)
        ReDim outputMeisaiDs(tsukisuTo - tsukisuFrom)
        ReDim outputHeaderDs(tsukisuTo - tsukisuFrom)

        '帳票ごとにフィールドセットを作成する
        For count As Integer = 0 To tsukisuTo - tsukisuFrom
            ' Every slot starts with an empty set. A month whose compaction copies nothing still
            ' hands an empty set to the result instead of Nothing.
            headerDs(count) = New CZaiBumonHaifugakuOutputHeaderData
            meisaiDs(count) = New CZaiBumonHaifugakuOutputMeisaiData
            outputHeaderDs(count) = New CZaiBumonHaifugakuOutputHeaderData
            outputMeisaiDs(count) = New CZaiBumonHaifugakuOutputMeisaiData
        Next

        'スタイルマスタ用データ取得処理
        resultData.OutputStyleDs = (New ZaiOutputStyleDac).SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)
        ' Only the first style row is read. Its ShosaiSeizogenkaHyodai supplies the title on every
        ' TitleKbn 2 header row in every month.
        Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = resultData.OutputStyleDs.M_ZaiOutputStyle(0)

        ' bumonKanjoData becomes one flat list: each common-expense department row, followed by
        ' the rows of the departments fetched for it. The grouping loop below, the header builder
        ' and GetBumonArrayList all walk this list by index, so they rely on this order.
        bumonKanjoData = New ZaiBmKomonsakiBumonInfoData

        '配賦する部門のデータを配列に格納する
        kyoutsuhiBumonData = GetKyouTsuHiBumonData(userContext, fromBumonCode, toBumonCode)


        ' No common-expense department in the requested code range ends the build here with the
        ' empty error result.
        If kyoutsuhiBumonData Is Nothing OrElse kyoutsuhiBumonData.M_CmmZaiKomonsakiBumonInfo.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData

        End If
        ReDim kyoutsuhiBumon(kyoutsuhiBumonData.M_CmmZaiKomonsakiBumonInfo.Count - 1)

        For count As Integer = 0 To kyoutsuhiBumonData.M_CmmZaiKomonsakiBumonInfo.Count - 1

            bumonInfoSubData = bumonKanjoData.ZaiBmKomonsakiBumonInfo.NewZaiBmKomonsakiBumonInfoRow
            ' ItemArray copies field values by position, so the two department row types must keep
            ' the same column order for this copy to land in the right fields.
            bumonInfoSubData.ItemArray = kyoutsuhiBumonData.M_CmmZaiKomonsakiBumonInfo(count).ItemArray

            bumonKanjoData.ZaiBmKomonsakiBumonInfo.AddZaiBmKomonsakiBumonInfoRow(bumonInfoSubData)

            ' The common-expense ID is stored before its linked departments are fetched, because
            ' it is the key for that fetch and later for the balance filter.
            kyoutsuhiBumon(count) = kyoutsuhiBumonData.M_CmmZaiKomonsakiBumonInfo(count).BumonNaibuID
            '部門に計上されている科目のデータを配列に格納する
            Dim hairetsuMotoBumonInfo As CmmZaiKomonsakiBumonInfoData = GetHaifubumonInfoData(userContext, kyoutsuhiBumon(count))

            ' The fetched departments are appended directly after their common-expense department.
            ' A zero count appends nothing and leaves a group with only the common-expense
            ' department.
            For count2 As Integer = 0 To hairetsuMotoBumonInfo.M_CmmZaiKomonsakiBumonInfo.Count - 1

                bumonInfoSubData = bumonKanjoData.ZaiBmKomonsakiBumonInfo.NewZaiBmKomonsakiBumonInfoRow
                bumonInfoSubData.ItemArray = hairetsuMotoBumonInfo.M_CmmZaiKomonsakiBumonInfo(count2).ItemArray

                bumonKanjoData.ZaiBmKomonsakiBumonInfo.AddZaiBmKomonsakiBumonInfoRow(bumonInfoSubData)

            Next count2

        Next count


        ' cntr is the index of the group being built, and hairetsuSakiCntr is the row's position
        ' in the flat list. Each entry is a four-item list: department ID, group index, position
        ' and KyotsuhiBumon flag. For rows K1(1), A(0), B(0), K2(1), C(0), group 0 gets
        ' [K1,0,0,"1"], [A,0,1,"0"] and [B,0,2,"0"], and group 1 gets [K2,1,3,"1"] and
        ' [C,1,4,"0"].
        Dim cntr As Integer = 0
        Dim hairetsuSakiCntr As Integer = 0
        '配賦率データを作成するために同じ部門番号で連番を振る
        For counter As Integer = 0 To bumonKanjoData.ZaiBmKomonsakiBumonInfo.Count - 1
            '行カウンタが最終行の場合
            If counter + 1 = bumonKanjoData.ZaiBmKomonsakiBumonInfo.Count Then
                ' On the last row the open group is closed whichever flag the row has. Nothing
                ' follows, so cntr does not need to move on.
                If bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter).KyotsuhiBumon.Equals("1") Then
                    bumonCodeIdList = New ArrayList
                    bumonCodeIdList.Add(bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter).BumonNaibuID)
                    bumonCodeIdList.Add(cntr)
                    bumonCodeIdList.Add(hairetsuSakiCntr)
                    hairetsuSakiCntr = hairetsuSakiCntr + 1
                    bumonCodeIdList.Add("1")
                    bumonHaiReituSyuukei.Add(bumonCodeIdList)
                    bumonNaibuHaiReitu.Add(bumonHaiReituSyuukei)
                    bumonHaiReituSyuukei = New ArrayList
                    cntr = cntr + 1
                ElseIf bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter).KyotsuhiBumon.Equals("0") Then
                    bumonCodeIdList = New ArrayList
                    bumonCodeIdList.Add(bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter).BumonNaibuID)
                    bumonCodeIdList.Add(cntr)
                    bumonCodeIdList.Add(hairetsuSakiCntr)
                    hairetsuSakiCntr = hairetsuSakiCntr + 1
                    bumonCodeIdList.Add("0")
                    bumonHaiReituSyuukei.Add(bumonCodeIdList)
                    bumonNaibuHaiReitu.Add(bumonHaiReituSyuukei)
                    bumonHaiReituSyuukei = New ArrayList
                End If
                '次の行が共通経費行ならば現在の行で部門グループを締め、次の行が非共通経費行ならば現在の行をグループに追加する
            ElseIf bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter + 1).KyotsuhiBumon.Equals("1") Then
                ' The next row is a common-expense department, so the current row ends its group.
                ' The group is added to bumonNaibuHaiReitu and a fresh list is started for the
                ' next group.
                bumonCodeIdList = New ArrayList
                bumonCodeIdList.Add(bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter).BumonNaibuID)
                bumonCodeIdList.Add(cntr)
                bumonCodeIdList.Add(hairetsuSakiCntr)
                hairetsuSakiCntr = hairetsuSakiCntr + 1
                '行カウンタが共通経費行の場合
                If bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter).KyotsuhiBumon.Equals("1") Then
                    bumonCodeIdList.Add("1")
                Else
                    bumonCodeIdList.Add("0")
                End If
                bumonHaiReituSyuukei.Add(bumonCodeIdList)
                bumonNaibuHaiReitu.Add(bumonHaiReituSyuukei)
                bumonHaiReituSyuukei = New ArrayList
                cntr = cntr + 1
            ElseIf bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter + 1).KyotsuhiBumon.Equals("0") Then
                ' The next row belongs to the same group, so the entry is added and the group
                ' stays open.
                bumonCodeIdList = New ArrayList
                bumonCodeIdList.Add(bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter).BumonNaibuID)
                bumonCodeIdList.Add(cntr)
                bumonCodeIdList.Add(hairetsuSakiCntr)
                hairetsuSakiCntr = hairetsuSakiCntr + 1
                '行カウンタが共通経費行の場合
                If bumonKanjoData.ZaiBmKomonsakiBumonInfo(counter).KyotsuhiBumon.Equals("1") Then
                    bumonCodeIdList.Add("1")
                Else
                    bumonCodeIdList.Add("0")
                End If
                bumonHaiReituSyuukei.Add(bumonCodeIdList)
            End If
        Next

        ' One raw-balance set and one total-balance set per common-expense department, filled in
        ' the loop further down.
        ReDim bumonZandakaData(kyoutsuhiBumon.Length - 1)
        ReDim bumonGokeiZandakaData(kyoutsuhiBumon.Length - 1)
        '部門科目残高
        kasenData = New ZaiBumonKamokuZandakaDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)

        ' Builds a filter such as " BumonNaibuID = 10 OR BumonNaibuID = 20" from the
        ' common-expense IDs. The integer IDs are formatted straight into the expression.
        sbSqlWhere = New Text.StringBuilder()
        For counter As Integer = 0 To kyoutsuhiBumon.Length - 1
            If counter = 0 Then
                sbSqlWhere.AppendFormat(" BumonNaibuID = {0}", kyoutsuhiBumon(counter))
            Else
                sbSqlWhere.AppendFormat(" OR BumonNaibuID = {0}", kyoutsuhiBumon(counter))
            End If
        Next
        ' Select is only run on a nonempty table. An empty table leaves filteredRows as Nothing,
        ' which the next check treats the same as no match.
        If kasenData.M_ZaiBumonKamokuZandaka.Count <> 0 Then
            filteredRows = CType(kasenData.M_ZaiBumonKamokuZandaka, DataTable).Select(sbSqlWhere.ToString())
        End If
        ' The matched rows only decide whether the report goes on. If none of the common-expense
        ' departments has a department-account balance row, the empty error result is returned.
        If filteredRows Is Nothing OrElse filteredRows.Length = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If

        '月別残高データを取得
        bumonKanjoGoukeiZan = New ZaiFw2BumonKamokuZandakaDac().SelectInfoFw2BumonHaifuCalc(userContext, kiKbn, kessanShiwake.ToString(), Nothing, Nothing, 0)

        ' For each common-expense department, the monthly balance rows tagged with its ID are
        ' turned into total-shaped rows. They are then merged into the set that
        ' AddGokeiBumonZandakaInfo returns for the IDs of its whole group.
        For count As Integer = 0 To kyoutsuhiBumon.Length - 1

            bumonZandakaData(count) = New CZaiBumonZandakaData
            bumonGokeiZandakaData(count) = New CZaiBumonGokeiZandakaData

            ' incBum receives the department IDs of group count, taken from item 0 of each entry,
            ' with the common-expense department first.
            Dim bumonNaibuIDList As ArrayList = bumonNaibuHaiReitu(count)
            Dim incBum(bumonNaibuIDList.Count - 1) As Integer
            For i As Integer = 0 To bumonNaibuIDList.Count - 1
                Dim bumonSubList As ArrayList = bumonNaibuIDList(i)
                incBum(i) = bumonSubList(0)
            Next i

            '共通経費部門の配賦計算対象データをセット（共通経費部門を含んでいる）
            rows = bumonKanjoGoukeiZan.C_ZaiBumonKyotsuhiHaifu.Select(String.Format("KyotsuhiBumonNaibuID = {0}", kyoutsuhiBumon(count)), "BumonCode ASC, KamokuCodeChar ASC")
            ' The selected rows are already sorted by BumonCode and KamokuCodeChar. ImportRow
            ' copies their values into the columns of the same name.
            For Each row As DataRow In rows
                bumonZandakaData(count).C_ZaiBumonZandaka.ImportRow(row)
            Next

            ' GetBumonGokeiZandakaData changes the schema of bumonZandakaData(count) in place and
            ' returns a new set whose rows all carry KamokuKbn "0".
            bumonGokeiZandaka = GetBumonGokeiZandakaData(bumonZandakaData(count), userContext, incBum)

            ' The set returned here becomes the container for the group. The account-level rows
            ' from the previous step are appended to it by value. GetHaifugaku later selects
            ' KamokuKbn "1" rows for total lines and "0" rows for other lines from this one set.
            bumonKanjoGokeiZandakaData = zandakaLogic.AddGokeiBumonZandakaInfo(userContext, incBum, bumonGokeiZandaka, True)
            For i As Integer = 0 To bumonGokeiZandaka.C_ZaiBumonGokeiZandaka.Count - 1
                Dim newBumonRow As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow = bumonKanjoGokeiZandakaData.C_ZaiBumonGokeiZandaka.NewC_ZaiBumonGokeiZandakaRow
                newBumonRow.ItemArray = bumonGokeiZandaka.C_ZaiBumonGokeiZandaka(i).ItemArray
                bumonKanjoGokeiZandakaData.C_ZaiBumonGokeiZandaka.AddC_ZaiBumonGokeiZandakaRow(newBumonRow)
            Next
            bumonGokeiZandakaData(count) = bumonKanjoGokeiZandakaData

        Next

        'チューニング20090318 start
        '月数データを取得
        Dim tsukiCalcLogic As New ZaiFwTsukisuCalcLogic
        ' Month settings for the period. The header builder reads each month's end date from this
        ' data, so when it is empty the build ends with the error result.
        tsukiInfoData = tsukiCalcLogic.GetTsukiInfo(userContext, kiKbn)
        If tsukiInfoData.C_ZaiTsukisu.Count = 0 Then
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If


        'チューニング20090318 end
        '事業年度取得
        jigyoNendoData = tsukiCalcLogic.GetJigyoNendo(userContext)

        '帳票表示順序情報を取得
        chohyoOrderExDataForSoneki = GetChohyoOrderExData(userContext, 0)
        ' Parameter 0 selects the order rows used for the income-statement part (HyoKbn 3 or 4),
        ' and 1 selects those for the manufacturing-cost part (HyoKbn 5).
        chohyoOrderExDataForSeizou = GetChohyoOrderExData(userContext, 1)
        '月数をセットおよび項目をセット
        Dim tempTsuki As Integer = tsukisuFrom
        ' Number of months in the output arrays, for example 3 for months 4 to 6.
        resultData.HairetsuNumber = tsukisuTo - tsukisuFrom + 1

        ' These counters hold the number of pages dropped so far in the current month, one for
        ' TitleKbn 1 and one for every other TitleKbn. Every later page of the same kind has its
        ' Renban reduced by that number, and startRenban holds the value chosen for the page being
        ' copied.
        Dim hasseiGenkaHeaderRenban As Integer = 0
        Dim ruikeiGenkaHeaderRenban As Integer = 0
        Dim startRenban As Integer = 0

        ' Allocation-basis settings, read once and shared by all months and lines.
        Dim haifuKijunData As ZaiHaifuKijunData = CType((New ZaiHaifuKijunDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0)), ZaiHaifuKijunData)

        For headerCount As Integer = 0 To tsukisuTo - tsukisuFrom

            ' The counters restart each month, because each month has its own header and detail
            ' sets with Renban starting at 1.
            hasseiGenkaHeaderRenban = 0
            ruikeiGenkaHeaderRenban = 0
            startRenban = 0

            ' Header rows come in pairs per page: TitleKbn 1, then TitleKbn 2 with the same
            ' Renban. The detail builder takes its page count from this set, so the header must be
            ' built first.
            headerDs(headerCount) = GetHaifugakuOutputHeaderDs(userContext, tempTsuki, kiKbn, tanni, shutsuKingaku, tsukiInfoData, bumonKanjoData, jigyoNendoData, outputStyleRow)
            ' The detail builder gets the whole grouping list and the per-group balance sets. It
            ' uses this month's header set only to count pages.
            meisaiDs(headerCount) = GetHaifugakuOutputMeisaiDs(userContext, tempTsuki, kiKbn, tanni, _
                                                               kessanShiwake, _
                                                               shutsuKingaku, bumonNaibuHaiReitu, _
                                                               tsukiInfoData, bumonKanjoData, _
                                                               headerDs(headerCount), _
                                                               chohyoOrderExDataForSoneki, _
                                                               chohyoOrderExDataForSeizou, _
                                                               bumonGokeiZandakaData, _
                                                               jigyoNendoData, outputStyleRow, haifuKijunData)
            '強制改ページの対応
            '行単位で見出しと一番目のデータを抽出する。
            headerRows = CType(headerDs(headerCount).C_ZaiBumonHaifugakuOutputHeader.Select(""), CZaiBumonHaifugakuOutputHeaderData.C_ZaiBumonHaifugakuOutputHeaderRow())
            ' Select("") returns the header rows in insertion order, which is rising Renban with
            ' the two kinds alternating. The dropped-page counters depend on this order.
            For rowCount As Integer = 0 To headerRows.Length - 1
                '対象の明細データを取得する
                meisaiRows = CType(meisaiDs(headerCount).C_ZaiBumonHaifugakuOutputMeisai.Select(String.Format("TitleKbn = {0} and Renban = {1}", headerRows(rowCount).TitleKbn, headerRows(rowCount).Renban)), CZaiBumonHaifugakuOutputMeisaiData.C_ZaiBumonHaifugakuOutputMeisaiRow())

                ' A page with no detail rows for its TitleKbn is not copied, and the matching
                ' counter grows by one. Example: income pages 1, 2 and 3 with page 2 empty. Page 3
                ' is copied as Renban 2, and its detail rows are also moved to Renban 2.
                If meisaiRows.Length = 0 Then
                    '行データがない場合
                    '損益の場合
                    If headerRows(rowCount).TitleKbn = 1 Then
                        hasseiGenkaHeaderRenban += 1
                    Else
                        '製造原価の場合
                        ruikeiGenkaHeaderRenban += 1
                    End If

                Else
                    '行データがある場合（明細を表示する場合）
                    '連番をずらす値を設定する
                    If headerRows(rowCount).TitleKbn = 1 Then
                        ' startRenban is the number of pages of the same kind dropped before this
                        ' one. Because pages are visited in rising Renban, the shifted numbers
                        ' stay consecutive.
                        startRenban = hasseiGenkaHeaderRenban
                    Else
                        startRenban = ruikeiGenkaHeaderRenban
                    End If

                    '対象の明細データの連番を詰めて出力用データに追加する。
                    For i As Integer = 0 To meisaiRows.Length - 1
                        ' Detail rows are copied by value and given the same shifted Renban as
                        ' their header, so detail and header pages still pair up after compaction.
                        meisaiNewRow = outputMeisaiDs(headerCount).C_ZaiBumonHaifugakuOutputMeisai.NewC_ZaiBumonHaifugakuOutputMeisaiRow
                        meisaiNewRow.ItemArray = meisaiRows(i).ItemArray
                        meisaiNewRow.Renban = meisaiRows(i).Renban - startRenban
                        outputMeisaiDs(headerCount).C_ZaiBumonHaifugakuOutputMeisai.AddC_ZaiBumonHaifugakuOutputMeisaiRow(meisaiNewRow)

                    Next
                    ' The header row is copied only when its page has detail rows, after those
                    ' rows have been copied.
                    headerNewRow = outputHeaderDs(headerCount).C_ZaiBumonHaifugakuOutputHeader.NewC_ZaiBumonHaifugakuOutputHeaderRow
                    headerNewRow.ItemArray = headerRows(rowCount).ItemArray
                    headerNewRow.Renban = headerRows(rowCount).Renban - startRenban
                    outputHeaderDs(headerCount).C_ZaiBumonHaifugakuOutputHeader.AddC_ZaiBumonHaifugakuOutputHeaderRow(headerNewRow)
                End If
            Next
            ' tempTsuki starts at tsukisuFrom and moves on by one month per pass.
            tempTsuki += 1
            'データ有無フラグの判定処理
            If meisaiDs(headerCount).C_ZaiBumonHaifugakuOutputMeisai.Count = 0 Then
                dataCnt += 1
                ' With months 4 to 6 all empty, the count goes 0, 1, 2, and 2 = 6 - 4, so the flag
                ' is set. A single month with data keeps it False.
                If dataCnt = tsukisuTo - tsukisuFrom Then
                    tempHaiReitu = True
                End If
            End If
        Next

        ' The arrays are assigned before the all-empty check. In that case MakeErrorResultData
        ' replaces them with empty arrays.
        resultData.HaifugakuOutputHeaderDs = outputHeaderDs

        resultData.HaifugakuOutputMeisaiDs = outputMeisaiDs

        ' The error result is returned only when every month was empty. Months with data stand
        ' even if other months are empty.
        If tempHaiReitu Then
            '行データが１件も存在しない場合
            resultData = MakeErrorResultData(resultData)
            Return resultData
        End If
        Return resultData

    End Function 'CreateReportData
#End Region

#Region "共通経費部門一覧データの取得"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]共通経費部門一覧データの取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="fromBumonCode">FromBumonCode</param>
    ''' <param name="toBumonCode">ToBumonCode</param>
    ''' <returns>CmmZaiKomonsakiBumonInfoData</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetKyouTsuHiBumonData(ByVal userContext As UserContextData, _
                                          ByVal fromBumonCode As String, ByVal toBumonCode As String) As CmmZaiKomonsakiBumonInfoData
        Dim cmmKomonsakiBumonInfoDac As New CmmFw2ZaiKomonsakiBumonInfoDac
        Dim cmmKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData

        ' Delegates to the data access class with the code range. The order of the returned rows
        ' sets the order of groups, pages and columns in the whole report.
        cmmKomonsakiBumonInfoData = cmmKomonsakiBumonInfoDac.SelectInfoFw2KyouTsuHiBumon( _
            userContext, fromBumonCode, toBumonCode, Nothing, Nothing, 0)

        '戻り値を返す
        Return cmmKomonsakiBumonInfoData
    End Function

#End Region

#Region "部門に配賦元部門に計上されている科目に対する情報データの取得"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]部門に配賦元部門に計上されている科目に対する情報データの取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="kyoutuNaibuID">共通経費部門内部ＩＤ</param>
    ''' <returns>CmmZaiKomonsakiBumonInfoData</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetHaifubumonInfoData(ByVal userContext As UserContextData, ByVal kyoutuNaibuID As Integer) As CmmZaiKomonsakiBumonInfoData
        Dim cmmKomonsakiBumonInfoDac As New CmmFw2ZaiKomonsakiBumonInfoDac
        Dim cmmKomonsakiBumonInfoData As CmmZaiKomonsakiBumonInfoData

        ' Fetches the departments linked to one common-expense department. CreateReportData
        ' appends them after that department's row and loops over whatever count comes back,
        ' including zero.
        cmmKomonsakiBumonInfoData = cmmKomonsakiBumonInfoDac.SelectInfoFw2subBumonInfo( _
                             userContext, kyoutuNaibuID, Nothing, Nothing, 0)

        '戻り値を返す
        Return cmmKomonsakiBumonInfoData
    End Function
#End Region

    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]エラーデータテーブルメソッド
    ''' </summary>
    ''' <param name="resultDS">チェック結果</param>
    ''' <returns>チェック結果</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function MakeErrorResultData(ByVal resultDS As ZaiBmHaifugakuOutputResultData) As ZaiBmHaifugakuOutputResultData

        ' Replaces both output arrays with empty arrays and clears OutputDataFlg on the object
        ' passed in, which is changed in place and returned. OutputStyleDs and any other field set
        ' before the call keep their values.
        resultDS.HaifugakuOutputHeaderDs = New CZaiBumonHaifugakuOutputHeaderData() {}
        resultDS.HaifugakuOutputMeisaiDs = New CZaiBumonHaifugakuOutputMeisaiData() {}
        resultDS.OutputDataFlg = False

        Return resultDS
    End Function


#Region "帳票表示順序データの取得"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]帳票表示順序データの取得
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="hyouKbn">表区分</param>
    ''' <returns>帳票表示順序データ</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetChohyoOrderExData(ByVal userContext As UserContextData, _
                                    ByVal hyouKbn As Integer) As VZaiChohyoOrderExData

        Dim chohyoOrderExDataAc As New VZaiChohyoOrderExDac
        Dim chohyoOrderExData As VZaiChohyoOrderExData
        Dim matchedRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow


        ' All order rows for report number ChohyoNumber are read for userContext.JimushoID and
        ' userContext.Komonsaki.NaibuID. The part of the statement is then chosen in memory by
        ' HyoKbn.
        chohyoOrderExData = chohyoOrderExDataAc.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, _
                                                           ChohyoNumber, Nothing, Nothing, 0)
        Dim lasttypeChohyoOrderExData As New VZaiChohyoOrderExData
        Dim copyRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim sql As String
        ' hyouKbn 0 keeps HyoKbn 3 and 4, and 1 keeps HyoKbn 5. CreateReportData passes only these
        ' two values.
        If hyouKbn = 0 Then
            sql = "(HyoKbn = 3 OR HyoKbn = 4)"
        ElseIf hyouKbn = 1 Then
            sql = "HyoKbn = 5"
        End If
        matchedRows = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(sql), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

        ' The matches are copied into a new set, so the sort and filter that follow only see rows
        ' of the chosen part.
        For count As Integer = 0 To matchedRows.Length - 1
            copyRow = lasttypeChohyoOrderExData.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
            copyRow = CopychohyoOrderExRow(copyRow, matchedRows(count))
            lasttypeChohyoOrderExData.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(copyRow)
        Next
        ' Sorting by GyoRenban first keeps order rows that share a GyoRenban next to each other.
        ' GetHaifugaku reads such a run as exCount, exCount + 1 and onward, and the detail builder
        ' skips past it by adding gyouKbn. The returned set must keep this order, or runs would
        ' split and lines would pick up wrong rows.
        chohyoOrderExData = lasttypeChohyoOrderExData
        '行連番かつカナ用コードでのソートをかける
        matchedRows = CType(chohyoOrderExData.V_ZaiChohyoOrderEx. _
                            Select("", "GyoRenban ASC, KamokuCodeChar ASC, GokeiCodeChar ASC"), _
                            VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        '最後に印字無しデータを取り除く
        Dim sorexdata As New VZaiChohyoOrderExData
        For count As Integer = 0 To matchedRows.Length - 1
            Dim addFlg As Boolean = True
            ' A row is dropped when HyoKbn is 1 or 2, when it is an account line (GyoKbn "0")
            ' whose KamokuShiyoKbn is not "1", or when it is a total line (GyoKbn "2") whose
            ' GokeiShiyoKbn is not "1". Rows with any other GyoKbn are kept.
            If matchedRows(count).HyoKbn = 1 OrElse matchedRows(count).HyoKbn = 2 Then
                addFlg = False
            ElseIf matchedRows(count).GyoKbn.Equals("0") Then
                If Not "1".Equals(matchedRows(count).KamokuShiyoKbn) Then
                    addFlg = False
                End If
            ElseIf matchedRows(count).GyoKbn.Equals("2") Then
                If Not "1".Equals(matchedRows(count).GokeiShiyoKbn) Then
                    addFlg = False
                End If
            End If
            If addFlg Then
                ' Rows are added in sorted order. Row indexes in the returned set therefore follow
                ' GyoRenban, then KamokuCodeChar, then GokeiCodeChar, and callers address rows by
                ' these indexes.
                copyRow = sorexdata.V_ZaiChohyoOrderEx.NewV_ZaiChohyoOrderExRow()
                copyRow = CopychohyoOrderExRow(copyRow, matchedRows(count))
                sorexdata.V_ZaiChohyoOrderEx.AddV_ZaiChohyoOrderExRow(copyRow)
            End If

        Next
        Return sorexdata

    End Function '帳票表示順序データの取得

    ''' <summary>
    ''' Copies every field value by position from copyMotoRow into copySakiRow and returns
    ''' copySakiRow. Both are of the same row type, so the columns line up. The row is not added to
    ''' any table here; callers add it themselves.
    ''' </summary>
    Private Function CopychohyoOrderExRow(ByVal copySakiRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal copyMotoRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        copySakiRow.ItemArray = copyMotoRow.ItemArray
        Return copySakiRow
    End Function

#End Region

#Region "部門配賦比例|金額出力するためのデータセット作成"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]部門配賦比例|金額出力するためのデータセット作成    
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <returns>部門別配賦額出力ヘッダデータ</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetHaifugakuOutputHeaderDs( _
           ByVal userContext As UserContextData, _
           ByVal tsukisu As Integer, ByVal kiKbn As Integer, ByVal kingakuTanni As Integer, _
           ByVal shutsuKingaku As Integer, _
           ByVal tsukisuData As CZaiTsukisuData, _
           ByVal bumonInfoData As ZaiBmKomonsakiBumonInfoData, _
           ByVal jigyoNendoData() As ZaiFw6JigyoNendoData, _
           ByVal outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow) _
                As CZaiBumonHaifugakuOutputHeaderData


        ' Builds one pair of header rows per page. The TitleKbn 1 row carries the month,
        ' fiscal-year and submission dates, unit, amount kind and up to six department codes and
        ' names. Its copy has TitleKbn 2 and the manufacturing-cost title.
        Dim headerData As New CZaiBumonHaifugakuOutputHeaderData
        Dim headerNewRow As CZaiBumonHaifugakuOutputHeaderData.C_ZaiBumonHaifugakuOutputHeaderRow
        Dim headerSubRow As CZaiBumonHaifugakuOutputHeaderData.C_ZaiBumonHaifugakuOutputHeaderRow
        Dim dateUtility As DateUtil
        Dim jeWareki As JapaneseEra
        Dim tukiSuRow() As CZaiTsukisuData.C_ZaiTsukisuRow

        '部門フィールドとデータをセットする
        Dim renban As Integer = 1   '連番
        ' haifukaunt is the 1-based column count within the current common-expense group. It
        ' restarts at 1 on each common-expense row, and any value whose Mod 6 is 1 opens a new
        ' page. renban starts at 1 and grows by one per new page, matching the detail builder's
        ' page numbers.
        Dim haifukaunt As Integer = 1
        Dim flg As Boolean = False

        Dim strOutputShosaiSeizogenkaHyodai As String

        '損益計算書部分の作成
        headerNewRow = headerData.C_ZaiBumonHaifugakuOutputHeader.NewC_ZaiBumonHaifugakuOutputHeaderRow

        For count As Integer = 0 To bumonInfoData.ZaiBmKomonsakiBumonInfo.Count - 1
            flg = False
            ' Example: K1 followed by A to G. K1 takes column 1 (haifukaunt 1), and A to E take
            ' columns 2 to 6 (2 to 6, with 6 Mod 6 = 0). F at 7 starts page 2 in column 1, and G
            ' takes column 2. The next common-expense row always starts a new page.
            If (bumonInfoData.ZaiBmKomonsakiBumonInfo(count).KyotsuhiBumon.Equals("1")) Then
                haifukaunt = 1
                flg = True
            End If
            If (bumonInfoData.ZaiBmKomonsakiBumonInfo(count).KyotsuhiBumon.Equals("0")) Then
                haifukaunt = haifukaunt + 1
                If haifukaunt Mod 6 = 1 Then
                    flg = True
                Else
                    flg = False

                End If
            End If
            ' count = 0 is excluded because the first page has nothing before it to close. Closing
            ' a page adds the filled TitleKbn 1 row first and then its TitleKbn 2 copy, keeping
            ' the pair order that the page compaction in CreateReportData walks.
            If flg AndAlso Not count = 0 Then
                renban = renban + 1
                '現在の行を一旦置いておき見出し行を新たに追加する
                headerData.C_ZaiBumonHaifugakuOutputHeader.AddC_ZaiBumonHaifugakuOutputHeaderRow(headerNewRow)
                headerSubRow = headerData.C_ZaiBumonHaifugakuOutputHeader.NewC_ZaiBumonHaifugakuOutputHeaderRow
                headerSubRow.ItemArray = headerNewRow.ItemArray
                headerSubRow.TitleKbn = 2 '資料にかかわらず見出し区分２は、製造原価報告書の見出しにする
                ' Half-width spaces (Chr(32)) and full-width spaces (ChrW(12288)) are removed from
                ' the manufacturing-cost title before it is used.
                strOutputShosaiSeizogenkaHyodai = outputStyleRow.ShosaiSeizogenkaHyodai.Replace(Chr(32), "")
                strOutputShosaiSeizogenkaHyodai = strOutputShosaiSeizogenkaHyodai.Replace(ChrW(12288), "")
                headerSubRow.ShoTitle = strOutputShosaiSeizogenkaHyodai
                headerData.C_ZaiBumonHaifugakuOutputHeader.AddC_ZaiBumonHaifugakuOutputHeaderRow(headerSubRow)
                '新しい行のインスタンスを作成
                headerNewRow = headerData.C_ZaiBumonHaifugakuOutputHeader.NewC_ZaiBumonHaifugakuOutputHeaderRow
            End If


            Select Case haifukaunt Mod 6
                Case 1
                    ' The page-level fields are set only in column 1. Every page starts in column
                    ' 1, because bumonInfoData starts with a common-expense row and a new page
                    ' opens exactly when haifukaunt Mod 6 is 1.
                    headerNewRow.Tsukisu = tsukisu
                    headerNewRow.Renban = renban
                    headerNewRow.TitleKbn = 1
                    headerNewRow.ShoTitle = "損益計算書"

                    dateUtility = New DateUtil()
                    ' When more than one fiscal-year row has this KiKbn, the last one wins. When
                    ' none does, the fiscal-year fields stay unset.
                    For counter As Integer = 0 To jigyoNendoData.Length - 1
                        If jigyoNendoData(counter).KiKbn = kiKbn Then
                            jeWareki = dateUtility.ToJapaneseEra(jigyoNendoData(counter).FromJigyoNendo)
                            headerNewRow.FromJigyoNendoGGG = jeWareki.Era
                            headerNewRow.FromJigyoNendoYY = jeWareki.Year
                            headerNewRow.FromJigyoNendoMM = jeWareki.Month
                            headerNewRow.FromJigyoNendoDD = jeWareki.Day
                            jeWareki = dateUtility.ToJapaneseEra(jigyoNendoData(counter).ToJigyoNendo)
                            headerNewRow.ToJigyoNendoGGG = jeWareki.Era
                            headerNewRow.ToJigyoNendoYY = jeWareki.Year
                            headerNewRow.ToJigyoNendoMM = jeWareki.Month
                            headerNewRow.ToJigyoNendoDD = jeWareki.Day
                        End If
                    Next

                    ' The month's row is matched on KiKbn, Tsukisu and YukoKbn = true. Only the
                    ' first match is used, and its KikanTo gives the era, year and month printed
                    ' as the submission date.
                    tukiSuRow = CType(tsukisuData.C_ZaiTsukisu.Select("KiKbn = " & kiKbn & " AND Tsukisu = " & tsukisu & " AND YukoKbn = true"), CZaiTsukisuData.C_ZaiTsukisuRow())
                    jeWareki = dateUtility.ToJapaneseEra(tukiSuRow(0).KikanTo)
                    headerNewRow.TeishutsuGengo = jeWareki.Era
                    headerNewRow.TeishutsuNen = jeWareki.Year
                    headerNewRow.TeishutsuTsuki = jeWareki.Month

                    ' kingakuTanni 0 prints 円 and 1 prints 千円, and other values leave Tanni unset.
                    ' The amounts themselves are scaled in GetHaifugaku, not here.
                    If (kingakuTanni = 0) Then
                        headerNewRow.Tanni = "円"
                    ElseIf (kingakuTanni = 1) Then
                        headerNewRow.Tanni = "千円"
                    End If

                    ' shutsuKingaku 1 labels the amounts 発生 and 2 labels them 累計. These are the
                    ' same two values that choose the balance column family in GetHaifugaku.
                    If (shutsuKingaku = 1) Then
                        headerNewRow.HaifuGakuKbn = "発生"
                    ElseIf (shutsuKingaku = 2) Then
                        headerNewRow.HaifuGakuKbn = "累計"

                    End If
                    headerNewRow.BumonCode1 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonCode
                    headerNewRow.BumonName1 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonName
                Case 2
                    headerNewRow.BumonCode2 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonCode
                    headerNewRow.BumonName2 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonName
                Case 3
                    headerNewRow.BumonCode3 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonCode
                    headerNewRow.BumonName3 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonName
                Case 4
                    headerNewRow.BumonCode4 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonCode
                    headerNewRow.BumonName4 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonName
                Case 5
                    headerNewRow.BumonCode5 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonCode
                    headerNewRow.BumonName5 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonName
                ' A haifukaunt Mod 6 of 0 is the sixth column (haifukaunt 6, 12 and so on).
                Case 0
                    headerNewRow.BumonCode6 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonCode
                    headerNewRow.BumonName6 = bumonInfoData.ZaiBmKomonsakiBumonInfo(count).BumonName
            End Select

        Next
        ' The last page is still open after the loop and is added here with its TitleKbn 2 copy.
        ' Since every addition is such a pair, the set always has an even row count, which the
        ' detail builder halves to get the page count.
        headerData.C_ZaiBumonHaifugakuOutputHeader.AddC_ZaiBumonHaifugakuOutputHeaderRow(headerNewRow)

        '現在の行を一旦置いておき見出し行を新たに追加する
        headerSubRow = headerData.C_ZaiBumonHaifugakuOutputHeader.NewC_ZaiBumonHaifugakuOutputHeaderRow
        headerSubRow.ItemArray = headerNewRow.ItemArray
        headerSubRow.TitleKbn = 2 '資料にかかわらず見出し区分２は、製造原価報告書の見出しにする
        strOutputShosaiSeizogenkaHyodai = outputStyleRow.ShosaiSeizogenkaHyodai.Replace(Chr(32), "")
        strOutputShosaiSeizogenkaHyodai = strOutputShosaiSeizogenkaHyodai.Replace(ChrW(12288), "")
        headerSubRow.ShoTitle = strOutputShosaiSeizogenkaHyodai
        headerData.C_ZaiBumonHaifugakuOutputHeader.AddC_ZaiBumonHaifugakuOutputHeaderRow(headerSubRow)

        '新しい行のインスタンスを作成
        headerNewRow = headerData.C_ZaiBumonHaifugakuOutputHeader.NewC_ZaiBumonHaifugakuOutputHeaderRow


        Return headerData

    End Function 'GetHaifugakuOutputHeaderDs
#End Region


#Region "部門配賦額出力及び明細データセット作成"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]部門配賦額出力及び明細データセット作成
    ''' </summary>
    ''' <returns>部門配賦額出力及び明細データセット</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetHaifugakuOutputMeisaiDs(ByVal userContext As UserContextData, _
                                                ByVal tsukisu As Integer, _
                                                ByVal kiKbn As Integer, _
                                                ByVal tanni As Integer, _
                                                ByVal kessanShiwake As Integer, _
                                                ByVal shutsuKingaku As Integer, _
                                                ByVal bumonNaibuHaiReituAll As ArrayList, _
                                                ByVal tsukisuData As CZaiTsukisuData, _
                                                ByVal bumonInfoData As ZaiBmKomonsakiBumonInfoData, _
                                                ByVal header As CZaiBumonHaifugakuOutputHeaderData, _
                                                ByVal chohyoOrderExDataForSoneki As VZaiChohyoOrderExData, _
                                                ByVal chohyoOrderExDataForSeizou As VZaiChohyoOrderExData, _
                                                ByVal bumonGokeiZandakaDataDs() As CZaiBumonGokeiZandakaData, _
                                                ByVal jigyoNendoData() As ZaiFw6JigyoNendoData, _
                                                ByVal outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow, _
                                                ByVal haifuKijunData As ZaiHaifuKijunData) _
                                                As CZaiBumonHaifugakuOutputMeisaiData

        ' Builds the detail rows for one month. For each page it makes one row per
        ' income-statement order line, then one per manufacturing-cost order line, each with up to
        ' six department amounts and rates. A row is only kept when its common-expense total is
        ' nonzero.
        Dim meisaiData As New CZaiBumonHaifugakuOutputMeisaiData
        Dim meisaiNewRow As CZaiBumonHaifugakuOutputMeisaiData.C_ZaiBumonHaifugakuOutputMeisaiRow
        Dim haifuritsuData As ZaiBumonHaifuritsuData
        ' Stored per-department allocation rates, read on each call. They are used only for
        ' account lines whose allocation basis is 1 (配賦率指定) and whose codes are not mixed.
        haifuritsuData = New ZaiBumonHaifuritsuDac().SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, CType(Nothing, SqlClient.SqlConnection), Nothing, 0)
        Dim rows() As ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow
        ' Pages are numbered from 1 to match the header Renban, and bumonNaibuhaireitu is
        ' indexed with pageNo - 1. The page loop runs up to half the header row count,
        ' because each page has two header rows; for example, 6 header rows give pages 1 to 3.
        Dim haifukauntOfRecord As Integer = 1
        'チューニング20090318 start
        Dim pageCount As Integer
        'チューニング20090318 end
        Dim bumonCount As Integer
        ' One list per page. Each entry is [department ID, position in the flat list], built by
        ' GetBumonArrayList with the same page split as the header rows.
        Dim bumonNaibuhaireitu() As ArrayList
        Dim hairituGokei As Decimal = 0

        ' Holds the common-expense total of the last column filled. All columns of a page belong
        ' to one group and GetHaifugaku reads that total from the group's common-expense
        ' department, so this is the page's total for the line. It decides whether the row is
        ' added.
        Dim hairituKyoutsuu As Decimal = 0
        Dim hairituFlg As String
        Dim bumonFrom As Integer
        Dim gyouKbn As Integer = 0
        Dim seizouExCount As Integer
        Dim sonekiExCount As Integer
        Dim kamokuName As String
        Dim kamokmei As String
        Dim exData As ArrayList
        Dim bumonHaiReituSyuukei As ArrayList
        Dim hairutsuGaku As Decimal

        '製造原価報告書用月別発生額データの取得
        'チューニング20090318 start
        pageCount = header.C_ZaiBumonHaifugakuOutputHeader.Count / 2
        'チューニング20090318 end
        bumonNaibuhaireitu = GetBumonArrayList(pageCount, bumonInfoData)


        '損益計算書データの作成
        hairituGokei = 0
        'チューニング20090318 start
        For pageNo As Integer = haifukauntOfRecord To pageCount
            'チューニング20090318 end
            '損益計算書データの作成
            'チューニング20090318 start
            For exCount As Integer = 0 To chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx.Count - 1
                'チューニング20090318 end
                minExCount = 0
                ' The three shared fields are reset before each line, so GetHaifugaku's calls for
                ' this line start with no chosen row and no mixed codes.
                hasFukusuGyou = False
                minKamokuCodeChar = String.Empty
                ' A new row per line. It is only added to the table further down, when the
                ' common-expense total is nonzero.
                meisaiNewRow = meisaiData.C_ZaiBumonHaifugakuOutputMeisai.NewC_ZaiBumonHaifugakuOutputMeisaiRow
                'チューニング20090318 start
                bumonCount = bumonNaibuhaireitu(pageNo - 1).Count
                'チューニング20090318 end

                hairituGokei = 0
                ' There is one GetHaifugaku call per department on the page. columnNo Mod 6 maps
                ' columnNo 1 to 6 onto columns 1 to 6, with 6 Mod 6 = 0 for column 6. bumonCount is
                ' at most six, because GetBumonArrayList starts a new page at six entries.
                For columnNo As Integer = 1 To bumonCount
                    Select Case columnNo Mod 6
                        Case 1
                            ' The page keys are set with column 1. Renban is the page number,
                            ' which CreateReportData matches against the header Renban together
                            ' with TitleKbn.
                            meisaiNewRow.Tsukisu = tsukisu
                            meisaiNewRow.Renban = pageNo
                            meisaiNewRow.TitleKbn = 1
                            ' exData holds four items: the department's amount, the common-expense
                            ' total, the number of extra order rows on this line, and the
                            ' common-expense department ID. The last two are read only from column
                            ' 1; they are the same for every column of the page.
                            exData = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(0), exCount, bumonInfoData, chohyoOrderExDataForSoneki, bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku1 = exData(0)
                            hairituGokei = meisaiNewRow.Kingaku1
                            hairituKyoutsuu = CType(exData(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu1 = 0
                            Else
                                ' The rate is a percentage of the common-expense total, passed to
                                ' Math.RoundDown with 2 places. An amount of 300 against a total
                                ' of 1200 gives 25.
                                meisaiNewRow.Haifuritsu1 = Math.RoundDown((meisaiNewRow.Kingaku1 / hairituKyoutsuu) * 100, 2)
                            End If

                            ' gyouKbn is the number of extra order rows sharing this GyoRenban.
                            ' bumonFrom is the common-expense department ID used later for the
                            ' allocation-basis lookup.
                            gyouKbn = CInt(exData(2))
                            bumonFrom = CInt(exData(3))
                        Case 2
                            ' Columns 2 to 6 repeat column 1 for the next entry on the page,
                            ' without setting the page keys, adding each amount to the running
                            ' sum.
                            exData = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(1), exCount, bumonInfoData, chohyoOrderExDataForSoneki, bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku2 = exData(0)
                            hairituGokei += meisaiNewRow.Kingaku2
                            hairituKyoutsuu = CType(exData(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu2 = 0
                            Else
                                meisaiNewRow.Haifuritsu2 = Math.RoundDown((meisaiNewRow.Kingaku2 / hairituKyoutsuu) * 100, 2)
                            End If
                        Case 3
                            exData = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(2), exCount, bumonInfoData, chohyoOrderExDataForSoneki, bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku3 = exData(0)
                            hairituGokei += meisaiNewRow.Kingaku3
                            hairituKyoutsuu = CType(exData(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu3 = 0
                            Else
                                meisaiNewRow.Haifuritsu3 = Math.RoundDown((meisaiNewRow.Kingaku3 / hairituKyoutsuu) * 100, 2)
                            End If
                        Case 4
                            exData = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(3), exCount, bumonInfoData, chohyoOrderExDataForSoneki, bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku4 = exData(0)
                            hairituGokei += meisaiNewRow.Kingaku4
                            hairituKyoutsuu = CType(exData(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu4 = 0
                            Else
                                meisaiNewRow.Haifuritsu4 = Math.RoundDown((meisaiNewRow.Kingaku4 / hairituKyoutsuu) * 100, 2)
                            End If
                        Case 5
                            exData = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(4), exCount, bumonInfoData, chohyoOrderExDataForSoneki, bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku5 = exData(0)
                            hairituGokei += meisaiNewRow.Kingaku5
                            hairituKyoutsuu = CType(exData(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu5 = 0
                            Else
                                meisaiNewRow.Haifuritsu5 = Math.RoundDown((meisaiNewRow.Kingaku5 / hairituKyoutsuu) * 100, 2)
                            End If
                        Case 0
                            exData = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(5), exCount, bumonInfoData, chohyoOrderExDataForSoneki, bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku6 = exData(0)

                            hairituGokei += meisaiNewRow.Kingaku6
                            hairituKyoutsuu = CType(exData(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu6 = 0
                            Else
                                meisaiNewRow.Haifuritsu6 = Math.RoundDown((meisaiNewRow.Kingaku6 / hairituKyoutsuu) * 100, 2)
                            End If
                    End Select

                Next columnNo
                ' The row that labels the line is minExCount when GetHaifugaku chose one, and
                ' otherwise the first row of the run.
                sonekiExCount = exCount
                If minExCount <> 0 Then
                    sonekiExCount = minExCount
                End If

                '行連番設定
                meisaiNewRow.GyoRenban = chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoRenban

                '科目コード設定
                If gyouKbn <> 0 Then
                    ' Case of a run of several order rows on an account line. Mixed codes with
                    ' CodeOutputKbn "0" print "****". Mixed codes with "1" print the
                    ' KamokuCodeChar of row minExCount. A single code prints that row's
                    ' KamokuCode. Runs of other line kinds print the chosen row's KamokuCode.
                    If chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("0") Then
                        If chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).CodeOutputKbn.Equals("0") AndAlso hasFukusuGyou Then
                            meisaiNewRow.KamokuCode = "****"
                        ElseIf chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).CodeOutputKbn.Equals("1") AndAlso hasFukusuGyou Then
                            meisaiNewRow.KamokuCode = chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(minExCount).KamokuCodeChar.ToString
                        ElseIf Not hasFukusuGyou Then
                            meisaiNewRow.KamokuCode = chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).KamokuCode.ToString
                        End If
                    Else
                        meisaiNewRow.KamokuCode = chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).KamokuCode.ToString
                    End If
                Else
                    ' Case of a one-row line. Account lines print their KamokuCode and total lines
                    ' (GyoKbn "2") print nothing. Any other GyoKbn leaves KamokuCode unset.
                    If chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(exCount).GyoKbn.Equals("0") Then
                        meisaiNewRow.KamokuCode = chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).KamokuCode.ToString
                    ElseIf chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("2") Then
                        meisaiNewRow.KamokuCode = ""
                    End If
                End If


                '科目名設定
                If chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).NameKbn.Equals("0") Then
                    ' NameKbn "0" uses the account or total display name with half-width and
                    ' full-width spaces removed. "1" uses ShiteiHyojiNameH as stored, and other
                    ' values leave the name unset.
                    If chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("0") Then
                        kamokuName = chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).KamokuHyojiName.Replace(Chr(32), "")
                        kamokuName = kamokuName.Replace(ChrW(12288), "")
                        meisaiNewRow.KamokuName = kamokuName
                    Else
                        kamokuName = chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GokeiHyojiName.Replace(Chr(32), "")
                        kamokuName = kamokuName.Replace(ChrW(12288), "")
                        meisaiNewRow.KamokuName = kamokuName
                    End If
                ElseIf chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).NameKbn.Equals("1") Then
                    meisaiNewRow.KamokuName = chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).ShiteiHyojiNameH
                End If

                '括弧記号出力区分判定
                If chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).NameKakkoKbn.Equals("0") Then
                    ' NameKakkoKbn "0" to "3" chooses no brackets, 【】, 〔〕 or （）. Other values
                    ' leave Kakko1 and Kakko2 unset.
                    meisaiNewRow.Kakko1 = ""
                    meisaiNewRow.Kakko2 = ""
                ElseIf chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).NameKakkoKbn.Equals("1") Then
                    meisaiNewRow.Kakko1 = "【"
                    meisaiNewRow.Kakko2 = "】"
                ElseIf chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).NameKakkoKbn.Equals("2") Then
                    meisaiNewRow.Kakko1 = "〔"
                    meisaiNewRow.Kakko2 = "〕"
                ElseIf chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).NameKakkoKbn.Equals("3") Then
                    meisaiNewRow.Kakko1 = "（"
                    meisaiNewRow.Kakko2 = "）"
                End If

                '配賦基準設定
                hairituFlg = "0"

                ' Only account lines look up an allocation basis, keyed on the group's
                ' common-expense department (bumonFrom) and the order row's InyoKamokuNaibuID.
                ' With no match the code stays "0" and prints 配賦しない. Codes 0 to 8 map to the
                ' printed labels, and any other code leaves HaifuKijunCode unset.
                If chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("0") Then
                    Dim haifuKijunRows As ZaiHaifuKijunData.M_ZaiHaifuKijunRow()
                    haifuKijunRows = CType(haifuKijunData.M_ZaiHaifuKijun.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1}", bumonFrom, chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).InyoKamokuNaibuID)), ZaiHaifuKijunData.M_ZaiHaifuKijunRow())
                    If haifuKijunRows.Length <> 0 Then
                        hairituFlg = haifuKijunRows(0).HaifuKijunCode
                    End If

                    Select Case CInt(hairituFlg)
                        Case 0
                            meisaiNewRow.HaifuKijunCode = "配賦しない"
                        Case 1   '配賦率指定
                            meisaiNewRow.HaifuKijunCode = "配賦率指定"
                        Case 2   '人数比率
                            meisaiNewRow.HaifuKijunCode = "人数比率"
                        Case 3   '面積比率
                            meisaiNewRow.HaifuKijunCode = "面積比率"
                        Case 4  '指定科目比率
                            meisaiNewRow.HaifuKijunCode = "指定科目比率"
                        Case 5   '売上高比率
                            meisaiNewRow.HaifuKijunCode = "売上高比率"
                        Case 6  '売上原価比率
                            meisaiNewRow.HaifuKijunCode = "売上原価比率"
                        Case 7  '製造原価比率
                            meisaiNewRow.HaifuKijunCode = "製造原価比率"
                        Case 8   '販管費比率
                            meisaiNewRow.HaifuKijunCode = "販管費比率"
                    End Select

                End If

                ' KasenKbn and AmikakeKbn both take the order row's KasenKbn. The pass at the end
                ' of the method may raise KasenKbn but never changes AmikakeKbn.
                meisaiNewRow.KasenKbn = CInt(chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(exCount).KasenKbn)
                meisaiNewRow.AmikakeKbn = CInt(chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(exCount).KasenKbn)
                ' Changing the For variable skips the rest of the run. With three order rows
                ' sharing a GyoRenban, gyouKbn is 2, so exCount moves on by 2 here and by 1 at
                ' Next, landing on the next GyoRenban.
                exCount = exCount + gyouKbn

                ' The row is added only when the page's common-expense total for the line is
                ' nonzero. Its fields can still be changed below, since the table holds this same
                ' row object.
                If hairituKyoutsuu <> 0 Then
                    meisaiData.C_ZaiBumonHaifugakuOutputMeisai.AddC_ZaiBumonHaifugakuOutputMeisaiRow(meisaiNewRow)
                End If

                '＊＊配賦率設定＊＊
                For columnNo As Integer = 1 To bumonCount
                    Select Case columnNo Mod 6
                        Case 1
                            ' Column 1 is only considered when its entry sits at position 0 of the
                            ' flat list, the very first department of all. On other pages column 1
                            ' keeps the computed rate.
                            If CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(1)) = 0 Then
                                Continue For
                            End If
                            If Not hasFukusuGyou AndAlso CInt(hairituFlg) = 1 AndAlso chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("0") Then
                                ' For column 1, the source and the destination of the lookup are
                                ' the same department ID.
                                rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                                If rows.Length() <> 0 Then
                                    meisaiNewRow.Haifuritsu1 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                                End If
                            End If
                        Case 2
                            ' Columns 2 to 6 go on only under the same three conditions. The
                            ' lookup uses the page's first entry as BumonNaibuID, the chosen row's
                            ' InyoKamokuNaibuID, and the column's entry as HaihusakiBumonNaibuID.
                            If hasFukusuGyou OrElse CInt(hairituFlg) <> 1 OrElse Not chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("0") Then
                                Continue For
                            End If
                            rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(1), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                            If rows.Length() <> 0 Then
                                meisaiNewRow.Haifuritsu2 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                            End If
                        Case 3
                            If hasFukusuGyou OrElse CInt(hairituFlg) <> 1 OrElse Not chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("0") Then
                                Continue For
                            End If
                            rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(2), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                            If rows.Length() <> 0 Then
                                meisaiNewRow.Haifuritsu3 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                            End If
                        Case 4
                            If hasFukusuGyou OrElse CInt(hairituFlg) <> 1 OrElse Not chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("0") Then
                                Continue For
                            End If
                            rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(3), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                            If rows.Length() <> 0 Then
                                meisaiNewRow.Haifuritsu4 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                            End If
                        Case 5
                            If hasFukusuGyou OrElse CInt(hairituFlg) <> 1 OrElse Not chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("0") Then
                                Continue For
                            End If
                            rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(4), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                            If rows.Length() <> 0 Then
                                meisaiNewRow.Haifuritsu5 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                            End If
                        Case 0

                            If Not hasFukusuGyou AndAlso CInt(hairituFlg) = 1 AndAlso chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).GyoKbn.Equals("0") Then
                                rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSoneki.V_ZaiChohyoOrderEx(sonekiExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(5), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                                If rows.Length() <> 0 Then
                                    meisaiNewRow.Haifuritsu6 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                                End If
                            End If
                    End Select
                Next
            Next exCount

            '製造原価データの作成
            'チューニング20090318 start
            For exCount As Integer = 0 To chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx.Count - 1
                'チューニング20090318 end
                minExCount = 0
                ' The manufacturing-cost lines for the same page follow its income-statement
                ' lines. They use the same resets, column layout and run skipping, with TitleKbn 2
                ' and the HyoKbn 5 order rows.
                hasFukusuGyou = False
                minKamokuCodeChar = String.Empty
                hairutsuGaku = 0
                meisaiNewRow = meisaiData.C_ZaiBumonHaifugakuOutputMeisai.NewC_ZaiBumonHaifugakuOutputMeisaiRow
                bumonCount = bumonNaibuhaireitu(pageNo - 1).Count


                For columnNo As Integer = 1 To bumonCount
                    Select Case columnNo Mod 6
                        Case 1
                            meisaiNewRow.Tsukisu = tsukisu
                            meisaiNewRow.Renban = pageNo
                            ' TitleKbn 2 pairs these rows with the header copy that carries the
                            ' manufacturing-cost title.
                            meisaiNewRow.TitleKbn = 2
                            ' Same four-item result as in the income-statement part, read from the
                            ' manufacturing-cost order rows.
                            bumonHaiReituSyuukei = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, _
                                                                bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(0), _
                                                                exCount, bumonInfoData, chohyoOrderExDataForSeizou, _
                                                                bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku1 = bumonHaiReituSyuukei(0)
                            hairutsuGaku = hairutsuGaku + meisaiNewRow.Kingaku1
                            hairituKyoutsuu = CType(bumonHaiReituSyuukei(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu1 = 0
                            Else
                                meisaiNewRow.Haifuritsu1 = Math.RoundDown((meisaiNewRow.Kingaku1 / hairituKyoutsuu) * 100, 2)
                            End If
                            gyouKbn = CInt(bumonHaiReituSyuukei(2))
                            bumonFrom = CInt(bumonHaiReituSyuukei(3))

                        Case 2
                            bumonHaiReituSyuukei = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, _
                                                                bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(1), _
                                                                exCount, bumonInfoData, chohyoOrderExDataForSeizou, _
                                                                bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku2 = bumonHaiReituSyuukei(0)
                            hairutsuGaku = hairutsuGaku + meisaiNewRow.Kingaku2
                            hairituKyoutsuu = CType(bumonHaiReituSyuukei(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu2 = 0
                            Else
                                meisaiNewRow.Haifuritsu2 = Math.RoundDown((meisaiNewRow.Kingaku2 / hairituKyoutsuu) * 100, 2)
                            End If
                        Case 3
                            bumonHaiReituSyuukei = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, _
                                                                bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(2), _
                                                                exCount, bumonInfoData, chohyoOrderExDataForSeizou, _
                                                                bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku3 = bumonHaiReituSyuukei(0)
                            hairutsuGaku = hairutsuGaku + meisaiNewRow.Kingaku3
                            hairituKyoutsuu = CType(bumonHaiReituSyuukei(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu3 = 0
                            Else
                                meisaiNewRow.Haifuritsu3 = Math.RoundDown((meisaiNewRow.Kingaku3 / hairituKyoutsuu) * 100, 2)
                            End If
                        Case 4
                            bumonHaiReituSyuukei = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, _
                                                                bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(3), _
                                                                exCount, bumonInfoData, chohyoOrderExDataForSeizou, _
                                                                bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku4 = bumonHaiReituSyuukei(0)
                            hairutsuGaku = hairutsuGaku + meisaiNewRow.Kingaku4
                            hairituKyoutsuu = CType(bumonHaiReituSyuukei(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu4 = 0
                            Else
                                meisaiNewRow.Haifuritsu4 = Math.RoundDown((meisaiNewRow.Kingaku4 / hairituKyoutsuu) * 100, 2)
                            End If
                        Case 5
                            bumonHaiReituSyuukei = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, _
                                                                bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(4), _
                                                                exCount, bumonInfoData, chohyoOrderExDataForSeizou, _
                                                                bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku5 = bumonHaiReituSyuukei(0)
                            hairutsuGaku = hairutsuGaku + meisaiNewRow.Kingaku5
                            hairituKyoutsuu = CType(bumonHaiReituSyuukei(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu5 = 0
                            Else
                                meisaiNewRow.Haifuritsu5 = Math.RoundDown((meisaiNewRow.Kingaku5 / hairituKyoutsuu) * 100, 2)
                            End If
                        Case 0
                            bumonHaiReituSyuukei = GetHaifugaku(tanni, kessanShiwake, shutsuKingaku, userContext, tsukisu, _
                                                                bumonNaibuHaiReituAll, bumonNaibuhaireitu(pageNo - 1)(5), _
                                                                exCount, bumonInfoData, chohyoOrderExDataForSeizou, _
                                                                bumonGokeiZandakaDataDs)
                            meisaiNewRow.Kingaku6 = bumonHaiReituSyuukei(0)
                            hairutsuGaku = hairutsuGaku + meisaiNewRow.Kingaku6
                            hairituKyoutsuu = CType(bumonHaiReituSyuukei(1), Decimal)
                            'ゼロ除算エラーが発生する場合ゼロを入れるように設定
                            If hairituKyoutsuu = 0 Then
                                meisaiNewRow.Haifuritsu6 = 0
                            Else
                                meisaiNewRow.Haifuritsu6 = Math.RoundDown((meisaiNewRow.Kingaku6 / hairituKyoutsuu) * 100, 2)
                            End If
                    End Select

                Next columnNo
                ' This picks the row the same way as sonekiExCount in the income-statement part.
                seizouExCount = exCount
                If minExCount <> 0 Then
                    seizouExCount = minExCount
                End If

                '行連番設定 
                meisaiNewRow.GyoRenban = chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoRenban

                '科目コード設定
                If gyouKbn <> 0 Then
                    If chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                        If chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).CodeOutputKbn.Equals("0") AndAlso hasFukusuGyou Then
                            meisaiNewRow.KamokuCode = "****"
                        ElseIf chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).CodeOutputKbn.Equals("1") AndAlso hasFukusuGyou Then
                            ' With mixed codes and CodeOutputKbn "1", this part prints the
                            ' KamokuCode of row minExCount, while the income-statement part prints
                            ' its KamokuCodeChar.
                            meisaiNewRow.KamokuCode = chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(minExCount).KamokuCode.ToString
                        ElseIf Not hasFukusuGyou Then
                            meisaiNewRow.KamokuCode = chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).KamokuCode.ToString
                        End If
                    Else
                        meisaiNewRow.KamokuCode = chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).KamokuCode.ToString
                    End If
                Else
                    If chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                        meisaiNewRow.KamokuCode = chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).KamokuCode.ToString
                    ElseIf chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("2") Then
                        meisaiNewRow.KamokuCode = ""
                    End If
                End If

                '科目名設定
                If chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).NameKbn.Equals("0") Then
                    If chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                        kamokmei = chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).KamokuHyojiName.Replace(Chr(32), "")
                        kamokmei = kamokmei.Replace(ChrW(12288), "")
                        meisaiNewRow.KamokuName = kamokmei
                    Else
                        kamokmei = chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GokeiHyojiName.Replace(Chr(32), "")
                        kamokmei = kamokmei.Replace(ChrW(12288), "")
                        meisaiNewRow.KamokuName = kamokmei
                    End If
                ElseIf chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).NameKbn.Equals("1") Then
                    meisaiNewRow.KamokuName = chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).ShiteiHyojiNameH
                End If

                '括弧記号設定
                If chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).NameKakkoKbn.Equals("0") Then
                    meisaiNewRow.Kakko1 = ""
                    meisaiNewRow.Kakko2 = ""
                ElseIf chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).NameKakkoKbn.Equals("1") Then
                    meisaiNewRow.Kakko1 = "【"
                    meisaiNewRow.Kakko2 = "】"
                ElseIf chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).NameKakkoKbn.Equals("2") Then
                    meisaiNewRow.Kakko1 = "〔"
                    meisaiNewRow.Kakko2 = "〕"
                ElseIf chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).NameKakkoKbn.Equals("3") Then
                    meisaiNewRow.Kakko1 = "（"
                    meisaiNewRow.Kakko2 = "）"
                End If

                '配賦基準設定
                hairituFlg = "0"

                ' Allocation-basis lookup and labels as in the income-statement part, against the
                ' chosen manufacturing-cost order row.
                If chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                    Dim haifuKijunRows As ZaiHaifuKijunData.M_ZaiHaifuKijunRow()
                    haifuKijunRows = CType(haifuKijunData.M_ZaiHaifuKijun.Select( _
                        String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1}", _
                                      bumonFrom, chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).InyoKamokuNaibuID)), ZaiHaifuKijunData.M_ZaiHaifuKijunRow())
                    If haifuKijunRows.Length <> 0 Then
                        hairituFlg = haifuKijunRows(0).HaifuKijunCode
                    End If
                    Select Case CInt(hairituFlg)
                        Case 0
                            meisaiNewRow.HaifuKijunCode = "配賦しない"
                        Case 1      '配賦率指定
                            meisaiNewRow.HaifuKijunCode = "配賦率指定"
                        Case 2      '人数比率
                            meisaiNewRow.HaifuKijunCode = "人数比率"
                        Case 3       '面積比率
                            meisaiNewRow.HaifuKijunCode = "面積比率"
                        Case 4       '指定科目比率
                            meisaiNewRow.HaifuKijunCode = "指定科目比率"
                        Case 5       '売上高比率
                            meisaiNewRow.HaifuKijunCode = "売上高比率"
                        Case 6       '売上原価比率
                            meisaiNewRow.HaifuKijunCode = "売上原価比率"
                        Case 7       '製造原価比率
                            meisaiNewRow.HaifuKijunCode = "製造原価比率"
                        Case 8       '販管費比率
                            meisaiNewRow.HaifuKijunCode = "販管費比率"

                    End Select
                End If

                ' Both flags here come from the chosen row seizouExCount, while the
                ' income-statement part reads them from the row at exCount.
                meisaiNewRow.KasenKbn = CInt(chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).KasenKbn)
                meisaiNewRow.AmikakeKbn = CInt(chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).KasenKbn)
                ' Skips the rest of the run as in the income-statement part. For example, gyouKbn
                ' 1 plus Next moves exCount on by 2.
                exCount = exCount + gyouKbn

                ' Kept only when the common-expense total for the line is nonzero, as above.
                If hairituKyoutsuu <> 0 Then
                    meisaiData.C_ZaiBumonHaifugakuOutputMeisai.AddC_ZaiBumonHaifugakuOutputMeisaiRow(meisaiNewRow)
                End If

                '＊＊配賦率設定＊＊
                For columnNo As Integer = 1 To bumonCount
                    Select Case columnNo Mod 6
                        Case 1
                            If CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(1)) = 0 Then
                                Continue For
                            End If
                            ' Stored-rate override as in the income-statement part, checked
                            ' against the manufacturing-cost order row seizouExCount.
                            If Not hasFukusuGyou AndAlso CInt(hairituFlg) = 1 AndAlso chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                                rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                                If rows.Length() <> 0 Then
                                    meisaiNewRow.Haifuritsu1 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                                End If
                            End If
                        Case 2
                            If hasFukusuGyou OrElse CInt(hairituFlg) <> 1 OrElse Not chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                                Continue For
                            End If
                            rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(1), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                            If rows.Length() <> 0 Then
                                meisaiNewRow.Haifuritsu2 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                            End If
                        Case 3
                            If hasFukusuGyou OrElse CInt(hairituFlg) <> 1 OrElse Not chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                                Continue For
                            End If
                            rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(2), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                            If rows.Length() <> 0 Then
                                meisaiNewRow.Haifuritsu3 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                            End If
                        Case 4
                            If hasFukusuGyou OrElse CInt(hairituFlg) <> 1 OrElse Not chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                                Continue For
                            End If
                            rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(3), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                            If rows.Length() <> 0 Then
                                meisaiNewRow.Haifuritsu4 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                            End If
                        Case 5
                            If hasFukusuGyou OrElse CInt(hairituFlg) <> 1 OrElse Not chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                                Continue For
                            End If
                            rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(4), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                            If rows.Length() <> 0 Then
                                meisaiNewRow.Haifuritsu5 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                            End If
                        Case 0
                            If Not hasFukusuGyou AndAlso CInt(hairituFlg) = 1 AndAlso chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).GyoKbn.Equals("0") Then
                                rows = CType(haifuritsuData.M_ZaiBumonHaifuritsu.Select(String.Format("BumonNaibuID = {0} AND KamokuNaibuID = {1} AND HaihusakiBumonNaibuID = {2}", CInt(CType(bumonNaibuhaireitu(pageNo - 1)(0), ArrayList)(0)), chohyoOrderExDataForSeizou.V_ZaiChohyoOrderEx(seizouExCount).InyoKamokuNaibuID, CInt(CType(bumonNaibuhaireitu(pageNo - 1)(5), ArrayList)(0)))), ZaiBumonHaifuritsuData.M_ZaiBumonHaifuritsuRow())
                                If rows.Length() <> 0 Then
                                    meisaiNewRow.Haifuritsu6 = Decimal.Multiply(rows(0).Haifuritsu, 100)
                                End If
                            End If
                    End Select
                Next
            Next exCount
        Next

        '罫線区分を次の行の罫線区分に合わせる
        Dim kamokuRenban As Integer
        ' A final pass over all rows of the month, in insertion order: page by page, income lines
        ' before manufacturing lines. A row's KasenKbn is raised to the next row's when that one
        ' is larger. Row i is compared before row i+1 changes, so raises do not cascade: 0, 2, 1
        ' becomes 2, 2, 1, and 0, 0, 3 becomes 0, 3, 3.
        For counter As Integer = 0 To meisaiData.C_ZaiBumonHaifugakuOutputMeisai.Count - 2
            kamokuRenban = meisaiData.C_ZaiBumonHaifugakuOutputMeisai(counter).KasenKbn
            If kamokuRenban < meisaiData.C_ZaiBumonHaifugakuOutputMeisai(counter + 1).KasenKbn Then
                meisaiData.C_ZaiBumonHaifugakuOutputMeisai(counter).KasenKbn = meisaiData.C_ZaiBumonHaifugakuOutputMeisai(counter + 1).KasenKbn
            End If

        Next

        '戻り値を返す
        Return meisaiData

    End Function 'GetHaifugakuOutputMeisaiDs
#End Region

#Region "総分類別部門配賦額記録項目ArrayList取得"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]製造原価報告書の改ページ判定ように製造原価のそれぞれの行が何個の配賦元部門を
    '''       含んでいるか判定するためのArrayList
    ''' </summary>
    ''' <returns>改ページ判定ような製造原価のそれぞれの行が何個の配賦元部門を含んでいるか判定するためのArrayList</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetBumonArrayList(ByVal renbanNo As Integer, ByVal bumonInfoData As ZaiBmKomonsakiBumonInfoData) As ArrayList()
        '=========================================================================================
        '  変数定義
        ' ----------------------------------------------------------------------------------------
        Dim bumonHaiReituSyuukeiArray() As ArrayList
        Dim bumonCodeIdList As ArrayList
        Dim cntr As Integer

        ' renbanNo is the page count taken from the header set, and one empty list is made per
        ' page. Entry item 1 is the flat-list position, which equals item 2 of the entries in
        ' bumonNaibuHaiReitu. GetHaifugaku matches on that position together with the ID.
        ReDim bumonHaiReituSyuukeiArray(renbanNo - 1)
        For count As Integer = 0 To renbanNo - 1
            bumonHaiReituSyuukeiArray(count) = New ArrayList
        Next
        ' cntr is the index of the page being filled.
        cntr = 0
        Dim hairetsuSakiCntr As Integer = 0

        For counter2 As Integer = 0 To bumonInfoData.ZaiBmKomonsakiBumonInfo.Count - 1
            '行カウンタが共通経費行の場合
            If bumonInfoData.ZaiBmKomonsakiBumonInfo(counter2).KyotsuhiBumon.Equals("1") Then
                ' A common-expense row is always added. When it follows another row, the break
                ' check of the previous row has already moved cntr to a new page.
                bumonCodeIdList = New ArrayList
                bumonCodeIdList.Add(bumonInfoData.ZaiBmKomonsakiBumonInfo(counter2).BumonNaibuID)
                bumonCodeIdList.Add(hairetsuSakiCntr)
                hairetsuSakiCntr = hairetsuSakiCntr + 1
                bumonHaiReituSyuukeiArray(cntr).Add(bumonCodeIdList)

            End If
            '行カウンタが非共通経費行の場合
            If bumonInfoData.ZaiBmKomonsakiBumonInfo(counter2).KyotsuhiBumon.Equals("0") Then
                ' The break check below starts a new page as soon as one holds six entries, so a
                ' page never holds six at this point and the department is always added.
                If bumonHaiReituSyuukeiArray(cntr).Count <= 6 Then
                    bumonCodeIdList = New ArrayList
                    bumonCodeIdList.Add(bumonInfoData.ZaiBmKomonsakiBumonInfo(counter2).BumonNaibuID)
                    bumonCodeIdList.Add(hairetsuSakiCntr)
                    hairetsuSakiCntr = hairetsuSakiCntr + 1
                    bumonHaiReituSyuukeiArray(cntr).Add(bumonCodeIdList)
                End If
            End If

            ' After each row except the last, a new page starts when the page is full or the next
            ' row is a common-expense department, the same split the header builder makes. With K1
            ' and A to G, page 1 holds K1 and A to E, and page 2 holds F and G.
            If counter2 < bumonInfoData.ZaiBmKomonsakiBumonInfo.Count - 1 Then
                If bumonHaiReituSyuukeiArray(cntr).Count = 6 OrElse bumonInfoData.ZaiBmKomonsakiBumonInfo(counter2 + 1).KyotsuhiBumon.Equals("1") Then
                    cntr = cntr + 1
                End If
            End If
        Next counter2
        Return bumonHaiReituSyuukeiArray

    End Function

#End Region

#Region "配賦額の出力を行う"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]配賦額の出力を行う
    ''' </summary>
    ''' <param name="tanni"></param>
    ''' <param name="kessanShiwake"></param>
    ''' <param name="shutsuKingaku"></param>
    ''' <param name="userContext"></param>
    ''' <param name="tsukisu"></param>
    ''' <param name="bumonNaibuHaiReitu"></param>
    ''' <param name="bumonNaibuIDArray"></param>
    ''' <param name="exCount"></param>
    ''' <param name="bumonInfoData"></param>
    ''' <param name="chohyoOrderExData"></param>
    ''' <param name="bumonKanjoGokeiZandakaData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetHaifugaku(ByVal tanni As Integer, _
                                  ByVal kessanShiwake As Integer, _
                                  ByVal shutsuKingaku As Integer, _
           ByVal userContext As UserContextData, _
           ByVal tsukisu As Integer, _
ByVal bumonNaibuHaiReitu As ArrayList, _
ByVal bumonNaibuIDArray As ArrayList, _
ByVal exCount As Integer, _
ByVal bumonInfoData As ZaiBmKomonsakiBumonInfoData, _
ByVal chohyoOrderExData As VZaiChohyoOrderExData, _
ByVal bumonKanjoGokeiZandakaData() As CZaiBumonGokeiZandakaData) As ArrayList


        ' Computes, for one order line and one department, four items: the department's amount,
        ' the common-expense total of its group, the number of extra order rows on the line, and
        ' the group's common-expense department ID. exCount must be the first row of its GyoRenban
        ' run, which the caller's skipping guarantees.
        Dim bumonKanjoGokeiZandakaRow() As CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim bumonNaibuHairei As ArrayList
        Dim bumonNaibuhaireituRenban As ArrayList
        Dim bumonCodeIdHairei As ArrayList
        Dim kyoutsuhiCodeIdHairei As ArrayList
        Dim chohyoOrderExDataRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim thisExCount As Integer
        ' ichiban lets only the first nonzero row of this call set the shared minimum, and only if
        ' no earlier call for the same line has set it already.
        Dim ichiban As Boolean = True
        Dim zandakaIndex As Integer = 0 'bumonKanjoGokeiZandakaDataの位置
        Dim hairituKyoutsuu As Decimal = 0
        Dim hairituKeisan As Decimal = 0
        Dim kyoutsuuGokei As Decimal = 0
        Dim gyou As Decimal = 0
        Dim haiKbn As String = Nothing
        Dim zanNaibuId As String = Nothing
        Dim isBumonFound As Boolean = False

        '対象行のFromToRangeDsデータを取得
        chohyoOrderExDataRow = CType(chohyoOrderExData.V_ZaiChohyoOrderEx. _
                              Select(String.Format(" GyoRenban = {0}", _
                                                                      chohyoOrderExData.V_ZaiChohyoOrderEx(exCount).GyoRenban)), _
                                                                      VZaiChohyoOrderExData. _
                                                                      V_ZaiChohyoOrderExRow())
        ' Number of order rows on this line. They are read as exCount to exCount + count - 1,
        ' which holds because the order set is sorted by GyoRenban. Three rows with GyoRenban 10
        ' give count 3.
        Dim count As Integer = chohyoOrderExDataRow.Length

        '対象部門の残高位置・配賦区分・共通経費部門IDを取得
        For haireiCount As Integer = 0 To bumonNaibuHaiReitu.Count - 1
            ' Finds the department's group by ID and flat-list position together, so an ID listed
            ' under two common-expense departments still resolves to the right group. zandakaIndex
            ' selects that group's balance set, haiKbn is "1" for a common-expense department, and
            ' zanNaibuId is the ID of the group's first entry.
            bumonNaibuHairei = CType(bumonNaibuHaiReitu(haireiCount), ArrayList)
            For codeCount As Integer = 0 To bumonNaibuHairei.Count - 1
                bumonCodeIdHairei = CType(bumonNaibuHairei(codeCount), ArrayList)
                If CInt(bumonNaibuIDArray(0)) = CInt(bumonCodeIdHairei(0)) AndAlso CInt(bumonNaibuIDArray(1)) = CInt(bumonCodeIdHairei(2)) Then
                    zandakaIndex = CInt(bumonCodeIdHairei(1))
                    haiKbn = CStr(bumonCodeIdHairei(3))
                    kyoutsuhiCodeIdHairei = CType(bumonNaibuHairei(0), ArrayList)
                    zanNaibuId = CStr(kyoutsuhiCodeIdHairei(0))
                    isBumonFound = True
                    Exit For
                End If
            Next
            If isBumonFound Then
                Exit For
            End If
        Next

        ' Total lines (GyoKbn "2") select balance rows with KamokuKbn "1", and all other lines
        ' select "0". GokeiNaibuID is compared with each order row's InyoKamokuNaibuID.
        Dim kamokuKbn As String = "0"
        If chohyoOrderExData.V_ZaiChohyoOrderEx(exCount).GyoKbn.Equals("2") Then
            kamokuKbn = "1"
        End If
        For gyoucount As Integer = 0 To count - 1
            thisExCount = exCount + gyoucount
            bumonKanjoGokeiZandakaRow = CType(bumonKanjoGokeiZandakaData(zandakaIndex).C_ZaiBumonGokeiZandaka.Select( _
                String.Format(" KamokuKbn = {0} AND BumonNaibuID = {1} AND GokeiNaibuID = {2}", _
                              kamokuKbn, CInt(bumonNaibuIDArray(0)), chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).InyoKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
            ' An order row with no matching balance row adds nothing, but it still passes through
            ' the zero check below.
            If Not Information.IsNothing(bumonKanjoGokeiZandakaRow) AndAlso 0 < bumonKanjoGokeiZandakaRow.Length Then

                ' A common-expense department reads its own balance columns, and an allocated
                ' department (haiKbn "0") reads the Haifu columns. The name is built from the
                ' amount kind, the month and the closing flag. For tsukisu 3, shutsuKingaku 1 and
                ' kessanShiwake 0, an allocated department reads HaifuHasseiGaku3KessanNashi. Any
                ' other parameter pair adds nothing.
                If haiKbn.Equals("1") Then

                    '共通経費部門の場合
                    If shutsuKingaku = 1 AndAlso kessanShiwake = 1 Then  '発生額 且つ 決算修正含む
                        ' Account rows whose KamokuTotalSeifuKbn is "M" are subtracted, so they
                        ' net against the other rows of the same line.
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HasseiGaku{0}", tsukisu))) * -1
                        Else
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HasseiGaku{0}", tsukisu)))
                        End If
                    End If
                    If shutsuKingaku = 1 AndAlso kessanShiwake = 0 Then  '発生額 且つ 決算修正なし
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu))) * -1
                        Else
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)))
                        End If
                    End If
                    If shutsuKingaku = 2 AndAlso kessanShiwake = 1 Then  '累計額 且つ 決算修正含む
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("Zandaka{0}", tsukisu))) * -1
                        Else
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("Zandaka{0}", tsukisu)))
                        End If
                    End If
                    If shutsuKingaku = 2 AndAlso kessanShiwake = 0 Then  '累計額 且つ 決算修正なし
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("Zandaka{0}KessanNashi", tsukisu))) * -1
                        Else
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("Zandaka{0}KessanNashi", tsukisu)))
                        End If
                    End If
                End If
                If haiKbn.Equals("0") Then
                    '配賦先部門の場合
                    If shutsuKingaku = 1 AndAlso kessanShiwake = 1 Then  '発生額 且つ 決算修正含む
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HaifuHasseiGaku{0}", tsukisu))) * -1
                        Else
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HaifuHasseiGaku{0}", tsukisu)))
                        End If
                    End If
                    If shutsuKingaku = 1 AndAlso kessanShiwake = 0 Then  '発生額 且つ 決算修正なし
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HaifuHasseiGaku{0}KessanNashi", tsukisu))) * -1
                        Else
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HaifuHasseiGaku{0}KessanNashi", tsukisu)))
                        End If
                    End If
                    If shutsuKingaku = 2 AndAlso kessanShiwake = 1 Then  '累計額 且つ 決算修正含む
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HaifuRuikeiGaku{0}", tsukisu))) * -1
                        Else
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HaifuRuikeiGaku{0}", tsukisu)))
                        End If
                    End If
                    If shutsuKingaku = 2 AndAlso kessanShiwake = 0 Then  '累計額 且つ 決算修正なし
                        If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HaifuRuikeiGaku{0}KessanNashi", tsukisu))) * -1
                        Else
                            hairituKyoutsuu += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HaifuRuikeiGaku{0}KessanNashi", tsukisu)))
                        End If
                    End If
                End If
            End If

            '金額0の場合最小コードチェック処理をしない
            If hairituKyoutsuu <> 0 Then
                ' The first nonzero row seen for the line, across all calls since the caller's
                ' reset, sets both minExCount and minKamokuCodeChar.
                If ichiban AndAlso minKamokuCodeChar.Length = 0 Then
                    minExCount = thisExCount
                    minKamokuCodeChar = chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuCodeChar
                    ichiban = False
                End If
                ' Any later nonzero row whose KamokuCodeChar differs from the first one marks the
                ' line as mixed.
                If Not minKamokuCodeChar.Equals(chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuCodeChar) Then
                    hasFukusuGyou = True
                End If
                ' A code that compares lower as a string moves minExCount. minKamokuCodeChar
                ' itself keeps the first code seen.
                If (chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuCodeChar < minKamokuCodeChar) Then
                    minExCount = thisExCount
                End If
            End If
            ' hairituKyoutsuu holds only this row's amount. It is added to hairituKeisan and then
            ' cleared, so the zero check above is made per row.
            hairituKeisan = hairituKeisan + hairituKyoutsuu
            hairituKyoutsuu = 0
        Next gyoucount

        '共通経費部門の金額を集計
        For gyoucount As Integer = 0 To count - 1
            thisExCount = exCount + gyoucount
            ' The common-expense total is read the same way, but for zanNaibuId and always from
            ' the common-expense columns (HasseiGaku or Zandaka), whatever haiKbn is. For the
            ' common-expense department itself both sums read the same columns, so its rate comes
            ' out at 100 whenever the total is nonzero.
            bumonKanjoGokeiZandakaRow = CType(bumonKanjoGokeiZandakaData(zandakaIndex).C_ZaiBumonGokeiZandaka.Select( _
              String.Format(" KamokuKbn = {0} AND BumonNaibuID = {1} AND GokeiNaibuID = {2}", _
                            kamokuKbn, zanNaibuId, chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).InyoKamokuNaibuID)), CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
            If Not Information.IsNothing(bumonKanjoGokeiZandakaRow) AndAlso 0 < bumonKanjoGokeiZandakaRow.Length Then


                If shutsuKingaku = 1 AndAlso kessanShiwake = 1 Then  '発生額 且つ 決算修正含む
                    If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                        kyoutsuuGokei += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HasseiGaku{0}", tsukisu))) * -1
                    Else
                        kyoutsuuGokei += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HasseiGaku{0}", tsukisu)))
                    End If
                End If
                If shutsuKingaku = 1 AndAlso kessanShiwake = 0 Then  '発生額 且つ 決算修正なし
                    If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                        kyoutsuuGokei += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu))) * -1
                    Else
                        kyoutsuuGokei += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("HasseiGaku{0}KessanNashi", tsukisu)))
                    End If
                End If
                If shutsuKingaku = 2 AndAlso kessanShiwake = 1 Then  '累計額 且つ 決算修正含む
                    If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                        kyoutsuuGokei += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("Zandaka{0}", tsukisu))) * -1
                    Else
                        kyoutsuuGokei += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("Zandaka{0}", tsukisu)))
                    End If
                End If
                If shutsuKingaku = 2 AndAlso kessanShiwake = 0 Then  '累計額 且つ 決算修正なし
                    If chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).KamokuTotalSeifuKbn.Equals("M") AndAlso chohyoOrderExData.V_ZaiChohyoOrderEx(thisExCount).GyoKbn.Equals("0") Then
                        kyoutsuuGokei += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("Zandaka{0}KessanNashi", tsukisu))) * -1
                    Else
                        kyoutsuuGokei += NullReplace.NDec(bumonKanjoGokeiZandakaRow(0).Item(String.Format("Zandaka{0}KessanNashi", tsukisu)))
                    End If
                End If
            End If
        Next gyoucount

        '単位指定がある場合の額変換
        If tanni = 1 Then
            ' tanni 1 scales both sums to thousands, passing them to Math.RoundDown with 0 places:
            ' 123456 becomes 123.456 before rounding. Both sums are scaled alike, so the
            ' common-expense department's own rate stays at 100.
            hairituKeisan = Math.RoundDown(hairituKeisan / 1000, 0)
            kyoutsuuGokei = Math.RoundDown(kyoutsuuGokei / 1000, 0)
        End If
        ' The sign comes from the SeifuKbn of the line's first order row: "M" negates both sums.
        If chohyoOrderExData.V_ZaiChohyoOrderEx(exCount).SeifuKbn.Equals("M") Then
            hairituKeisan = hairituKeisan * -1
            kyoutsuuGokei = kyoutsuuGokei * -1
        End If

        bumonNaibuhaireituRenban = New ArrayList
        bumonNaibuhaireituRenban.Add(hairituKeisan)
        bumonNaibuhaireituRenban.Add(kyoutsuuGokei)
        ' gyou is count - 1, or 0 for a one-row line. The caller adds it to exCount to skip the
        ' run.
        If 1 < count Then
            gyou = New Decimal(count - 1)
        End If
        bumonNaibuhaireituRenban.Add(gyou)
        ' zanNaibuId is returned as a string, and the caller converts it with CInt for bumonFrom.
        bumonNaibuhaireituRenban.Add(zanNaibuId)
        Return bumonNaibuhaireituRenban

    End Function 'GetHaifugaku
#End Region

#Region "部門内部IDから部門勘定別合計残高データを求める"
    ''' -----------------------------------------------------------------------------
    ''' <summary>
    ''' [概要]部門内部IDから部門勘定別合計残高データを求める
    ''' </summary>
    ''' <param name="bumonHaifuCalckanjouData">部門残高データ</param>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="bumonNaibuID">部門内部ID</param>
    ''' <returns>部門勘定別合計残高データ</returns>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    ''' -----------------------------------------------------------------------------
    Private Function GetBumonGokeiZandakaData(ByVal bumonHaifuCalckanjouData As CZaiBumonZandakaData, _
                                              ByVal userContext As UserContextData, _
                                              ByVal bumonNaibuID() As Integer) _
                                              As CZaiBumonGokeiZandakaData

        ' Turns account-level balance rows into the total-row shape, so they can share a
        ' CZaiBumonGokeiZandakaData with the rows from AddGokeiBumonZandakaInfo. The first table
        ' of the set passed in is changed in place. A second call on the same set would find no
        ' KamokuNaibuID column to rename.
        Dim bumonKanjoGokeiZandakaData As New CZaiBumonGokeiZandakaData

        With bumonHaifuCalckanjouData

            'フィールドデータを書き換え(科目->合計)
            .Tables(0).Columns("KamokuNaibuID").ColumnName = "GokeiNaibuID"

            ' Renaming puts the account ID in GokeiNaibuID, since ImportRow fills columns by name.
            ' The KamokuCode, KamokuCodeChar, KamokuHyojiName and KariKashiKbn columns are
            ' removed, and the Gokei code and name columns are added empty.
            .Tables(0).Columns.Remove("KamokuCode")
            .Tables(0).Columns.Remove("KamokuCodeChar")
            .Tables(0).Columns.Remove("KamokuHyojiName")
            .Tables(0).Columns.Remove("KariKashiKbn")

            .Tables(0).Columns.Add("GokeiCode")
            .Tables(0).Columns.Add("GokeiCodeChar")
            .Tables(0).Columns.Add("GokeiHyojiName")

            ' KamokuKbn is added as a plain column and set to "0" on every row. GetHaifugaku's
            ' KamokuKbn filter then treats them as rows for non-total lines.
            .Tables(0).Columns.Add("KamokuKbn")

            'データ移行
            For Each row As DataRow In .Tables(0).Rows
                row("KamokuKbn") = "0" 'カラム追加で入る値を設定
                ' ImportRow copies each row with its values, so the source rows stay in the set
                ' passed in.
                bumonKanjoGokeiZandakaData.C_ZaiBumonGokeiZandaka.ImportRow(row)
            Next

        End With

        Return bumonKanjoGokeiZandakaData

    End Function
#End Region


End Class
