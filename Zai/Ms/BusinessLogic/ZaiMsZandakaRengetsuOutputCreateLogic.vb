' Builds the two work tables behind the monthly balance report: one header row with the Komonsaki
' code and name, the Japanese-era year, the amount unit and one label per month, plus detail rows
' in the line order set by the report-control rows. CreateReportData does the whole job. It reads
' month information, control rows, account balances and total-account balances, walks the control
' rows table by table, and passes each line to SetKanjoZandakaMeisaiData or
' SetGokeiZandakaMeisaiData to copy amounts and labels. The header row has to be filled first,
' because both helpers and the merge code read its Tsuki columns to zero the months not in effect.
' Detail rows then get sign and unit adjustments, sub-account rows are added under their parent
' account line, and the result bundles both tables with the output style data.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

'------------------------------------------------------------------------------
'機能：残高月計出力名用帳票ワーク作成クラス
'------------------------------------------------------------------------------
Public Class ZaiMsZandakaRengetsuOutputCreateLogic
    Inherits BusinessLogicBase

#Region "定数定義"
    ''' <summary>
    ''' Compared with CodeOutputKbn of the first control row of a merged line. When they match and
    ''' two or more accounts were merged, the line's code is shown as "****" instead of one
    ''' account's code.
    ''' </summary>
    Const KanjoKamokuKbn As String = "0"    '勘定科目
    Const AutoName As String = "0"          '空白自動編集
    ''' <summary>
    ''' SeifuKbn value on a control row that makes CreateReportData negate every amount of that line
    ''' and of the sub-account rows added under it.
    ''' </summary>
    Const SeifuKbnM As String = "M"
    ''' <summary>
    ''' Multiplier used for the SeifuKbn "M" negation. Multiplying by -1 keeps zero at zero and
    ''' turns 4,000 into -4,000.
    ''' </summary>
    Const SeifuM As Integer = -1
#End Region

#Region "メソッド定義"
    '--------------------------------------------------------------------------
    '機能：残高月計出力名用帳票ワークデータセットを作成する
    '引数：UserContextデータ, 期区分, 科目単位
    '戻値：残高月計出力名用帳票ワークデータセット
    '--------------------------------------------------------------------------
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal kingakuTanni As Integer) As ZaiMsZandakaRengetsuOutputResultData
        'データセット定義
        Dim dsZandakaRengetsuHeader As New CZaiZandakaRengetsuHeaderData
        ' The header row is filled completely before it is added to its table. Both helper methods
        ' and the merge loop later read its TsukiN null flags through this same dr variable.
        Dim dr As CZaiZandakaRengetsuHeaderData.C_ZaiZandakaRengetsuHeaderRow
        dr = dsZandakaRengetsuHeader.C_ZaiZandakaRengetsuHeader.NewC_ZaiZandakaRengetsuHeaderRow

        ' Header identity comes from the logged-in context, not from the balance data, so it is
        ' set even when no detail row survives.
        dr.KomonsakiCode = userContext.Komonsaki.KomonsakiID
        dr.KomonsakiName = userContext.Komonsaki.Name

        '月数計算
        Dim TsukisuLogic As New ZaiFwTsukisuCalcLogic
        ' The month table returned here holds, per period and month number, the YukoKbn validity
        ' flag, SortNumber, Tsukisu, the Tsuki label and KikanFrom. All later month handling reads
        ' from it.
        Dim tsukiInfoData As CZaiTsukisuData = TsukisuLogic.GetTsukiInfo(userContext, kiKbn)
        ' kiKbn is an Integer, so it is concatenated into the DataTable filter unquoted.
        Dim select1 As String = "YukoKbn = True AND kiKbn = " & kiKbn
        ' Sorting by SortNumber makes element 0 the first valid month of the period. If no month
        ' is valid the array is empty and the index on the next statement throws
        ' IndexOutOfRangeException.
        Dim yukoTsukiRows() As DataRow = tsukiInfoData.C_ZaiTsukisu.Select(select1, "SortNumber ASC")

        '会計年度・期
        Dim du As New DateUtil()
        ' Only the first valid month's KikanFrom decides the era and year printed, so a period
        ' that crosses an era change is labelled by its starting month.
        Dim jpDate As JapaneseEra = du.ToJapaneseEra(CDate(yukoTsukiRows(0).Item("KikanFrom")))

        ' Year and era are stored separately so the report can print them in their own fields.
        dr.Nen = jpDate.Year
        dr.Gengo = jpDate.Era

        '単位
        If kingakuTanni.Equals(0) Then
            ' Only 0 gives the yen label. Any other value gives the thousand-yen label, while the
            ' division of amounts further down runs only when kingakuTanni is exactly 1.
            dr.Tanni = "円"
        Else
            dr.Tanni = "千円"
        End If

        Dim DateSelect As String = "kiKbn = " & kiKbn
        ' Every month row of the period is read here, valid or not, so that each TsukiN column
        ' that has a month row is assigned either a label or DBNull.
        Dim TsukiRows() As DataRow = tsukiInfoData.C_ZaiTsukisu.Select(DateSelect, "Tsukisu ASC")

        '月数より月名を設定
        For i As Integer = 0 To TsukiRows.Length - 1
            ' Tsukisu picks the header column. For example, an invalid row with Tsukisu 7 sets
            ' Tsuki7 to DBNull, which later makes IsTsuki7Null true, forces Zandaka7 to zero in
            ' both helpers and skips month 7 in the merge. Tsukisu must name an existing column,
            ' up to Tsuki13, or DataRow.Item throws ArgumentException.
            If Not CBool(TsukiRows(i).Item("YukoKbn")) Then
                Dim TsukiColumn As String = "Tsuki" & CStr(TsukiRows(i).Item("Tsukisu"))
                dr.Item(TsukiColumn) = DBNull.Value
            Else
                Dim TsukiColumn As String = "Tsuki" & CStr(TsukiRows(i).Item("Tsukisu"))
                dr.Item(TsukiColumn) = TsukiRows(i).Item("Tsuki")
            End If
        Next i

        ' The single header row is added only after all month columns are set. Exactly one header
        ' row is produced per call.
        dsZandakaRengetsuHeader.C_ZaiZandakaRengetsuHeader.AddC_ZaiZandakaRengetsuHeaderRow(dr)

        'データセット定義
        Dim dsRengetsuMeisai As New CZaiZandakaRengetsuMeisaiData
        '帳票制御カスタマイズテーブルデータセット
        Dim dsOrder As VZaiChohyoOrderExData
        Dim cOrderDac As New ZaiFw2VChohyoOrderExDac
        ' Control rows are fetched once for the whole report and then filtered in memory for each
        ' table and line number.
        dsOrder = CType(cOrderDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, 1, Nothing, Nothing, 0), VZaiChohyoOrderExData)

        '科目残高テーブルデータセット
        Dim dsKamokuZandaka As New CZaiKamokuZandakaData
        ' The balance table holds account-level rows, whose HojoNaibuID is null, and sub-account
        ' rows, whose HojoNaibuID is set. Both lookups below depend on that split. The empty
        ' dataset created just above is replaced by the returned one.
        Dim cZandakaLogic As New ZaiFw2ZandakaLogic
        ' 科目残高情報の作成
        ' 一覧表出力チェック時には補助有の摘要・年月データは除く
        dsKamokuZandaka = cZandakaLogic.CreateKanjoAndHojoZandakaTableEx(userContext, kiKbn)

        Dim drGokeiKamokuWk As CZaiGokeiKamokuZandakaData
        '合計科目残高ワーク作成
        drGokeiKamokuWk = New CZaiGokeiKamokuZandakaData
        ' Total-account balances, looked up later by GokeiNaibuID. The empty object created just
        ' above is discarded by this assignment.
        drGokeiKamokuWk = cZandakaLogic.GetGokeiKamokuZandakaInfo(userContext, kiKbn)

        ' Tables are emitted in the order 1, 2, 3 with 4, then 5. The j = 3 filter already takes
        ' HyoKbn 3 and 4 together, so j = 4 is skipped to avoid emitting the same lines twice.
        For j As Integer = 1 To 5
            If Not j = 4 Then  ' 作成しない
                Dim Select02 As String = Nothing
                Dim selectOrder As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow() = Nothing
                '科目出力区分が1（出力する。）の勘定科目又は合計科目の帳票制御データを取得
                If j = 3 Then
                    ' Same control-row condition as in the other branch, widened to cover two
                    ' HyoKbn values in one pass.
                    Select02 = "(HyoKbn = " & 3 & "OR HyoKbn = " & 4 & ") AND ((GyoKbn = '0' And KamokuShiyoKbn = '1') OR (GyoKbn = '2' And GokeiShiyoKbn = '1'))"
                Else
                    ' Keeps only control rows flagged for output: account lines (GyoKbn '0') whose
                    ' KamokuShiyoKbn is '1', and total lines (GyoKbn '2') whose GokeiShiyoKbn is
                    ' '1'.
                    Select02 = "HyoKbn = " & j & " AND ((GyoKbn = '0' And KamokuShiyoKbn = '1') OR (GyoKbn = '2' And GokeiShiyoKbn = '1'))"
                End If
                ' GyoRenban is the first sort key, so control rows sharing a line number sit next
                ' to each other. The Cnt skip after a merged group relies on this.
                selectOrder = CType(dsOrder.V_ZaiChohyoOrderEx.Select(Select02, "GyoRenban ASC,KamokuCodeChar ASC,GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                If 1 <= selectOrder.Length Then
                    ' Cnt is changed inside the loop after a multi-row group, so not every index
                    ' is visited.
                    For Cnt As Integer = 0 To selectOrder.Length - 1
                        Dim selectRowsList() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = Nothing
                        ' Re-queries with the current line number added, which collects every
                        ' output row that shares this GyoRenban. The row at selectOrder(Cnt)
                        ' always matches its own filter, so the result normally has at least one
                        ' element.
                        selectRowsList = CType(dsOrder.V_ZaiChohyoOrderEx.Select(Select02 & " AND GyoRenban = " & selectOrder(Cnt).GyoRenban, "GyoRenban ASC,KamokuCodeChar ASC, GokeiCodeChar ASC"), VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                        ' Starts as Nothing on each pass and is reassigned by whichever branch
                        ' below builds the line.
                        Dim drMeisai As CZaiZandakaRengetsuMeisaiData.C_ZaiZandakaRengetsuMeisaiRow = Nothing

                        ' A single control row means the line shows one account or one total, with
                        ' no merging.
                        If selectRowsList.Length = 1 Then '行データが１件

                            ' GyoKbn '0' is an account line. Under the filter the only other value
                            ' that reaches the Else branch is '2', a total line.
                            If selectRowsList(0).GyoKbn = "0" Then   '行区分が”0”（勘定科目）の場合

                                ' Looks up the account-level balance (HojoNaibuID null) by the
                                ' control row's InyoKamokuNaibuID. drOrder(0) below assumes a
                                ' match; an empty result throws IndexOutOfRangeException.
                                Dim selectKanjo As String = "(KamokuNaibuID = " & selectRowsList(0).InyoKamokuNaibuID & ") AND (HojoNaibuID IS NULL)"

                                Dim drOrder() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                                drOrder = CType(dsKamokuZandaka.C_ZaiKamokuZandaka.Select(selectKanjo), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                                '明細行追加
                                drMeisai = dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.NewC_ZaiZandakaRengetsuMeisaiRow
                                ' hojoFlg False keeps InyoKamokuNaibuID on the detail row. That is
                                ' the value that later pulls this account's sub-account rows in
                                ' under it.
                                drMeisai = SetKanjoZandakaMeisaiData(userContext, dr, drMeisai, selectRowsList(0), drOrder(0), False)

                            Else
                                ' Total lines use InyoKamokuNaibuID as the GokeiNaibuID key.
                                ' drOrderGokei(0) below assumes one match exists.
                                Dim selectGokei As String = "GokeiNaibuID = " & selectRowsList(0).InyoKamokuNaibuID
                                Dim drOrderGokei() As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
                                drOrderGokei = CType(drGokeiKamokuWk.C_ZaiGokeiKamokuZandaka.Select(selectGokei), CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                                '明細行追加
                                drMeisai = dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.NewC_ZaiZandakaRengetsuMeisaiRow

                                ' The total helper always clears InyoKamokuNaibuID, so a total
                                ' line never gets sub-account rows.
                                drMeisai = SetGokeiZandakaMeisaiData(userContext, dr, drMeisai, selectRowsList(0), drOrderGokei(0))
                            End If
                        ElseIf 2 <= selectRowsList.Length Then
                            ' Counts control rows in this group that found a non-zero account
                            ' balance. The first one builds the row through the helper and later
                            ' ones are added or subtracted into it.
                            Dim intHojo As Integer = 0 '最終補助引いた件数
                            '明細行追加
                            drMeisai = dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.NewC_ZaiZandakaRengetsuMeisaiRow
                            Dim i As Integer
                            ' Only account control rows (GyoKbn '0') contribute to a merged line.
                            ' Total rows sharing the line number are not read here.
                            For i = 0 To selectRowsList.Length - 1
                                If selectRowsList(i).GyoKbn = "0" Then   '行区分が”0”（勘定科目）の場合
                                    Dim selectKanjoZandaka As String = Nothing
                                    ' Only balances with at least one non-zero amount qualify. An
                                    ' all-zero account therefore never becomes the base row and
                                    ' never raises intHojo.
                                    selectKanjoZandaka = "KamokuNaibuID = " & selectRowsList(i).InyoKamokuNaibuID & " AND (HojoNaibuID IS NULL)  AND (KishuZandaka <> 0 OR Zandaka1 <> 0 OR Zandaka2 <> 0 OR Zandaka3 <> 0 OR Zandaka4 <> 0 OR Zandaka5 <> 0 OR Zandaka6 <> 0 OR Zandaka7 <> 0 OR Zandaka8 <> 0 OR Zandaka9 <> 0 OR Zandaka10 <> 0 OR Zandaka11 <> 0 OR Zandaka12 <> 0 OR Zandaka13 <> 0)"
                                    Dim drOrder() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                                    drOrder = CType(dsKamokuZandaka.C_ZaiKamokuZandaka.Select(selectKanjoZandaka), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                                    If 1 <= drOrder.Length Then
                                        ' The first contributing account goes through
                                        ' SetKanjoZandakaMeisaiData. This copies its amounts,
                                        ' applies its own KamokuTotalSeifuKbn flip, and takes the
                                        ' line's labels, code and InyoKamokuNaibuID from this
                                        ' control row.
                                        If intHojo = 0 Then
                                            drMeisai = SetKanjoZandakaMeisaiData(userContext, dr, drMeisai, selectRowsList(i), drOrder(0), False)
                                        Else
                                            ' KamokuTotalSeifuKbn "P" adds the account; any other
                                            ' value subtracts it. For example, a base Zandaka1 of
                                            ' 500, a "P" account with 200 and an "M" account with
                                            ' 100 give 500 + 200 - 100 = 600.
                                            If selectRowsList(i).KamokuTotalSeifuKbn.Equals("P") Then
                                                drMeisai.KishuZandaka = drMeisai.KishuZandaka + drOrder(0).KishuZandaka
                                                ' Months whose header TsukiN is null are skipped, so
                                                ' they keep the zero the helper put in for the base
                                                ' row. Month 13 feeds KessanZandaka.
                                                If Not dr.IsTsuki1Null() Then drMeisai.Zandaka1 = drMeisai.Zandaka1 + drOrder(0).Zandaka1
                                                If Not dr.IsTsuki2Null() Then drMeisai.Zandaka2 = drMeisai.Zandaka2 + drOrder(0).Zandaka2
                                                If Not dr.IsTsuki3Null() Then drMeisai.Zandaka3 = drMeisai.Zandaka3 + drOrder(0).Zandaka3
                                                If Not dr.IsTsuki4Null() Then drMeisai.Zandaka4 = drMeisai.Zandaka4 + drOrder(0).Zandaka4
                                                If Not dr.IsTsuki5Null() Then drMeisai.Zandaka5 = drMeisai.Zandaka5 + drOrder(0).Zandaka5
                                                If Not dr.IsTsuki6Null() Then drMeisai.Zandaka6 = drMeisai.Zandaka6 + drOrder(0).Zandaka6
                                                If Not dr.IsTsuki7Null() Then drMeisai.Zandaka7 = drMeisai.Zandaka7 + drOrder(0).Zandaka7
                                                If Not dr.IsTsuki8Null() Then drMeisai.Zandaka8 = drMeisai.Zandaka8 + drOrder(0).Zandaka8
                                                If Not dr.IsTsuki9Null() Then drMeisai.Zandaka9 = drMeisai.Zandaka9 + drOrder(0).Zandaka9
                                                If Not dr.IsTsuki10Null() Then drMeisai.Zandaka10 = drMeisai.Zandaka10 + drOrder(0).Zandaka10
                                                If Not dr.IsTsuki11Null() Then drMeisai.Zandaka11 = drMeisai.Zandaka11 + drOrder(0).Zandaka11
                                                If Not dr.IsTsuki12Null() Then drMeisai.Zandaka12 = drMeisai.Zandaka12 + drOrder(0).Zandaka12
                                                If Not dr.IsTsuki13Null() Then drMeisai.KessanZandaka = drMeisai.KessanZandaka + drOrder(0).Zandaka13
                                            Else
                                                ' Subtracting branch: each amount is negated before
                                                ' it is added, with the same month skipping as the
                                                ' adding branch.
                                                drMeisai.KishuZandaka = drMeisai.KishuZandaka + (drOrder(0).KishuZandaka * -1)
                                                If Not dr.IsTsuki1Null() Then drMeisai.Zandaka1 = drMeisai.Zandaka1 + (drOrder(0).Zandaka1 * -1)
                                                If Not dr.IsTsuki2Null() Then drMeisai.Zandaka2 = drMeisai.Zandaka2 + (drOrder(0).Zandaka2 * -1)
                                                If Not dr.IsTsuki3Null() Then drMeisai.Zandaka3 = drMeisai.Zandaka3 + (drOrder(0).Zandaka3 * -1)
                                                If Not dr.IsTsuki4Null() Then drMeisai.Zandaka4 = drMeisai.Zandaka4 + (drOrder(0).Zandaka4 * -1)
                                                If Not dr.IsTsuki5Null() Then drMeisai.Zandaka5 = drMeisai.Zandaka5 + (drOrder(0).Zandaka5 * -1)
                                                If Not dr.IsTsuki6Null() Then drMeisai.Zandaka6 = drMeisai.Zandaka6 + (drOrder(0).Zandaka6 * -1)
                                                If Not dr.IsTsuki7Null() Then drMeisai.Zandaka7 = drMeisai.Zandaka7 + (drOrder(0).Zandaka7 * -1)
                                                If Not dr.IsTsuki8Null() Then drMeisai.Zandaka8 = drMeisai.Zandaka8 + (drOrder(0).Zandaka8 * -1)
                                                If Not dr.IsTsuki9Null() Then drMeisai.Zandaka9 = drMeisai.Zandaka9 + (drOrder(0).Zandaka9 * -1)
                                                If Not dr.IsTsuki10Null() Then drMeisai.Zandaka10 = drMeisai.Zandaka10 + (drOrder(0).Zandaka10 * -1)
                                                If Not dr.IsTsuki11Null() Then drMeisai.Zandaka11 = drMeisai.Zandaka11 + (drOrder(0).Zandaka11 * -1)
                                                If Not dr.IsTsuki12Null() Then drMeisai.Zandaka12 = drMeisai.Zandaka12 + (drOrder(0).Zandaka12 * -1)
                                                If Not dr.IsTsuki13Null() Then drMeisai.KessanZandaka = drMeisai.KessanZandaka + (drOrder(0).Zandaka13 * -1)
                                            End If
                                        End If
                                        ' Counted only when a non-zero balance was found, so
                                        ' intHojo can stay below the number of rows in the group.
                                        intHojo += 1
                                    End If
                                End If
                            Next
                            ' With two or more merged accounts the line no longer stands for one
                            ' account. Its InyoKamokuNaibuID is cleared so no sub-account rows
                            ' follow it. With only one contributor, the row keeps that account's
                            ' code and sub-account rows.
                            If 2 <= intHojo Then
                                If selectRowsList(0).CodeOutputKbn.Equals(KanjoKamokuKbn) Then
                                    ' Only when CodeOutputKbn equals KanjoKamokuKbn is the code
                                    ' masked. Otherwise the base account's code stays.
                                    drMeisai.KamokuCode = "****"
                                End If

                                '項目内部IDにnull値を入れる
                                drMeisai.SetInyoKamokuNaibuIDNull()
                            End If
                            ' After the inner loop i equals the group size, so the whole group is
                            ' consumed. Example: a group of 3 found at Cnt = 4 gives Cnt = 4 + 3 -
                            ' 1 = 6, and Next moves to 7, the first row after the group.
                            Cnt = Cnt + i - 1
                        End If

                        ' A line whose amounts are all zero is dropped before it is added.
                        ' Continue For also skips its sub-account block, so an empty parent hides
                        ' its sub-accounts. The Cnt skip above has already been applied at this
                        ' point.
                        If drMeisai.KishuZandaka = 0 AndAlso drMeisai.Zandaka1 = 0 AndAlso drMeisai.Zandaka2 = 0 AndAlso drMeisai.Zandaka3 = 0 _
                        AndAlso drMeisai.Zandaka4 = 0 AndAlso drMeisai.Zandaka5 = 0 AndAlso drMeisai.Zandaka6 = 0 _
                        AndAlso drMeisai.Zandaka7 = 0 AndAlso drMeisai.Zandaka8 = 0 AndAlso drMeisai.Zandaka9 = 0 _
                        AndAlso drMeisai.Zandaka10 = 0 AndAlso drMeisai.Zandaka11 = 0 AndAlso drMeisai.Zandaka12 = 0 _
                        AndAlso drMeisai.KessanZandaka = 0 Then
                            Continue For
                        End If

                        ' Sign and unit adjustments happen on the row before it is added to the
                        ' detail table.
                        If drMeisai IsNot Nothing Then
                            '正負区分が”M”の場合
                            If selectRowsList(0).SeifuKbn.Equals(SeifuKbnM) Then
                                ' Uses SeifuKbn of the line's first control row and is applied on
                                ' top of any flip done inside the helpers. For example, Zandaka3
                                ' of -4,000 becomes 4,000.
                                drMeisai.KishuZandaka = drMeisai.KishuZandaka * SeifuM
                                drMeisai.Zandaka1 = drMeisai.Zandaka1 * SeifuM
                                drMeisai.Zandaka2 = drMeisai.Zandaka2 * SeifuM
                                drMeisai.Zandaka3 = drMeisai.Zandaka3 * SeifuM
                                drMeisai.Zandaka4 = drMeisai.Zandaka4 * SeifuM
                                drMeisai.Zandaka5 = drMeisai.Zandaka5 * SeifuM
                                drMeisai.Zandaka6 = drMeisai.Zandaka6 * SeifuM
                                drMeisai.Zandaka7 = drMeisai.Zandaka7 * SeifuM
                                drMeisai.Zandaka8 = drMeisai.Zandaka8 * SeifuM
                                drMeisai.Zandaka9 = drMeisai.Zandaka9 * SeifuM
                                drMeisai.Zandaka10 = drMeisai.Zandaka10 * SeifuM
                                drMeisai.Zandaka11 = drMeisai.Zandaka11 * SeifuM
                                drMeisai.Zandaka12 = drMeisai.Zandaka12 * SeifuM
                                drMeisai.KessanZandaka = drMeisai.KessanZandaka * SeifuM
                            End If

                            '単位が千円の場合
                            If kingakuTanni.Equals(1) Then
                                ' Thousand-yen conversion happens after the sign flip, so the
                                ' value divided already has its final sign. Only kingakuTanni 1
                                ' triggers it.
                                With drMeisai
                                    '期首残高がnullの場合、0円を入れる
                                    If .IsKishuZandakaNull OrElse .KishuZandaka = 0 Then
                                        ' OrElse checks the null flag before the typed amount is
                                        ' read, so a null amount becomes 0 instead of throwing on
                                        ' access.
                                        .KishuZandaka = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .KishuZandaka = Math.RoundDown(CType(.KishuZandaka / 1000, Decimal), 0)
                                    End If
                                    '月度残高1がnullの場合、0円を入れる
                                    If .IsZandaka1Null OrElse .Zandaka1 = 0 Then
                                        ' Each amount is divided by 1000 as a Decimal before
                                        ' rounding to zero decimal places. For example, 1,234,567
                                        ' yen becomes 1,234.567 going into RoundDown.
                                        .Zandaka1 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka1 = Math.RoundDown(CType(.Zandaka1 / 1000, Decimal), 0)
                                    End If
                                    '月度残高2がnullの場合、0円を入れる
                                    If .IsZandaka2Null OrElse .Zandaka2 = 0 Then
                                        .Zandaka2 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka2 = Math.RoundDown(CType(.Zandaka2 / 1000, Decimal), 0)
                                    End If
                                    '月度残高3がnullの場合、0円を入れる
                                    If .IsZandaka3Null OrElse .Zandaka3 = 0 Then
                                        .Zandaka3 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka3 = Math.RoundDown(CType(.Zandaka3 / 1000, Decimal), 0)
                                    End If
                                    '月度残高4がnullの場合、0円を入れる
                                    If .IsZandaka4Null OrElse .Zandaka4 = 0 Then
                                        .Zandaka4 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka4 = Math.RoundDown(CType(.Zandaka4 / 1000, Decimal), 0)
                                    End If
                                    '月度残高5がnullの場合、0円を入れる
                                    If .IsZandaka5Null OrElse .Zandaka5 = 0 Then
                                        .Zandaka5 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka5 = Math.RoundDown(CType(.Zandaka5 / 1000, Decimal), 0)
                                    End If
                                    '月度残高6がnullの場合、0円を入れる
                                    If .IsZandaka6Null OrElse .Zandaka6 = 0 Then
                                        .Zandaka6 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka6 = Math.RoundDown(CType(.Zandaka6 / 1000, Decimal), 0)
                                    End If
                                    '月度残高7がnullの場合、0円を入れる
                                    If .IsZandaka7Null OrElse .Zandaka7 = 0 Then
                                        .Zandaka7 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka7 = Math.RoundDown(CType(.Zandaka7 / 1000, Decimal), 0)
                                    End If
                                    '月度残高8がnullの場合、0円を入れる
                                    If .IsZandaka8Null OrElse .Zandaka8 = 0 Then
                                        .Zandaka8 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka8 = Math.RoundDown(CType(.Zandaka8 / 1000, Decimal), 0)
                                    End If
                                    '月度残高9がnullの場合、0円を入れる
                                    If .IsZandaka9Null OrElse .Zandaka9 = 0 Then
                                        .Zandaka9 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka9 = Math.RoundDown(CType(.Zandaka9 / 1000, Decimal), 0)
                                    End If
                                    '月度残高10がnullの場合、0円を入れる
                                    If .IsZandaka10Null OrElse .Zandaka10 = 0 Then
                                        .Zandaka10 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka10 = Math.RoundDown(CType(.Zandaka10 / 1000, Decimal), 0)
                                    End If
                                    '月度残高11がnullの場合、0円を入れる
                                    If .IsZandaka11Null OrElse .Zandaka11 = 0 Then
                                        .Zandaka11 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka11 = Math.RoundDown(CType(.Zandaka11 / 1000, Decimal), 0)
                                    End If
                                    '月度残高12がnullの場合、0円を入れる
                                    If .IsZandaka12Null OrElse .Zandaka12 = 0 Then
                                        .Zandaka12 = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .Zandaka12 = Math.RoundDown(CType(.Zandaka12 / 1000, Decimal), 0)
                                    End If
                                    '決算整理仕訳残高がnullの場合、0円を入れる
                                    If .IsKessanZandakaNull OrElse .KessanZandaka = 0 Then
                                        ' KessanZandaka carries the month 13 balance, so it gets
                                        ' the same null, zero and division handling as the monthly
                                        ' amounts.
                                        .KessanZandaka = 0
                                    Else
                                        '金額を1000で割って、小数点以下を切捨
                                        .KessanZandaka = Math.RoundDown(CType(.KessanZandaka / 1000, Decimal), 0)
                                    End If
                                End With
                            End If

                            ' The parent row is added before its sub-account rows, so sub-accounts
                            ' follow it directly in table order. The KasenKbn pass at the end
                            ' depends on that order.
                            dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.AddC_ZaiZandakaRengetsuMeisaiRow(drMeisai)
                            'データ内容が補助ありの場合
                            If drMeisai.IsInyoKamokuNaibuIDNull = False Then
                                Dim Select03 As String = Nothing
                                ' Sub-account balances are found through the parent row's
                                ' InyoKamokuNaibuID with a non-null HojoNaibuID. This key is still
                                ' set only for single account lines and single-contributor merges.
                                Select03 = "KamokuNaibuID = " & CInt(drMeisai.NInyoKamokuNaibuID) & " AND (HojoNaibuID IS Not NULL) "
                                Dim dr2() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                                ' Sorting by HojoCode sets the printed order of sub-account rows
                                ' under the parent.
                                dr2 = CType(dsKamokuZandaka.C_ZaiKamokuZandaka.Select(Select03, "HojoCode ASC"), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                                For ii As Integer = 0 To dr2.Length - 1
                                    With dr2(ii)
                                        ' The "ZZZZZ" sub-account row is emitted only when at
                                        ' least one of its raw amounts, including Zandaka13, is
                                        ' non-zero.
                                        If .HojoCode.Equals("ZZZZZ") Then   '補助科目コードが”ZZZZZ”の場合
                                            If .KishuZandaka = 0 AndAlso .Zandaka1 = 0 AndAlso .Zandaka2 = 0 AndAlso .Zandaka3 = 0 _
                                            AndAlso .Zandaka4 = 0 AndAlso .Zandaka5 = 0 AndAlso .Zandaka6 = 0 _
                                            AndAlso .Zandaka7 = 0 AndAlso .Zandaka8 = 0 AndAlso .Zandaka9 = 0 _
                                            AndAlso .Zandaka10 = 0 AndAlso .Zandaka11 = 0 AndAlso .Zandaka12 = 0 _
                                            AndAlso .Zandaka13 = 0 Then
                                                ' Jumps to the label just before Next, which acts as
                                                ' a continue for the sub-account loop.
                                                GoTo Continue_Rank
                                            End If

                                            '明細行追加
                                            drMeisai = dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.NewC_ZaiZandakaRengetsuMeisaiRow
                                            ' hojoFlg True gives a sub-account row: GyoKbn "1",
                                            ' the sub-account name and code, and no
                                            ' InyoKamokuNaibuID. The parent control row still
                                            ' supplies the KamokuTotalSeifuKbn flip, the brackets
                                            ' and KasenKbn.
                                            drMeisai = SetKanjoZandakaMeisaiData(userContext, dr, drMeisai, selectRowsList(0), dr2(ii), True)
                                            ' Sub-account rows follow the parent line's SeifuKbn,
                                            ' so they come out with the same sign convention as
                                            ' the parent.
                                            If selectRowsList(0).SeifuKbn.Equals(SeifuKbnM) Then  '正負区分が”M”の場合、マイナスをかける
                                                drMeisai.KishuZandaka = drMeisai.KishuZandaka * -1  '期首残高
                                                drMeisai.Zandaka1 = drMeisai.Zandaka1 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka2 = drMeisai.Zandaka2 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka3 = drMeisai.Zandaka3 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka4 = drMeisai.Zandaka4 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka5 = drMeisai.Zandaka5 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka6 = drMeisai.Zandaka6 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka7 = drMeisai.Zandaka7 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka8 = drMeisai.Zandaka8 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka9 = drMeisai.Zandaka9 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka10 = drMeisai.Zandaka10 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka11 = drMeisai.Zandaka11 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka12 = drMeisai.Zandaka12 * -1  '月度残高１～１３＆決算整理残高
                                                drMeisai.KessanZandaka = drMeisai.KessanZandaka * -1  '月度残高１～１３＆決算整理残高
                                            End If
                                            ' Same thousand-yen rule as for the parent row,
                                            ' applied separately because each sub-account row is a
                                            ' new row.
                                            If kingakuTanni.Equals(1) Then  '単位が千円の場合
                                                '期首残高がnullの場合、0円を入れる
                                                If drMeisai.IsKishuZandakaNull OrElse drMeisai.KishuZandaka = 0 Then
                                                    drMeisai.KishuZandaka = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.KishuZandaka = Math.RoundDown(CType(drMeisai.KishuZandaka / 1000, Decimal), 0)
                                                End If
                                                '月度残高1がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka1Null OrElse drMeisai.Zandaka1 = 0 Then
                                                    drMeisai.Zandaka1 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka1 = Math.RoundDown(CType(drMeisai.Zandaka1 / 1000, Decimal), 0)
                                                End If
                                                '月度残高2がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka2Null OrElse drMeisai.Zandaka2 = 0 Then
                                                    drMeisai.Zandaka2 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka2 = Math.RoundDown(CType(drMeisai.Zandaka2 / 1000, Decimal), 0)
                                                End If
                                                '月度残高3がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka3Null OrElse drMeisai.Zandaka3 = 0 Then
                                                    drMeisai.Zandaka3 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka3 = Math.RoundDown(CType(drMeisai.Zandaka3 / 1000, Decimal), 0)
                                                End If
                                                '月度残高4がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka4Null OrElse drMeisai.Zandaka4 = 0 Then
                                                    drMeisai.Zandaka4 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka4 = Math.RoundDown(CType(drMeisai.Zandaka4 / 1000, Decimal), 0)
                                                End If
                                                '月度残高5がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka5Null OrElse drMeisai.Zandaka5 = 0 Then
                                                    drMeisai.Zandaka5 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka5 = Math.RoundDown(CType(drMeisai.Zandaka5 / 1000, Decimal), 0)
                                                End If
                                                '月度残高6がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka6Null OrElse drMeisai.Zandaka6 = 0 Then
                                                    drMeisai.Zandaka6 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.NZandaka6 = Math.RoundDown(CType(drMeisai.Zandaka6 / 1000, Decimal), 0)
                                                End If
                                                '月度残高7がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka7Null OrElse drMeisai.Zandaka7 = 0 Then
                                                    drMeisai.Zandaka7 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka7 = Math.RoundDown(CType(drMeisai.Zandaka7 / 1000, Decimal), 0)
                                                End If
                                                '月度残高8がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka8Null OrElse drMeisai.Zandaka8 = 0 Then
                                                    drMeisai.Zandaka8 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka8 = Math.RoundDown(CType(drMeisai.Zandaka8 / 1000, Decimal), 0)
                                                End If
                                                '月度残高9がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka9Null OrElse drMeisai.Zandaka9 = 0 Then
                                                    drMeisai.Zandaka9 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka9 = Math.RoundDown(CType(drMeisai.Zandaka9 / 1000, Decimal), 0)
                                                End If
                                                '月度残高10がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka10Null OrElse drMeisai.Zandaka10 = 0 Then
                                                    drMeisai.Zandaka10 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka10 = Math.RoundDown(CType(drMeisai.Zandaka10 / 1000, Decimal), 0)
                                                End If
                                                '月度残高11がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka11Null OrElse drMeisai.Zandaka11 = 0 Then
                                                    drMeisai.Zandaka11 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka11 = Math.RoundDown(CType(drMeisai.Zandaka11 / 1000, Decimal), 0)
                                                End If
                                                '月度残高12がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka12Null OrElse drMeisai.Zandaka12 = 0 Then
                                                    drMeisai.Zandaka12 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka12 = Math.RoundDown(CType(drMeisai.Zandaka12 / 1000, Decimal), 0)
                                                End If
                                                '決算整理仕訳残高がnullの場合、0円を入れる
                                                If drMeisai.IsKessanZandakaNull OrElse drMeisai.KessanZandaka = 0 Then
                                                    drMeisai.KessanZandaka = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.KessanZandaka = Math.RoundDown(CType(drMeisai.KessanZandaka / 1000, Decimal), 0)
                                                End If
                                            End If
                                            ' Added straight after the previous row, so
                                            ' sub-accounts stay grouped under their parent.
                                            dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.AddC_ZaiZandakaRengetsuMeisaiRow(drMeisai)
                                        Else
                                            ' A sub-account with HojoNaibuID 0 is printed even
                                            ' when all its amounts are zero if
                                            ' KamokuSpaceHojoShiyoKbn is set on the parent control
                                            ' row; otherwise all-zero rows are skipped.
                                            ' Sub-accounts with any other HojoNaibuID have no zero
                                            ' check and are always emitted.
                                            If .HojoNaibuID = 0 Then   '補助科目コードが”00000”の場合
                                                If selectRowsList(0).KamokuSpaceHojoShiyoKbn Then
                                                    ' Skips the zero test and goes straight to building
                                                    ' the row.
                                                    GoTo DrMeisai_Rank
                                                End If
                                                If .KishuZandaka = 0 AndAlso .Zandaka1 = 0 AndAlso .Zandaka2 = 0 AndAlso .Zandaka3 = 0 _
                                                AndAlso .Zandaka4 = 0 AndAlso .Zandaka5 = 0 AndAlso .Zandaka6 = 0 _
                                                AndAlso .Zandaka7 = 0 AndAlso .Zandaka8 = 0 AndAlso .Zandaka9 = 0 _
                                                AndAlso .Zandaka10 = 0 AndAlso .Zandaka11 = 0 AndAlso .Zandaka12 = 0 _
                                                AndAlso .Zandaka13 = 0 Then
                                                    GoTo Continue_Rank
                                                End If
                                            End If
' Both the forced path and the normal path join here to build the sub-account row.
DrMeisai_Rank:
                                            '明細行追加
                                            drMeisai = dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.NewC_ZaiZandakaRengetsuMeisaiRow
                                            ' Built the same way as the "ZZZZZ" case: hojoFlg True
                                            ' with the parent line's control row.
                                            drMeisai = SetKanjoZandakaMeisaiData(userContext, dr, drMeisai, selectRowsList(0), dr2(ii), True)
                                            If selectRowsList(0).SeifuKbn.Equals(SeifuKbnM) Then  '正負区分が”M”の場合、マイナスをかける
                                                drMeisai.KishuZandaka = drMeisai.KishuZandaka * SeifuM  '期首残高
                                                drMeisai.Zandaka1 = drMeisai.Zandaka1 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka2 = drMeisai.Zandaka2 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka3 = drMeisai.Zandaka3 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka4 = drMeisai.Zandaka4 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka5 = drMeisai.Zandaka5 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka6 = drMeisai.Zandaka6 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka7 = drMeisai.Zandaka7 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka8 = drMeisai.Zandaka8 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka9 = drMeisai.Zandaka9 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka10 = drMeisai.Zandaka10 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka11 = drMeisai.Zandaka11 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.Zandaka12 = drMeisai.Zandaka12 * SeifuM  '月度残高１～１３＆決算整理残高
                                                drMeisai.KessanZandaka = drMeisai.KessanZandaka * SeifuM  '月度残高１～１３＆決算整理残高
                                            End If
                                            ' Thousand-yen handling repeated for this branch's
                                            ' row, after its sign flip.
                                            If kingakuTanni.Equals(1) Then   '単位が千円の場合
                                                '期首残高がnullの場合、0円を入れる
                                                If drMeisai.IsKishuZandakaNull OrElse drMeisai.KishuZandaka = 0 Then
                                                    drMeisai.KishuZandaka = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.KishuZandaka = Math.RoundDown(CType(drMeisai.KishuZandaka / 1000, Decimal), 0)
                                                End If
                                                '月度残高1がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka1Null OrElse drMeisai.Zandaka1 = 0 Then
                                                    drMeisai.Zandaka1 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka1 = Math.RoundDown(CType(drMeisai.Zandaka1 / 1000, Decimal), 0)
                                                End If
                                                '月度残高2がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka2Null OrElse drMeisai.Zandaka2 = 0 Then
                                                    drMeisai.Zandaka2 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka2 = Math.RoundDown(CType(drMeisai.Zandaka2 / 1000, Decimal), 0)
                                                End If
                                                '月度残高3がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka3Null OrElse drMeisai.Zandaka3 = 0 Then
                                                    drMeisai.Zandaka3 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka3 = Math.RoundDown(CType(drMeisai.Zandaka3 / 1000, Decimal), 0)
                                                End If
                                                '月度残高4がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka4Null OrElse drMeisai.Zandaka4 = 0 Then
                                                    drMeisai.Zandaka4 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka4 = Math.RoundDown(CType(drMeisai.Zandaka4 / 1000, Decimal), 0)
                                                End If
                                                '月度残高5がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka5Null OrElse drMeisai.Zandaka5 = 0 Then
                                                    drMeisai.Zandaka5 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka5 = Math.RoundDown(CType(drMeisai.Zandaka5 / 1000, Decimal), 0)
                                                End If
                                                '月度残高6がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka6Null OrElse drMeisai.Zandaka6 = 0 Then
                                                    drMeisai.Zandaka6 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.NZandaka6 = Math.RoundDown(CType(drMeisai.Zandaka6 / 1000, Decimal), 0)
                                                End If
                                                '月度残高7がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka7Null OrElse drMeisai.Zandaka7 = 0 Then
                                                    drMeisai.Zandaka7 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka7 = Math.RoundDown(CType(drMeisai.Zandaka7 / 1000, Decimal), 0)
                                                End If
                                                '月度残高8がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka8Null OrElse drMeisai.Zandaka8 = 0 Then
                                                    drMeisai.Zandaka8 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka8 = Math.RoundDown(CType(drMeisai.Zandaka8 / 1000, Decimal), 0)
                                                End If
                                                '月度残高9がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka9Null OrElse drMeisai.Zandaka9 = 0 Then
                                                    drMeisai.Zandaka9 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka9 = Math.RoundDown(CType(drMeisai.Zandaka9 / 1000, Decimal), 0)
                                                End If
                                                '月度残高10がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka10Null OrElse drMeisai.Zandaka10 = 0 Then
                                                    drMeisai.Zandaka10 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka10 = Math.RoundDown(CType(drMeisai.Zandaka10 / 1000, Decimal), 0)
                                                End If
                                                '月度残高11がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka11Null OrElse drMeisai.Zandaka11 = 0 Then
                                                    drMeisai.Zandaka11 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka11 = Math.RoundDown(CType(drMeisai.Zandaka11 / 1000, Decimal), 0)
                                                End If
                                                '月度残高12がnullの場合、0円を入れる
                                                If drMeisai.IsZandaka12Null OrElse drMeisai.Zandaka12 = 0 Then
                                                    drMeisai.Zandaka12 = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.Zandaka12 = Math.RoundDown(CType(drMeisai.Zandaka12 / 1000, Decimal), 0)
                                                End If
                                                '決算整理仕訳残高がnullの場合、0円を入れる
                                                If drMeisai.IsKessanZandakaNull OrElse drMeisai.KessanZandaka = 0 Then
                                                    drMeisai.KessanZandaka = 0
                                                Else
                                                    '金額を1000で割って、小数点以下を切捨
                                                    drMeisai.KessanZandaka = Math.RoundDown(CType(drMeisai.KessanZandaka / 1000, Decimal), 0)
                                                End If
                                            End If
                                            ' Added after the previous detail row to keep
                                            ' parent-then-sub-account order.
                                            dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.AddC_ZaiZandakaRengetsuMeisaiRow(drMeisai)
                                        End If
                                    End With
' Target of both GoTo Continue_Rank jumps; reaching it moves on to the next sub-account balance.
Continue_Rank:
                                Next
                            End If
                        Else
                            ' Reached only when no control row matches the current GyoRenban.
                            drMeisai = Nothing
                        End If
                    Next
                End If
            End If
        Next

        ' The source datasets are released once all detail rows have been built from them; nothing
        ' after this reads them.
        dsOrder.Dispose()
        dsKamokuZandaka.Dispose()
        drGokeiKamokuWk.Dispose()


        '--------------------------------
        'メイン帳票属性
        '--------------------------------
        Dim dtStyle As New ZaiOutputStyleData
        Dim dacStyle As New ZaiOutputStyleDac

        ' Output style data for the report. The empty dataset created above is replaced by this
        ' result.
        dtStyle = CType(dacStyle.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID, Nothing, Nothing, 0), ZaiOutputStyleData)

        '--------------------------------
        'ワークテーブルにデータをセット
        '--------------------------------
        Dim resultData As New ZaiMsZandakaRengetsuOutputResultData

        resultData.OutputStyleDs = dtStyle
        ' This logic always produces one report, so the number is fixed at 1.
        resultData.ChohyoNumber = 1

        ' OutputDataFlg tells the caller whether any detail line survived the zero filtering. A
        ' report with only a header row is flagged False.
        If dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.Count = 0 Then
            resultData.OutputDataFlg = False
        Else
            resultData.OutputDataFlg = True


            ' One forward pass in table order where each row takes the larger of its own KasenKbn
            ' and the next row's original value. Values 0, 1, 0 become 1, 1, 0, and 0, 0, 1 become
            ' 0, 1, 1, so the value moves back only one row.
            For i As Integer = 0 To dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai.Count - 2
                ' Stops at Count - 2 because the last row has no following row to compare with.
                If dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai(i).KasenKbn < dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai(i + 1).KasenKbn Then
                    dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai(i).KasenKbn = dsRengetsuMeisai.C_ZaiZandakaRengetsuMeisai(i + 1).KasenKbn
                End If
            Next


        End If

        ' Header and detail tables are returned as separate datasets; the header's TsukiN columns
        ' give the month labels for the detail amount columns.
        resultData.ZandakaRengetsuHeaderDs = dsZandakaRengetsuHeader
        resultData.ZandakaRengetsuMeisaiDs = dsRengetsuMeisai

        Return resultData

    End Function

    '--------------------------------------------------------------------------
    '機能：科目残高をbalance出力名用残高月計表データテーブルのセットを作る（勘定科目場合）
    '--------------------------------------------------------------------------
    Private Function SetKanjoZandakaMeisaiData(ByVal userContext As UserContextData, ByVal zandakaHeaderRow As CZaiZandakaRengetsuHeaderData.C_ZaiZandakaRengetsuHeaderRow, ByVal zandakaMeisaiRow As CZaiZandakaRengetsuMeisaiData.C_ZaiZandakaRengetsuMeisaiRow, ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, ByVal zandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal hojoFlg As Boolean) As CZaiZandakaRengetsuMeisaiData.C_ZaiZandakaRengetsuMeisaiRow

        ' Fills an account or sub-account detail row from one balance row and one control row,
        ' then returns the same row object it was given. Months whose header TsukiN is null are
        ' forced to zero and KamokuTotalSeifuKbn "M" negates everything. hojoFlg chooses between
        ' account labels and sub-account labels. KishuZandaka is always copied, whatever the month
        ' flags say.
        zandakaMeisaiRow.KishuZandaka = zandakaRow.KishuZandaka
        ' A null TsukiN means that month was invalid for the period. For example, with Tsuki5
        ' null, Zandaka5 is zero here even if the balance row holds 3,000.
        If zandakaHeaderRow.IsTsuki1Null Then
            zandakaMeisaiRow.Zandaka1 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka1 = zandakaRow.Zandaka1
        End If
        If zandakaHeaderRow.IsTsuki2Null Then
            zandakaMeisaiRow.Zandaka2 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka2 = zandakaRow.Zandaka2
        End If
        If zandakaHeaderRow.IsTsuki3Null Then
            zandakaMeisaiRow.Zandaka3 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka3 = zandakaRow.Zandaka3
        End If
        If zandakaHeaderRow.IsTsuki4Null Then
            zandakaMeisaiRow.Zandaka4 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka4 = zandakaRow.Zandaka4
        End If
        If zandakaHeaderRow.IsTsuki5Null Then
            zandakaMeisaiRow.Zandaka5 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka5 = zandakaRow.Zandaka5
        End If
        If zandakaHeaderRow.IsTsuki6Null Then
            zandakaMeisaiRow.Zandaka6 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka6 = zandakaRow.Zandaka6
        End If
        If zandakaHeaderRow.IsTsuki7Null Then
            zandakaMeisaiRow.Zandaka7 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka7 = zandakaRow.Zandaka7
        End If
        If zandakaHeaderRow.IsTsuki8Null Then
            zandakaMeisaiRow.Zandaka8 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka8 = zandakaRow.Zandaka8
        End If
        If zandakaHeaderRow.IsTsuki9Null Then
            zandakaMeisaiRow.Zandaka9 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka9 = zandakaRow.Zandaka9
        End If
        If zandakaHeaderRow.IsTsuki10Null Then
            zandakaMeisaiRow.Zandaka10 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka10 = zandakaRow.Zandaka10
        End If
        If zandakaHeaderRow.IsTsuki11Null Then
            zandakaMeisaiRow.Zandaka11 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka11 = zandakaRow.Zandaka11
        End If
        If zandakaHeaderRow.IsTsuki12Null Then
            zandakaMeisaiRow.Zandaka12 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka12 = zandakaRow.Zandaka12
        End If
        ' Month 13 of the balance row is stored in KessanZandaka, not in a thirteenth Zandaka
        ' column.
        If zandakaHeaderRow.IsTsuki13Null Then
            zandakaMeisaiRow.KessanZandaka = Decimal.Zero
        Else
            zandakaMeisaiRow.KessanZandaka = zandakaRow.Zandaka13
        End If

        '科目合計正負区分
        If chohyoOrderExRow.KamokuTotalSeifuKbn.ToString.Equals("M") Then
            ' Negation is driven by KamokuTotalSeifuKbn here; the caller may negate again for
            ' SeifuKbn "M".
            zandakaMeisaiRow.KishuZandaka = zandakaMeisaiRow.KishuZandaka * -1 '期首残高
            zandakaMeisaiRow.Zandaka1 = zandakaMeisaiRow.Zandaka1 * -1
            zandakaMeisaiRow.Zandaka2 = zandakaMeisaiRow.Zandaka2 * -1
            zandakaMeisaiRow.Zandaka3 = zandakaMeisaiRow.Zandaka3 * -1
            zandakaMeisaiRow.Zandaka4 = zandakaMeisaiRow.Zandaka4 * -1
            zandakaMeisaiRow.Zandaka5 = zandakaMeisaiRow.Zandaka5 * -1
            zandakaMeisaiRow.Zandaka6 = zandakaMeisaiRow.Zandaka6 * -1
            zandakaMeisaiRow.Zandaka7 = zandakaMeisaiRow.Zandaka7 * -1
            zandakaMeisaiRow.Zandaka8 = zandakaMeisaiRow.Zandaka8 * -1
            zandakaMeisaiRow.Zandaka9 = zandakaMeisaiRow.Zandaka9 * -1
            zandakaMeisaiRow.Zandaka10 = zandakaMeisaiRow.Zandaka10 * -1
            zandakaMeisaiRow.Zandaka11 = zandakaMeisaiRow.Zandaka11 * -1
            zandakaMeisaiRow.Zandaka12 = zandakaMeisaiRow.Zandaka12 * -1
            zandakaMeisaiRow.KessanZandaka = zandakaMeisaiRow.KessanZandaka * -1
        End If

        ' 処理計上区分
        zandakaMeisaiRow.HyoKbn = chohyoOrderExRow.HyoKbn

        '行連番
        zandakaMeisaiRow.GyoRenban = chohyoOrderExRow.GyoRenban

        '名称括弧区分
        Select Case chohyoOrderExRow.NameKakkoKbn
            ' NameKakkoKbn "0" to "3" pick a pair of brackets around the name. Any other value
            ' leaves the bracket columns as they were on the row.
            Case "0"
                zandakaMeisaiRow.NMeishoKakkoHidari = ""
                zandakaMeisaiRow.NMeishoKakkoMigi = ""
            Case "1"
                zandakaMeisaiRow.NMeishoKakkoHidari = "【"
                zandakaMeisaiRow.NMeishoKakkoMigi = "】"
            Case "2"
                zandakaMeisaiRow.NMeishoKakkoHidari = "〔"
                zandakaMeisaiRow.NMeishoKakkoMigi = "〕"
            Case "3"
                zandakaMeisaiRow.NMeishoKakkoHidari = "（"
                zandakaMeisaiRow.NMeishoKakkoMigi = "）"
            Case Else
        End Select

        ' Account lines take their identity from the control row and keep InyoKamokuNaibuID, which
        ' lets the caller find sub-accounts. Sub-account lines take their name and code from the
        ' balance row.
        If hojoFlg = False Then   ' 補助科目行以外
            zandakaMeisaiRow.NInyoKamokuNaibuID = chohyoOrderExRow.NInyoKamokuNaibuID '項目内部ID（補助科目）
            zandakaMeisaiRow.NGyoKbn = chohyoOrderExRow.GyoKbn  '勘定科目行区分（本社）
            If chohyoOrderExRow.NameKbn.Equals("0") Then
                zandakaMeisaiRow.NKamokuName = Replace(Replace(CStr(chohyoOrderExRow.NKamokuHyojiName), " ", ""), "　", "")   '勘定科目表示名
            Else
                zandakaMeisaiRow.NKamokuName = Replace(Replace(chohyoOrderExRow.ShiteiHyojiNameH, " ", ""), "　", "")
            End If
            zandakaMeisaiRow.NKamokuCode = chohyoOrderExRow.NKamokuCode  '（科目コード　自動連番）
            zandakaMeisaiRow.SetHojoNameNull() '補助項目名
        Else    ' 補助科目行
            ' Sub-account rows always get GyoKbn "1" and a null InyoKamokuNaibuID, which keeps
            ' them from being treated as parents.
            zandakaMeisaiRow.NGyoKbn = "1" ' 勘定科目行区分（本社）
            zandakaMeisaiRow.SetInyoKamokuNaibuIDNull() '項目内部ID（補助科目）
            zandakaMeisaiRow.SetKamokuNameNull()  '勘定科目名
            ' Same space stripping as account names, applied to the sub-account display name. The
            ' sub-account code goes into the KamokuCode column.
            zandakaMeisaiRow.NHojoName = Replace(Replace(zandakaRow.HojoHyojiName, " ", ""), "　", "") '補助科目表示名
            zandakaMeisaiRow.NKamokuCode = zandakaRow.NHojoCode  '補助科目コード
        End If

        ' Both KasenKbn and AmikakeKbn take the control row's KasenKbn. The end-of-report pass
        ' then adjusts KasenKbn only.
        zandakaMeisaiRow.NKasenKbn = chohyoOrderExRow.KasenKbn    '過年度区分（過年度） 
        zandakaMeisaiRow.NAmikakeKbn = chohyoOrderExRow.KasenKbn  '網掛け区分（摘要年月）

        ' The row passed in is filled and returned, and callers assign the result back to the same
        ' variable.
        Return zandakaMeisaiRow
    End Function

    '--------------------------------------------------------------------------
    '機能：科目残高をbalance出力名用残高月計表データテーブルのセットを作る（合計科目場合）
    '--------------------------------------------------------------------------
    Private Function SetGokeiZandakaMeisaiData(ByVal userContext As UserContextData _
                                           , ByVal zandakaHeaderRow As CZaiZandakaRengetsuHeaderData.C_ZaiZandakaRengetsuHeaderRow _
                                           , ByVal zandakaMeisaiRow As CZaiZandakaRengetsuMeisaiData.C_ZaiZandakaRengetsuMeisaiRow _
                                           , ByVal chohyoOrderExRow As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow _
                                           , ByVal zandakaRow As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow) As CZaiZandakaRengetsuMeisaiData.C_ZaiZandakaRengetsuMeisaiRow
        ' Fills a total-account detail row from a total balance row and its control row, zeroing
        ' months whose header TsukiN is null. Unlike the account helper, negation follows
        ' SeifuKbn, not KamokuTotalSeifuKbn. InyoKamokuNaibuID and KamokuCode are always cleared.
        zandakaMeisaiRow.KishuZandaka = zandakaRow.KishuZandaka
        ' Same month rule as the account helper. For example, with Tsuki2 null, Zandaka2 is zero
        ' whatever the total row holds.
        If zandakaHeaderRow.IsTsuki1Null Then
            zandakaMeisaiRow.Zandaka1 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka1 = zandakaRow.Zandaka1
        End If
        If zandakaHeaderRow.IsTsuki2Null Then
            zandakaMeisaiRow.Zandaka2 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka2 = zandakaRow.Zandaka2
        End If
        If zandakaHeaderRow.IsTsuki3Null Then
            zandakaMeisaiRow.Zandaka3 = Decimal.Zero
        Else
            zandakaMeisaiRow.Zandaka3 = zandakaRow.Zandaka3
        End If
        If zandakaHeaderRow.IsTsuki4Null Then
            zandakaMeisaiRow.NZandaka4 = 0
        Else
            zandakaMeisaiRow.NZandaka4 = zandakaRow.NZandaka4
        End If
        If zandakaHeaderRow.IsTsuki5Null Then
            zandakaMeisaiRow.NZandaka5 = 0
        Else
            zandakaMeisaiRow.NZandaka5 = zandakaRow.NZandaka5
        End If
        If zandakaHeaderRow.IsTsuki6Null Then
            zandakaMeisaiRow.NZandaka6 = 0
        Else
            zandakaMeisaiRow.NZandaka6 = zandakaRow.NZandaka6
        End If
        If zandakaHeaderRow.IsTsuki7Null Then
            zandakaMeisaiRow.NZandaka7 = 0
        Else
            zandakaMeisaiRow.NZandaka7 = zandakaRow.NZandaka7
        End If
        If zandakaHeaderRow.IsTsuki8Null Then
            zandakaMeisaiRow.NZandaka8 = 0
        Else
            zandakaMeisaiRow.NZandaka8 = zandakaRow.NZandaka8
        End If
        If zandakaHeaderRow.IsTsuki9Null Then
            zandakaMeisaiRow.NZandaka9 = 0
        Else
            zandakaMeisaiRow.NZandaka9 = zandakaRow.NZandaka9
        End If
        If zandakaHeaderRow.IsTsuki10Null Then
            zandakaMeisaiRow.NZandaka10 = 0
        Else
            zandakaMeisaiRow.NZandaka10 = zandakaRow.NZandaka10
        End If
        If zandakaHeaderRow.IsTsuki11Null Then
            zandakaMeisaiRow.NZandaka11 = 0
        Else
            zandakaMeisaiRow.NZandaka11 = zandakaRow.NZandaka11
        End If
        If zandakaHeaderRow.IsTsuki12Null Then
            zandakaMeisaiRow.NZandaka12 = 0
        Else
            zandakaMeisaiRow.NZandaka12 = zandakaRow.NZandaka12
        End If
        ' Month 13 of the total row goes to the KessanZandaka side, matching the account helper.
        If zandakaHeaderRow.IsTsuki13Null Then
            zandakaMeisaiRow.NKessanZandaka = 0
        Else
            zandakaMeisaiRow.NKessanZandaka = zandakaRow.NZandaka13
        End If

        '正負区分
        If chohyoOrderExRow.SeifuKbn.ToString.Equals("M") Then
            ' SeifuKbn "M" negates every amount, including KishuZandaka and KessanZandaka.
            zandakaMeisaiRow.KishuZandaka = zandakaMeisaiRow.KishuZandaka * -1 '期首残高
            zandakaMeisaiRow.Zandaka1 = zandakaMeisaiRow.Zandaka1 * -1
            zandakaMeisaiRow.Zandaka2 = zandakaMeisaiRow.Zandaka2 * -1
            zandakaMeisaiRow.Zandaka3 = zandakaMeisaiRow.Zandaka3 * -1
            zandakaMeisaiRow.Zandaka4 = zandakaMeisaiRow.Zandaka4 * -1
            zandakaMeisaiRow.Zandaka5 = zandakaMeisaiRow.Zandaka5 * -1
            zandakaMeisaiRow.Zandaka6 = zandakaMeisaiRow.Zandaka6 * -1
            zandakaMeisaiRow.Zandaka7 = zandakaMeisaiRow.Zandaka7 * -1
            zandakaMeisaiRow.Zandaka8 = zandakaMeisaiRow.Zandaka8 * -1
            zandakaMeisaiRow.Zandaka9 = zandakaMeisaiRow.Zandaka9 * -1
            zandakaMeisaiRow.Zandaka10 = zandakaMeisaiRow.Zandaka10 * -1
            zandakaMeisaiRow.Zandaka11 = zandakaMeisaiRow.Zandaka11 * -1
            zandakaMeisaiRow.Zandaka12 = zandakaMeisaiRow.Zandaka12 * -1
            zandakaMeisaiRow.KessanZandaka = zandakaMeisaiRow.KessanZandaka * -1
        End If

        '項目内部ID（補助科目）
        zandakaMeisaiRow.SetInyoKamokuNaibuIDNull()

        ' 処理計上区分
        zandakaMeisaiRow.NHyoKbn = chohyoOrderExRow.HyoKbn

        '行連番
        zandakaMeisaiRow.NGyoRenban = chohyoOrderExRow.GyoRenban

        '帳票制御データ.勘定科目行区分（本社）
        zandakaMeisaiRow.NGyoKbn = chohyoOrderExRow.GyoKbn

        '名称括弧区分
        Select Case chohyoOrderExRow.NameKakkoKbn
            ' Same bracket mapping as the account helper; unmatched NameKakkoKbn values leave the
            ' bracket columns unchanged.
            Case "0"
                zandakaMeisaiRow.NMeishoKakkoHidari = ""
                zandakaMeisaiRow.NMeishoKakkoMigi = ""
            Case "1"
                zandakaMeisaiRow.NMeishoKakkoHidari = "【"
                zandakaMeisaiRow.NMeishoKakkoMigi = "】"
            Case "2"
                zandakaMeisaiRow.NMeishoKakkoHidari = "〔"
                zandakaMeisaiRow.NMeishoKakkoMigi = "〕"
            Case "3"
                zandakaMeisaiRow.NMeishoKakkoHidari = "（"
                zandakaMeisaiRow.NMeishoKakkoMigi = "）"
            Case Else
        End Select

        ' NameKbn "0" uses the total's own display name, anything else the specified name, with
        ' half-width and full-width spaces removed.
        If chohyoOrderExRow.NameKbn.Equals("0") Then
            zandakaMeisaiRow.NKamokuName = Replace(Replace(chohyoOrderExRow.GokeiHyojiName, " ", ""), "　", "") '勘定科目名
        Else
            zandakaMeisaiRow.NKamokuName = Replace(Replace(chohyoOrderExRow.ShiteiHyojiNameH, " ", ""), "　", "") '勘定科目名 
        End If
        ' Total lines print no code and no sub-account name.
        zandakaMeisaiRow.SetKamokuCodeNull() '（科目コード　自動連番）
        zandakaMeisaiRow.SetHojoNameNull() '補助項目名
        ' KasenKbn and AmikakeKbn both come from the control row's KasenKbn value.
        zandakaMeisaiRow.NKasenKbn = chohyoOrderExRow.NKasenKbn '過年度区分（過年度） 
        zandakaMeisaiRow.NAmikakeKbn = chohyoOrderExRow.NKasenKbn '網掛け区分（T）

        ' Returns the same row object that was passed in, now filled.
        Return zandakaMeisaiRow
    End Function

#End Region

End Class
