' Builds twelve monthly amount columns (YosanGaku1 to YosanGaku12) per account, either for the
' whole corporation or for one department, picking the source from the period (kiKbn) and the
' reference kind (kijyunchiKbn). Both public functions follow the same path. They load the account
' master rows, then for the chosen case copy monthly actuals (HasseiGaku1 to 12) from balance
' data, copy or sum budget rows, or splice actuals for the early months with a second source for
' the remaining months. They then zero months the period info marks invalid, optionally round via
' kingakuTanniKbn, and run the result through ZaiMsYosanCalcLogic.TsukigakuToNenkanGoukeiCalc.
' Sorted rows are copied into a fresh dataset for the caller. Every object is local to a call, so
' no state is shared between calls, and combinations with no branch return an empty dataset.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

''' <summary>
''' 予算実績因子ロジッククラスです。
''' </summary>
<ClassVersionAttribute("1.0.4")> _
Public Class ZaiMsYosanJissekiInyoLogic
    Inherits BusinessLogicBase

#Region "公開メソッド"
    ''' <summary>
    ''' 法人予算実績因子取得ロジック
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">期区分 (0:前期/1:当期)</param>
    ''' <param name="kijyunchiKbn">基準値区分(1:前期実績推定値／2:前期実績／3:当期予算(見込)／4:当期実績（見込)</param>
    ''' <param name="kijyunchiMonth">基準値月</param>
    ''' <param name="kingakuTanniKbn">金額単位区分(True:百円表示 / False:円表示)</param>
    ''' <returns>班分取得(前期:0)、(当期:1)、(前期期首:2)、(当期決算見込み：3)　予算データ(科目予算情報）</returns>
    Public Function JissekiInyo(ByVal userContext As UserContextData, _
                                ByVal kiKbn As Integer, _
                                ByVal kijyunchiKbn As Integer, _
                                ByVal kijyunchiMonth As Integer, _
                                ByVal kingakuTanniKbn As Boolean _
                              ) _
                              As CZaiKamokuYosanData

        ' Working dataset that every branch appends rows to. It is disposed at the end and never
        ' returned; the caller receives kamokuYosan, which is filled from these rows only after
        ' post-processing.
        Dim KamokuInfo As New CZaiKamokuYosanData  '前期繰越金、科目情報
        ' Set to 1 only by the branches below that build rows. Any kiKbn or kijyunchiKbn
        ' combination without a branch leaves it at 0, which skips month zeroing, rounding and the
        ' total calculation, so the function returns the still-empty kamokuYosan.
        Dim retSelect As Integer = 0

        ' Supplies the account master rows. Every branch loops over them, so at most one output
        ' row exists per master account, and an account missing from the master never appears even
        ' if it has balances or budgets.
        Dim JissekiInyoKanjoKamokuDac As New ZaiMsJissekiInyoKanjoKamokuDac   '実績因子科目取得DAC
        Dim kanjyoKamoku As New ZaiKanjoKamokuData                            '勘定科目取得

        ' Corporate budget rows. Only kiKbn 0 with kijyunchiKbn 3 or 5 reads them, filtering on
        ' kikbn '1', yet they are always loaded and disposed below.
        Dim ZaiYosanDac As New ZaiYosanDac                                    '法人予算DATA
        Dim ZaiYosan As New ZaiYosanData

        ' Department budget rows for all departments. kiKbn 1 kind 6 and kiKbn 0 kinds 6 and 7 sum
        ' them per account, so this table must hold every department's rows for the totals to be
        ' complete.
        Dim ZaiBumonYosanDac As New ZaiBumonYosanDac                          '部門予算DAC
        Dim ZaiBumonYosan As New ZaiBumonYosanData

        ' Carrier object passed into and returned from the total calculation; its KamokuYosanDs is
        ' set to KamokuInfo just before that call.
        Dim GetsugakuYosan As New ZaiMsGetsugakuYosanData           '計算用クラス

        Dim YosanCalcLogic As New ZaiMsYosanCalcLogic                         '予算計算ロジック

        ' Reused for each account. Every use starts with NewC_ZaiKamokuYosanRow, so no values leak
        ' from the previous account's row.
        Dim newRow As CZaiKamokuYosanData.C_ZaiKamokuYosanRow       '科目繰越金

        ' Reads balance data. Its second argument selects which balance set is returned: 2 for
        ' kiKbn 1 kind 1, and 1 for kiKbn 0 kinds 2, 4 and 5.
        Dim zandakaLogic As New ZaiFw2ZandakaLogic                   '関数残高ロジッククラス
        ' Created with New so the variable is not Nothing at the final Dispose call, even when no
        ' branch assigns balance data to it.
        Dim zandakaData As New CZaiKamokuZandakaData               '科目残高データ

        ' Balance rows matching one account; only element 0 is ever read, so if several rows share
        ' an account only the first counts.
        Dim kamokuData() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' The dataset actually returned. It is filled through Merge only when retSelect is 1.
        Dim kamokuYosan As New CZaiKamokuYosanData        '予算データ(科目用)
        ' Used after the Select Case to fetch per-month validity flags for the requested kiKbn.
        Dim ZaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic           '予算期間ロジッククラス
        Dim i As Integer
        Dim retTsukiInfo As CZaiTsukisuData
        ' Months taken from actuals in kiKbn 0 kinds 4 and 5. Later this variable is reused as the
        ' 0 to 11 loop index, overwriting that count once the branches are done.
        Dim Tsukisu As Integer

        Dim kamokuNaibuID As Integer
        ' Receives the sorted rows of the calculated result before they are merged into
        ' kamokuYosan.
        Dim rows() As System.Data.DataRow

        '勘定科目取得
        kanjyoKamoku = CType(JissekiInyoKanjoKamokuDac.SelectInfoMsKanjoKamoku(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiKanjoKamokuData)
        '法人予算取得
        ZaiYosan = CType(ZaiYosanDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiYosanData)
        '部門予算取得
        ZaiBumonYosan = CType(ZaiBumonYosanDac.SelectInfo(userContext.JimushoID, userContext.Komonsaki.NaibuID), ZaiBumonYosanData)

        ' Only 0 and 1 have branches; any other kiKbn yields an empty result.
        Select Case kiKbn

            ' Within kiKbn 1 only kinds 1 and 6 build rows; kinds 2 to 5 have empty Case bodies.
            Case 1 '当期

                Select Case kijyunchiKbn

                    ' Copies the twelve actual amounts of balance set 2 straight into the budget
                    ' columns. Accounts with no balance row get no output row at all.
                    Case 1 '前期実績推定値

                        '科目残高Read処理
                        zandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 2)

                        '繰越金取得
                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            ' Used in the DataTable filter. For an ID of 15 the expression is
                            ' "KamokuNaibuID = 15", a numeric comparison.
                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            '班分取得(前期:0,当期:1,前期過年度:2)
                            kamokuData = CType(zandakaData.C_ZaiKamokuZandaka.Select("KamokuNaibuID = " & kamokuNaibuID), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                            ' The guard keeps kamokuData(0) from being indexed on an empty array;
                            ' accounts with no balance row are silently dropped.
                            If 0 < kamokuData.Length Then

                                ' Identity columns come from the master row, while the amounts
                                ' come from the matched balance row.
                                newRow = KamokuInfo.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                                newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                                newRow.KamokuCode = KamokuRow.KamokuCode
                                newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                                newRow.HyojiName = KamokuRow.HyojiName
                                '実績を取得
                                newRow.YosanGaku1 = kamokuData(0).HasseiGaku1
                                newRow.YosanGaku2 = kamokuData(0).HasseiGaku2
                                newRow.YosanGaku3 = kamokuData(0).HasseiGaku3
                                newRow.YosanGaku4 = kamokuData(0).HasseiGaku4
                                newRow.YosanGaku5 = kamokuData(0).HasseiGaku5
                                newRow.YosanGaku6 = kamokuData(0).HasseiGaku6
                                newRow.YosanGaku7 = kamokuData(0).HasseiGaku7
                                newRow.YosanGaku8 = kamokuData(0).HasseiGaku8
                                newRow.YosanGaku9 = kamokuData(0).HasseiGaku9
                                newRow.YosanGaku10 = kamokuData(0).HasseiGaku10
                                newRow.YosanGaku11 = kamokuData(0).HasseiGaku11
                                newRow.YosanGaku12 = kamokuData(0).HasseiGaku12
                                ' The row is added only after all columns are set, so a partially
                                ' filled row never sits in the table.
                                KamokuInfo.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)

                            End If

                        Next
                        ' Marks that rows were built so the shared post-processing runs.
                        retSelect = 1

                    ' Kinds 2, 3 and 4 under kiKbn 1 have empty bodies, so they add no rows and
                    ' leave retSelect at 0.
                    Case 2 '前期実績

                    Case 3 '当期予算（見込み）

                    Case 4 '当期実績（見込）

                    ' VB Select Case does not fall through, so kind 5 runs nothing and does not
                    ' reach the Case 6 code.
                    Case 5 ' 当期期首

                    Case 6 ' 当期決算見込み

                        ' Kind 6 sums the department budgets of every department with kikbn '1'
                        ' for each account. Unlike the balance branches, every master account gets
                        ' a row, with zeros when no department has a budget.
                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            ' May return several rows, one per department holding a budget for
                            ' this account.
                            Dim bumonYosanRows() As ZaiBumonYosanData.M_ZaiBumonYosanRow = _
                                CType(ZaiBumonYosan.M_ZaiBumonYosan.Select("KamokuNaibuID = " & kamokuNaibuID & "AND kikbn = '1'"), ZaiBumonYosanData.M_ZaiBumonYosanRow())

                            '個数予算　銭単位　→　消費税なし
                            Dim Yosan1 As Decimal = 0
                            Dim Yosan2 As Decimal = 0
                            Dim Yosan3 As Decimal = 0
                            Dim Yosan4 As Decimal = 0
                            Dim Yosan5 As Decimal = 0
                            Dim Yosan6 As Decimal = 0
                            Dim Yosan7 As Decimal = 0
                            Dim Yosan8 As Decimal = 0
                            Dim Yosan9 As Decimal = 0
                            Dim Yosan10 As Decimal = 0
                            Dim Yosan11 As Decimal = 0
                            Dim Yosan12 As Decimal = 0
                            ' Adds each department's month into the matching total. With two
                            ' departments at 1200 and 800 in month 1, Yosan1 becomes 2000; with no
                            ' rows the loop does not run and all twelve stay 0.
                            For i = 0 To bumonYosanRows.Length - 1
                                Yosan1 += bumonYosanRows(i).YosanGaku1
                                Yosan2 += bumonYosanRows(i).YosanGaku2
                                Yosan3 += bumonYosanRows(i).YosanGaku3
                                Yosan4 += bumonYosanRows(i).YosanGaku4
                                Yosan5 += bumonYosanRows(i).YosanGaku5
                                Yosan6 += bumonYosanRows(i).YosanGaku6
                                Yosan7 += bumonYosanRows(i).YosanGaku7
                                Yosan8 += bumonYosanRows(i).YosanGaku8
                                Yosan9 += bumonYosanRows(i).YosanGaku9
                                Yosan10 += bumonYosanRows(i).YosanGaku10
                                Yosan11 += bumonYosanRows(i).YosanGaku11
                                Yosan12 += bumonYosanRows(i).YosanGaku12
                            Next

                            ' Added unconditionally after the sum, so accounts without budgets
                            ' still appear with zero amounts.
                            newRow = KamokuInfo.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                            newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                            newRow.KamokuCode = KamokuRow.KamokuCode
                            newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                            newRow.HyojiName = KamokuRow.HyojiName
                            newRow.YosanGaku1 = Yosan1
                            newRow.YosanGaku2 = Yosan2
                            newRow.YosanGaku3 = Yosan3
                            newRow.YosanGaku4 = Yosan4
                            newRow.YosanGaku5 = Yosan5
                            newRow.YosanGaku6 = Yosan6
                            newRow.YosanGaku7 = Yosan7
                            newRow.YosanGaku8 = Yosan8
                            newRow.YosanGaku9 = Yosan9
                            newRow.YosanGaku10 = Yosan10
                            newRow.YosanGaku11 = Yosan11
                            newRow.YosanGaku12 = Yosan12
                            KamokuInfo.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)

                        Next

                        ' Marks the kind 6 result for post-processing.
                        retSelect = 1

                End Select

            ' Within kiKbn 0, kinds 2 to 7 build rows; kind 1 and any other value leave the result
            ' empty.
            Case 0 '前期

                Select Case kijyunchiKbn

                    ' Same per-account copy as kiKbn 1 kind 1, but it reads balance set 1 instead
                    ' of 2.
                    Case 2 '前期期首

                        '科目残高Read処理
                        zandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 1)

                        ' One row per master account that has a match in balance set 1; the others
                        ' are skipped.
                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            '班分取得(前期:0,当期:1,前期過年度:2)
                            kamokuData = CType(zandakaData.C_ZaiKamokuZandaka.Select("KamokuNaibuID = " & kamokuNaibuID), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                            ' Only the first matching balance row is used, and the guard avoids
                            ' indexing an empty array.
                            If 0 < kamokuData.Length Then

                                newRow = KamokuInfo.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                                newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                                newRow.KamokuCode = KamokuRow.KamokuCode
                                newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                                newRow.HyojiName = KamokuRow.HyojiName
                                '実績を取得
                                newRow.YosanGaku1 = kamokuData(0).HasseiGaku1
                                newRow.YosanGaku2 = kamokuData(0).HasseiGaku2
                                newRow.YosanGaku3 = kamokuData(0).HasseiGaku3
                                newRow.YosanGaku4 = kamokuData(0).HasseiGaku4
                                newRow.YosanGaku5 = kamokuData(0).HasseiGaku5
                                newRow.YosanGaku6 = kamokuData(0).HasseiGaku6
                                newRow.YosanGaku7 = kamokuData(0).HasseiGaku7
                                newRow.YosanGaku8 = kamokuData(0).HasseiGaku8
                                newRow.YosanGaku9 = kamokuData(0).HasseiGaku9
                                newRow.YosanGaku10 = kamokuData(0).HasseiGaku10
                                newRow.YosanGaku11 = kamokuData(0).HasseiGaku11
                                newRow.YosanGaku12 = kamokuData(0).HasseiGaku12
                                ' Appended after all twelve months are copied.
                                KamokuInfo.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)

                            End If

                        Next

                        ' Marks the kind 2 result for post-processing.
                        retSelect = 1

                    ' Copies the corporate budget row with kikbn '1' for each account. The row is
                    ' added even when no budget exists, in which case its month columns are left
                    ' unassigned.
                    Case 3 ' 前期予算

                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            ' Corporate budget rows for this account; only the first is read.
                            Dim Yosan() As ZaiYosanData.M_ZaiYosanRow _
                                = CType(ZaiYosan.M_ZaiYosan.Select("KamokuNaibuID = " & kamokuNaibuID & "AND kikbn = '1'"), _
                                   ZaiYosanData.M_ZaiYosanRow())

                            newRow = KamokuInfo.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                            newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                            newRow.KamokuCode = KamokuRow.KamokuCode
                            newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                            newRow.HyojiName = KamokuRow.HyojiName
                            ' With several budget rows for the same account, only element 0 is
                            ' copied.
                            If 0 < Yosan.Length Then
                                newRow.YosanGaku1 = Yosan(0).YosanGaku1
                                newRow.YosanGaku2 = Yosan(0).YosanGaku2
                                newRow.YosanGaku3 = Yosan(0).YosanGaku3
                                newRow.YosanGaku4 = Yosan(0).YosanGaku4
                                newRow.YosanGaku5 = Yosan(0).YosanGaku5
                                newRow.YosanGaku6 = Yosan(0).YosanGaku6
                                newRow.YosanGaku7 = Yosan(0).YosanGaku7
                                newRow.YosanGaku8 = Yosan(0).YosanGaku8
                                newRow.YosanGaku9 = Yosan(0).YosanGaku9
                                newRow.YosanGaku10 = Yosan(0).YosanGaku10
                                newRow.YosanGaku11 = Yosan(0).YosanGaku11
                                newRow.YosanGaku12 = Yosan(0).YosanGaku12
                            End If
                            ' Added whether or not a budget row was found, so every master account
                            ' appears.
                            KamokuInfo.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)

                        Next

                        ' Marks the kind 3 result for post-processing.
                        retSelect = 1

                    ' Splices two balance sets at the reference month. Months 1 to Tsukisu come
                    ' from balance set 1, and months Tsukisu+1 to 12 come from balance set 2.
                    Case 4 '当期実績見込み
                        ' Declared inside the Case so these objects exist only for this branch and
                        ' are released at its end.
                        Dim zaiTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic           '予算期間ロジッククラス
                        Dim zenzanTsukiInfo As New CZaiTsukisuData
                        Dim zenzanZandakaData As New CZaiKamokuZandakaData               '科目残高データ
                        Dim zentouZandakaData As New CZaiKamokuZandakaData               '科目残高データ
                        Dim tsukiRows() As CZaiTsukisuData.C_ZaiTsukisuRow

                        ' Month table for argument 1. The row for kijyunchiMonth supplies how many
                        ' months come from the first balance set.
                        zenzanTsukiInfo = zaiTsukisuCalcLogic.GetTsukiInfo(userContext, 1)
                        ' For kijyunchiMonth 9 the filter is "KiKbn = '1' AND Tsuki = 9".
                        tsukiRows = CType(zenzanTsukiInfo.C_ZaiTsukisu.Select("KiKbn = '1' AND Tsuki = " & kijyunchiMonth), CZaiTsukisuData.C_ZaiTsukisuRow())
                        ' Precondition: a row with KiKbn '1' must match kijyunchiMonth; if none
                        ' does, tsukiRows(0) raises IndexOutOfRangeException and the method exits
                        ' with nothing disposed.
                        Tsukisu = tsukiRows(0).Tsukisu

                        '科目残高Read処理
                        zenzanZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 1)

                        ' The second balance set fills the months after the reference month.
                        zentouZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 2)
                        '繰越金取得
                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            '班分取得(前期:0,当期:1,前期過年度:2)
                            Dim kamokuDataZan() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                            ' Matches from the first balance set, which supplies the early months.
                            kamokuDataZan = CType(zenzanZandakaData.C_ZaiKamokuZandaka.Select("KamokuNaibuID = " & kamokuNaibuID), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                            '越期末データ
                            Dim kamokuDataTou() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
                            ' Matches from the second balance set, which supplies the months after
                            ' Tsukisu.
                            kamokuDataTou = CType(zentouZandakaData.C_ZaiKamokuZandaka.Select("KamokuNaibuID = " & kamokuNaibuID), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                            ' A row is built if either set has the account. If only one set
                            ' matches, the other half of the months is left unassigned on that
                            ' row.
                            If 0 < kamokuDataZan.Length OrElse 0 < kamokuDataTou.Length Then

                                newRow = KamokuInfo.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                                newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                                newRow.KamokuCode = KamokuRow.KamokuCode
                                newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                                newRow.HyojiName = KamokuRow.HyojiName

                                ' Guarded separately so an account present only in the second set
                                ' still gets its later months.
                                If 0 < kamokuDataZan.Length Then
                                    '前期実績を取得
                                    For i = 1 To Tsukisu
                                        ' Column names are built as strings, so i must stay in 1
                                        ' to 12. With Tsukisu 7, this copies HasseiGaku1 to
                                        ' HasseiGaku7 into YosanGaku1 to YosanGaku7.
                                        newRow.Item("YosanGaku" & i.ToString) = kamokuDataZan(0).Item("HasseiGaku" & (i).ToString)
                                    Next
                                End If

                                ' With Tsukisu 12 the following loop runs zero times, and with
                                ' Tsukisu 0 the first loop did, so a single source then fills the
                                ' whole year.
                                If 0 < kamokuDataTou.Length Then
                                    '実績末を取得
                                    For i = Tsukisu + 1 To 12
                                        ' With Tsukisu 7, this copies HasseiGaku8 to HasseiGaku12
                                        ' of the second set into YosanGaku8 to YosanGaku12.
                                        newRow.Item("YosanGaku" & i.ToString) = kamokuDataTou(0).Item("HasseiGaku" & (i).ToString)
                                    Next
                                End If

                                ' Appended once per account after both halves are written.
                                KamokuInfo.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)

                            End If

                        Next

                        ' Marks the kind 4 result for post-processing before the branch-local
                        ' tables are disposed.
                        retSelect = 1

                        ' Branch-local objects are released here; the spliced values already live
                        ' in KamokuInfo's rows.
                        zaiTsukisuCalcLogic = Nothing
                        zenzanTsukiInfo.C_ZaiTsukisu.Dispose()
                        zenzanZandakaData.C_ZaiKamokuZandaka.Dispose()
                        zentouZandakaData.C_ZaiKamokuZandaka.Dispose()

                    ' Splices actuals with budget. Months 1 to Tsukisu come from balance set 1,
                    ' and the remaining months come from the corporate budget with kikbn '1'.
                    Case 5 '当期実績見込み
                        Dim zaiTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic           '予算期間ロジッククラス
                        Dim zaiTsukiInfo As New CZaiTsukisuData
                        Dim kimatsuZandakaData As New CZaiKamokuZandakaData               '科目残高データ
                        Dim tsukiRows() As CZaiTsukisuData.C_ZaiTsukisuRow

                        ' Month table for argument 1, read the same way as in kind 4.
                        zaiTsukiInfo = zaiTsukisuCalcLogic.GetTsukiInfo(userContext, 1)
                        tsukiRows = CType(zaiTsukiInfo.C_ZaiTsukisu.Select("KiKbn = '1' AND Tsuki = " & kijyunchiMonth), CZaiTsukisuData.C_ZaiTsukisuRow())
                        ' Same precondition as kind 4: if no month row matches kijyunchiMonth,
                        ' indexing tsukiRows(0) throws.
                        Tsukisu = tsukiRows(0).Tsukisu

                        '科目残高Read処理
                        kimatsuZandakaData = zandakaLogic.GetKamokuZandakaInfo(userContext, 1)

                        '繰越金取得
                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            '班分取得(前期:0,当期:1,前期過年度:2)
                            kamokuData = CType(kimatsuZandakaData.C_ZaiKamokuZandaka.Select("KamokuNaibuID = " & kamokuNaibuID), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

                            '当期予算
                            Dim Yosan() As ZaiYosanData.M_ZaiYosanRow = CType(ZaiYosan.M_ZaiYosan.Select("KamokuNaibuID = " & kamokuNaibuID & "AND kikbn = '1'"), ZaiYosanData.M_ZaiYosanRow())

                            ' Unlike kind 4, a row is built only when an actual exists; an account
                            ' with a budget but no balance row is omitted.
                            If 0 < kamokuData.Length Then

                                newRow = KamokuInfo.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                                newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                                newRow.KamokuCode = KamokuRow.KamokuCode
                                newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                                newRow.HyojiName = KamokuRow.HyojiName

                                ' With Tsukisu 4, YosanGaku1 to YosanGaku4 receive HasseiGaku1 to
                                ' HasseiGaku4.
                                For i = 1 To Tsukisu
                                    newRow.Item("YosanGaku" & i.ToString) = kamokuData(0).Item("HasseiGaku" & (i).ToString)
                                Next
                                ' Without a budget row, months after Tsukisu are left unassigned.
                                If 0 < Yosan.Length Then
                                    ' With Tsukisu 4, YosanGaku5 to YosanGaku12 are copied from
                                    ' the budget row's columns of the same names.
                                    For i = Tsukisu + 1 To 12
                                        newRow.Item("YosanGaku" & i.ToString) = _
                                            Yosan(0).Item("YosanGaku" & (i).ToString)
                                    Next
                                End If

                                ' Appended after both halves are written.
                                KamokuInfo.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)
                            End If
                        Next

                        ' Marks the kind 5 result for post-processing.
                        retSelect = 1

                        ' Branch-local month and balance tables are released once the rows are
                        ' copied.
                        zaiTsukisuCalcLogic = Nothing
                        zaiTsukiInfo.C_ZaiTsukisu.Dispose()
                        kimatsuZandakaData.C_ZaiKamokuZandaka.Dispose()

                    ' Same summation as kiKbn 1 kind 6: department budgets with kikbn '1' are
                    ' added per month for each account.
                    Case 6 '前期予算

                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            ' One row per department holding a kikbn '1' budget for this account.
                            Dim bumonYosanRows() As ZaiBumonYosanData.M_ZaiBumonYosanRow = _
                                CType(ZaiBumonYosan.M_ZaiBumonYosan.Select("KamokuNaibuID = " & kamokuNaibuID & "AND kikbn = '1'"), ZaiBumonYosanData.M_ZaiBumonYosanRow())

                            Dim Yosan1 As Decimal = 0
                            Dim Yosan2 As Decimal = 0
                            Dim Yosan3 As Decimal = 0
                            Dim Yosan4 As Decimal = 0
                            Dim Yosan5 As Decimal = 0
                            Dim Yosan6 As Decimal = 0
                            Dim Yosan7 As Decimal = 0
                            Dim Yosan8 As Decimal = 0
                            Dim Yosan9 As Decimal = 0
                            Dim Yosan10 As Decimal = 0
                            Dim Yosan11 As Decimal = 0
                            Dim Yosan12 As Decimal = 0


                            ' Sums across departments; for example 500 plus 300 in month 2 gives
                            ' Yosan2 of 800, and no rows leave all twelve at 0.
                            For i = 0 To bumonYosanRows.Length - 1
                                Yosan1 += bumonYosanRows(i).YosanGaku1
                                Yosan2 += bumonYosanRows(i).YosanGaku2
                                Yosan3 += bumonYosanRows(i).YosanGaku3
                                Yosan4 += bumonYosanRows(i).YosanGaku4
                                Yosan5 += bumonYosanRows(i).YosanGaku5
                                Yosan6 += bumonYosanRows(i).YosanGaku6
                                Yosan7 += bumonYosanRows(i).YosanGaku7
                                Yosan8 += bumonYosanRows(i).YosanGaku8
                                Yosan9 += bumonYosanRows(i).YosanGaku9
                                Yosan10 += bumonYosanRows(i).YosanGaku10
                                Yosan11 += bumonYosanRows(i).YosanGaku11
                                Yosan12 += bumonYosanRows(i).YosanGaku12
                            Next


                            ' Built from the totals whether or not any department row matched.
                            newRow = KamokuInfo.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                            newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                            newRow.KamokuCode = KamokuRow.KamokuCode
                            newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                            newRow.HyojiName = KamokuRow.HyojiName
                            newRow.YosanGaku1 = Yosan1
                            newRow.YosanGaku2 = Yosan2
                            newRow.YosanGaku3 = Yosan3
                            newRow.YosanGaku4 = Yosan4
                            newRow.YosanGaku5 = Yosan5
                            newRow.YosanGaku6 = Yosan6
                            newRow.YosanGaku7 = Yosan7
                            newRow.YosanGaku8 = Yosan8
                            newRow.YosanGaku9 = Yosan9
                            newRow.YosanGaku10 = Yosan10
                            newRow.YosanGaku11 = Yosan11
                            newRow.YosanGaku12 = Yosan12

                            ' Every master account receives a row in this branch.
                            KamokuInfo.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)

                        Next

                        ' Marks the kind 6 result for post-processing.
                        retSelect = 1

                    ' Same department summation, but over rows with kikbn '0' instead of '1'.
                    Case 7 '当期決算（予算）

                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            ' Only rows with kikbn '0' are selected here, which is the single
                            ' difference from kind 6.
                            Dim bumonYosanRows() As ZaiBumonYosanData.M_ZaiBumonYosanRow = _
                                CType(ZaiBumonYosan.M_ZaiBumonYosan.Select("KamokuNaibuID = " & kamokuNaibuID & "AND kikbn = '0'"), ZaiBumonYosanData.M_ZaiBumonYosanRow())

                            Dim Yosan1 As Decimal = 0
                            Dim Yosan2 As Decimal = 0
                            Dim Yosan3 As Decimal = 0
                            Dim Yosan4 As Decimal = 0
                            Dim Yosan5 As Decimal = 0
                            Dim Yosan6 As Decimal = 0
                            Dim Yosan7 As Decimal = 0
                            Dim Yosan8 As Decimal = 0
                            Dim Yosan9 As Decimal = 0
                            Dim Yosan10 As Decimal = 0
                            Dim Yosan11 As Decimal = 0
                            Dim Yosan12 As Decimal = 0

                            ' Adds each department's month into the matching total; with no
                            ' matching rows every total stays 0.
                            For i = 0 To bumonYosanRows.Length - 1
                                Yosan1 += bumonYosanRows(i).YosanGaku1
                                Yosan2 += bumonYosanRows(i).YosanGaku2
                                Yosan3 += bumonYosanRows(i).YosanGaku3
                                Yosan4 += bumonYosanRows(i).YosanGaku4
                                Yosan5 += bumonYosanRows(i).YosanGaku5
                                Yosan6 += bumonYosanRows(i).YosanGaku6
                                Yosan7 += bumonYosanRows(i).YosanGaku7
                                Yosan8 += bumonYosanRows(i).YosanGaku8
                                Yosan9 += bumonYosanRows(i).YosanGaku9
                                Yosan10 += bumonYosanRows(i).YosanGaku10
                                Yosan11 += bumonYosanRows(i).YosanGaku11
                                Yosan12 += bumonYosanRows(i).YosanGaku12

                            Next


                            ' The row carries master identity plus the summed months.
                            newRow = KamokuInfo.C_ZaiKamokuYosan.NewC_ZaiKamokuYosanRow
                            newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                            newRow.KamokuCode = KamokuRow.KamokuCode
                            newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                            newRow.HyojiName = KamokuRow.HyojiName
                            newRow.YosanGaku1 = Yosan1
                            newRow.YosanGaku2 = Yosan2
                            newRow.YosanGaku3 = Yosan3
                            newRow.YosanGaku4 = Yosan4
                            newRow.YosanGaku5 = Yosan5
                            newRow.YosanGaku6 = Yosan6
                            newRow.YosanGaku7 = Yosan7
                            newRow.YosanGaku8 = Yosan8
                            newRow.YosanGaku9 = Yosan9
                            newRow.YosanGaku10 = Yosan10
                            newRow.YosanGaku11 = Yosan11
                            newRow.YosanGaku12 = Yosan12


                            ' Added for every master account, including accounts whose totals are
                            ' all zero.
                            KamokuInfo.C_ZaiKamokuYosan.AddC_ZaiKamokuYosanRow(newRow)

                        Next

                        ' Marks the kind 7 result for post-processing.
                        retSelect = 1
                End Select


        End Select
        ' Post-processing runs in a fixed order: zero invalid months, then round, then compute
        ' totals, then sort and copy. The rounding therefore sees zeros already in place for
        ' invalid months.
        If retSelect = 1 Then
            '期区分に対する期間情報(月、月数、有効･無効区分)を取得
            retTsukiInfo = ZaiFwTsukisuCalcLogic.GetTsukiInfo(userContext, kiKbn)

            '年間分の分割、有効月のチェック（無効月は0をセット）
            For Tsukisu = 0 To 11

                ' Assumes the month table for kiKbn has at least twelve rows in month order, with
                ' row index 0 mapping to YosanGaku1. If row 3 has YukoKbn False, YosanGaku4 is set
                ' to 0 on every output row.
                If retTsukiInfo.C_ZaiTsukisu(Tsukisu).YukoKbn = False Then
                    ' Applied to every row, including rows whose month was left unassigned by a
                    ' splice branch.
                    For Each kamokuyosan1 As CZaiKamokuYosanData.C_ZaiKamokuYosanRow In KamokuInfo.C_ZaiKamokuYosan
                        kamokuyosan1.Item("YosanGaku" + (Tsukisu + 1).ToString) = 0
                    Next
                End If

            Next

            '予算単位が百円表示の場合、金額の下3ケタを切り捨て
            If kingakuTanniKbn = True Then
                ' Applies to every row and all twelve months, using the imported Math.RoundDown
                ' with a digit argument of -3.
                For Each KamokuYosan2 As CZaiKamokuYosanData.C_ZaiKamokuYosanRow In KamokuInfo.C_ZaiKamokuYosan

                    '予算
                    KamokuYosan2.YosanGaku1 = Math.RoundDown(KamokuYosan2.YosanGaku1, -3) '100円単位
                    KamokuYosan2.YosanGaku2 = Math.RoundDown(KamokuYosan2.YosanGaku2, -3) '100円単位
                    KamokuYosan2.YosanGaku3 = Math.RoundDown(KamokuYosan2.YosanGaku3, -3) '100円単位
                    KamokuYosan2.YosanGaku4 = Math.RoundDown(KamokuYosan2.YosanGaku4, -3) '100円単位
                    KamokuYosan2.YosanGaku5 = Math.RoundDown(KamokuYosan2.YosanGaku5, -3) '100円単位
                    KamokuYosan2.YosanGaku6 = Math.RoundDown(KamokuYosan2.YosanGaku6, -3) '100円単位
                    KamokuYosan2.YosanGaku7 = Math.RoundDown(KamokuYosan2.YosanGaku7, -3) '100円単位
                    KamokuYosan2.YosanGaku8 = Math.RoundDown(KamokuYosan2.YosanGaku8, -3) '100円単位
                    KamokuYosan2.YosanGaku9 = Math.RoundDown(KamokuYosan2.YosanGaku9, -3) '100円単位
                    KamokuYosan2.YosanGaku10 = Math.RoundDown(KamokuYosan2.YosanGaku10, -3) '100円単位
                    KamokuYosan2.YosanGaku11 = Math.RoundDown(KamokuYosan2.YosanGaku11, -3) '100円単位
                    KamokuYosan2.YosanGaku12 = Math.RoundDown(KamokuYosan2.YosanGaku12, -3) '100円単位


                Next
            End If
            ' The working dataset is handed over by reference for the total calculation.
            GetsugakuYosan.KamokuYosanDs = KamokuInfo
            ' Argument 1 is used here, whereas the department method passes 0. The returned object
            ' replaces GetsugakuYosan, so the sort below reads the calculated dataset.
            GetsugakuYosan = YosanCalcLogic.TsukigakuToNenkanGoukeiCalc(userContext, 1, GetsugakuYosan)
            'CSV出力時はDatatableはマーシャルバウンドできないため、Rowに変換
            rows = CType(GetsugakuYosan.KamokuYosanDs.C_ZaiKamokuYosan.Select("", "KamokuCodeChar"), System.Data.DataRow())
            ' DataSet.Merge copies the rows into kamokuYosan in KamokuCodeChar order, so the
            ' returned data does not depend on KamokuInfo, which is disposed next.
            kamokuYosan.Merge(rows)
        End If

        '明示的に開放
        KamokuInfo.C_ZaiKamokuYosan.Dispose()
        ' Setting locals to Nothing only drops references, while Dispose is called on the tables
        ' each dataset owns.
        JissekiInyoKanjoKamokuDac = Nothing
        kanjyoKamoku.M_ZaiKanjoKamoku.Dispose()
        ZaiYosanDac = Nothing
        ZaiYosan.M_ZaiYosan.Dispose()
        ZaiBumonYosanDac = Nothing
        ZaiBumonYosan.M_ZaiBumonYosan.Dispose()
        YosanCalcLogic = Nothing
        zandakaLogic = Nothing
        ' Disposes either the New instance or the balance set read by kiKbn 1 kind 1 or kiKbn 0
        ' kind 2.
        zandakaData.C_ZaiKamokuZandaka.Dispose()

        ' Empty unless a handled combination set retSelect to 1.
        Return kamokuYosan
    End Function

    ''' <summary>
    ''' 部門予算実績因子取得ロジック
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kiKbn">期区分 (0:前期/1:当期)</param>
    ''' <param name="kijyunchiKbn">基準値区分(1:前期実績推定値／2:前期実績／3:当期予算(見込)／4:当期実績（見込)</param>
    ''' <param name="kijyunchiMonth">基準値月</param>
    ''' <param name="bumonNaibuID">部門内部コード</param>
    ''' <param name="kingakuTanniKbn">金額単位区分(True:百円表示 / False:円表示)</param>
    ''' <returns>班分取得(前期:0)、(当期:1)、(前期期首:2)、(当期決算見込み：3)　予算データ(科目予算情報）</returns>
    Public Function BumonJissekiInyo(ByVal userContext As UserContextData, _
                                     ByVal kiKbn As Integer, _
                                     ByVal kijyunchiKbn As Integer, _
                                     ByVal kijyunchiMonth As Integer, _
                                     ByVal bumonNaibuID As Integer, _
                                     ByVal kingakuTanniKbn As Boolean _
                                    ) _
                                    As CZaiBumonKamokuYosanData

        ' Working dataset for the department variant. kiKbn 0 kind 3 replaces it entirely with a
        ' DAC result.
        Dim KamokuInfo As New CZaiBumonKamokuYosanData  '前期繰越金、科目情報
        ' Same gate as the corporate method: 0 means no branch ran, and an empty dataset is
        ' returned.
        Dim retSelect As Integer = 0

        ' Reused per account; each use starts from NewC_ZaiBumonKamokuYosanRow.
        Dim newRow As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow       '科目繰越金

        Dim GetsugakuYosan As New ZaiMsGetsugakuYosanData           '計算用クラス
        ' The dataset actually returned, filled by Merge only after post-processing.
        Dim kamokuYosan As New CZaiBumonKamokuYosanData        '予算データ(科目用)

        ' Loads the account master through SelectInfoMsKanjoKamokuBumon, a separate query from the
        ' corporate method's.
        Dim JissekiInyoKanjoKamokuDac As New ZaiMsJissekiInyoKanjoKamokuDac   '実績因子科目取得DAC
        Dim kanjyoKamoku As New ZaiKanjoKamokuData                            '勘定科目取得
        ' Converts kijyunchiMonth into a month count before the Select Case; a separate instance,
        ' ZaiFwTsukisuCalcLogicB, later supplies month validity.
        Dim ZaiFwTsukisuCalcLogic As New ZaiFwTsukisuCalcLogic           '予算期間ロジッククラス
        Dim YosanCalcLogic As New ZaiMsYosanCalcLogic                         '予算計算ロジック
        Dim zandakaLogic As New ZaiFw2ZandakaLogic                   '関数残高ロジッククラス
        ' Created with New so the variable is not Nothing at the final Dispose when no branch
        ' reads balances.
        Dim zandakaData As New CZaiBumonZandakaData               '科目残高データ
        ' Department balance rows for one account; only element 0 is read.
        Dim kamokuData() As CZaiBumonZandakaData.C_ZaiBumonZandakaRow
        Dim rows() As System.Data.DataRow
        Dim i As Integer
        ' A one-element array, because GetBumonZandakaInfo takes an array of department IDs and
        ' only the requested department is wanted here.
        Dim bumonNaibuArray(0) As Integer
        Dim retTsukiInfo As CZaiTsukisuData           '期間情報
        Dim ZaiFwTsukisuCalcLogicB As New ZaiFwTsukisuCalcLogic           '予算期間ロジッククラス
        ' Holds the month count from ConvertTsukiToTsukisu for the splice branches, then is reused
        ' as the 0 to 11 loop index in post-processing.
        Dim Tsukigaku As Integer
        Dim kamokuNaibuID As Integer

        ' Fills the single slot before any balance read uses the array.
        bumonNaibuArray(0) = bumonNaibuID

        '勘定科目取得
        kanjyoKamoku = CType(JissekiInyoKanjoKamokuDac.SelectInfoMsKanjoKamokuBumon(userContext.JimushoID, _
                                                                              userContext.Komonsaki.NaibuID), ZaiKanjoKamokuData)
        ' Computed for every call, though only kiKbn 0 kinds 4 and 5 use it. Unlike the corporate
        ' method, it is obtained from a conversion call instead of selecting a month row.
        Tsukigaku = ZaiFwTsukisuCalcLogic.ConvertTsukiToTsukisu(userContext, 1, kijyunchiMonth)

        ' Only 0 and 1 have branches; other kiKbn values return an empty dataset.
        Select Case kiKbn

            ' Within kiKbn 1 only kind 1 builds rows; any other kind leaves retSelect at 0.
            Case 1 '当期

                Select Case kijyunchiKbn

                    ' Copies twelve actuals from department balance set 2 for each account that
                    ' has a balance row.
                    Case 1 '前期実績推定値

                        '科目残高Read処理
                        zandakaData = zandakaLogic.GetBumonZandakaInfo(userContext, 2, bumonNaibuArray)

                        '繰越金取得
                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            ' The department filters quote the ID, giving "KamokuNaibuID = '15'"
                            ' for an ID of 15.
                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            '班分取得(前期:0,当期:1,前期過年度:2)
                            kamokuData = CType(zandakaData.C_ZaiBumonZandaka.Select("KamokuNaibuID = '" & kamokuNaibuID & "'"), CZaiBumonZandakaData.C_ZaiBumonZandakaRow())

                            ' Accounts without a balance row for this department are skipped.
                            If 0 < kamokuData.Length Then

                                newRow = KamokuInfo.C_ZaiBumonKamokuYosan.NewC_ZaiBumonKamokuYosanRow
                                newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                                newRow.KamokuCode = KamokuRow.KamokuCode
                                newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                                newRow.HyojiName = KamokuRow.HyojiName
                                ' The department ID and code come from the balance row, not from
                                ' the bumonNaibuID parameter.
                                newRow.BumonNaibuID = kamokuData(0).BumonNaibuID
                                newRow.BumonCode = kamokuData(0).BumonCode
                                '実績を取得
                                newRow.YosanGaku1 = kamokuData(0).HasseiGaku1
                                newRow.YosanGaku2 = kamokuData(0).HasseiGaku2
                                newRow.YosanGaku3 = kamokuData(0).HasseiGaku3
                                newRow.YosanGaku4 = kamokuData(0).HasseiGaku4
                                newRow.YosanGaku5 = kamokuData(0).HasseiGaku5
                                newRow.YosanGaku6 = kamokuData(0).HasseiGaku6
                                newRow.YosanGaku7 = kamokuData(0).HasseiGaku7
                                newRow.YosanGaku8 = kamokuData(0).HasseiGaku8
                                newRow.YosanGaku9 = kamokuData(0).HasseiGaku9
                                newRow.YosanGaku10 = kamokuData(0).HasseiGaku10
                                newRow.YosanGaku11 = kamokuData(0).HasseiGaku11
                                newRow.YosanGaku12 = kamokuData(0).HasseiGaku12
                                ' Appended after all columns are set.
                                KamokuInfo.C_ZaiBumonKamokuYosan.AddC_ZaiBumonKamokuYosanRow(newRow)

                            End If

                        Next
                        ' Marks the kind 1 result for post-processing.
                        retSelect = 1
                End Select

            ' Within kiKbn 0, kinds 2 to 5 build rows; any other kind leaves the result empty.
            Case 0 '前期

                Select Case kijyunchiKbn

                    ' Same copy as kiKbn 1 kind 1, but from department balance set 1.
                    Case 2 '前期

                        '科目残高Read処理(過年度処理)
                        zandakaData = zandakaLogic.GetBumonZandakaInfo(userContext, 1, bumonNaibuArray)

                        ' One row per master account with a match in balance set 1.
                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            '班分取得(前期:0,当期:1,前期過年度:2)
                            kamokuData = CType(zandakaData.C_ZaiBumonZandaka.Select("KamokuNaibuID = '" & kamokuNaibuID & "'"), CZaiBumonZandakaData.C_ZaiBumonZandakaRow())

                            ' Only the first matching balance row is used; the guard avoids
                            ' indexing an empty array.
                            If 0 < kamokuData.Length Then

                                newRow = KamokuInfo.C_ZaiBumonKamokuYosan.NewC_ZaiBumonKamokuYosanRow
                                newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                                newRow.KamokuCode = KamokuRow.KamokuCode
                                newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                                newRow.HyojiName = KamokuRow.HyojiName
                                ' Department identity again comes from the matched balance row.
                                newRow.BumonNaibuID = kamokuData(0).BumonNaibuID
                                newRow.BumonCode = kamokuData(0).BumonCode
                                '実績を取得
                                newRow.YosanGaku1 = kamokuData(0).HasseiGaku1
                                newRow.YosanGaku2 = kamokuData(0).HasseiGaku2
                                newRow.YosanGaku3 = kamokuData(0).HasseiGaku3
                                newRow.YosanGaku4 = kamokuData(0).HasseiGaku4
                                newRow.YosanGaku5 = kamokuData(0).HasseiGaku5
                                newRow.YosanGaku6 = kamokuData(0).HasseiGaku6
                                newRow.YosanGaku7 = kamokuData(0).HasseiGaku7
                                newRow.YosanGaku8 = kamokuData(0).HasseiGaku8
                                newRow.YosanGaku9 = kamokuData(0).HasseiGaku9
                                newRow.YosanGaku10 = kamokuData(0).HasseiGaku10
                                newRow.YosanGaku11 = kamokuData(0).HasseiGaku11
                                newRow.YosanGaku12 = kamokuData(0).HasseiGaku12
                                KamokuInfo.C_ZaiBumonKamokuYosan.AddC_ZaiBumonKamokuYosanRow(newRow)
                            End If
                        Next
                        ' Marks the kind 2 result for post-processing.
                        retSelect = 1

                    ' Kind 3 does not loop over the master. It replaces KamokuInfo with whatever
                    ' the DAC returns for this department with argument 1, and that result then
                    ' receives the same post-processing.
                    Case 3 '当期予算

                        Dim yosanDac As New ZaiMsBumonYosanDac()
                        ' Assigning here discards the dataset created by New at the top, so the
                        ' Dispose at the end acts on the DAC's dataset.
                        KamokuInfo = CType(yosanDac.SelectInfoMsKamokuYosan(bumonNaibuID, 1, userContext.JimushoID, userContext.Komonsaki.NaibuID), CZaiBumonKamokuYosanData)
                        retSelect = 1
                        ' Marks the kind 3 result for post-processing.
                        yosanDac = Nothing

                    ' Splits at Tsukigaku: months 1 to Tsukigaku come from department balance set
                    ' 1, and the later months from balance set 2.
                    Case 4 ' 当期実績（見込）

                        ' Branch-local balance tables, disposed at the end of this Case.
                        Dim zenzanZandakaData As New CZaiBumonZandakaData               '科目残高データ
                        Dim zentouZandakaData As New CZaiBumonZandakaData               '科目残高データ

                        ' Balance set 1 for the requested department supplies the early months.
                        zenzanZandakaData = zandakaLogic.GetBumonZandakaInfo(userContext, 1, bumonNaibuArray)

                        '当期末(見込み)
                        zentouZandakaData = zandakaLogic.GetBumonZandakaInfo(userContext, 2, bumonNaibuArray)

                        '繰越金取得
                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku
                            ' Used in the quoted filters against both balance sets.
                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            '班分取得(前期:0,当期:1,前期過年度:2)
                            Dim kamokuDataZan() As CZaiBumonZandakaData.C_ZaiBumonZandakaRow
                            ' Early-month source for this account.
                            kamokuDataZan = CType(zenzanZandakaData.C_ZaiBumonZandaka.Select("KamokuNaibuID = '" & kamokuNaibuID & "'"), CZaiBumonZandakaData.C_ZaiBumonZandakaRow())
                            '越期末データ
                            Dim kamokuDataTou() As CZaiBumonZandakaData.C_ZaiBumonZandakaRow
                            ' Later-month source for this account.
                            kamokuDataTou = CType(zentouZandakaData.C_ZaiBumonZandaka.Select("KamokuNaibuID = '" & kamokuNaibuID & "'"), CZaiBumonZandakaData.C_ZaiBumonZandakaRow())

                            ' A row is built if either set has the account; months from a missing
                            ' source stay unassigned.
                            If 0 < kamokuDataZan.Length OrElse 0 < kamokuDataTou.Length Then

                                newRow = KamokuInfo.C_ZaiBumonKamokuYosan.NewC_ZaiBumonKamokuYosanRow
                                ' BumonNaibuID comes from the parameter here, so the row carries
                                ' the requested department even when only one set matched.
                                newRow.BumonNaibuID = bumonNaibuID
                                newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                                newRow.KamokuCode = KamokuRow.KamokuCode
                                newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                                newRow.HyojiName = KamokuRow.HyojiName

                                If 0 < kamokuDataZan.Length Then
                                    ' Set from the first set and overwritten by the second set's
                                    ' code when both match.
                                    newRow.BumonCode = kamokuDataZan(0).BumonCode
                                    '実績を取得
                                    For i = 1 To Tsukigaku
                                        ' With Tsukigaku 6, HasseiGaku1 to HasseiGaku6 fill
                                        ' YosanGaku1 to YosanGaku6; the names are built as
                                        ' strings, so i must stay in 1 to 12.
                                        newRow.Item("YosanGaku" & i.ToString) = kamokuDataZan(0).Item("HasseiGaku" & i.ToString)
                                    Next
                                End If

                                ' Checked separately so an account found only in the second set
                                ' still gets its later months.
                                If 0 < kamokuDataTou.Length Then
                                    newRow.BumonCode = kamokuDataTou(0).BumonCode
                                    '実績末を取得
                                    For i = Tsukigaku + 1 To 12
                                        ' With Tsukigaku 6, months 7 to 12 come from the second
                                        ' set; with Tsukigaku 12 this loop does not run.
                                        newRow.Item("YosanGaku" & i.ToString) = kamokuDataTou(0).Item("HasseiGaku" & i.ToString)
                                    Next
                                End If

                                ' Appended once per account after both halves are written.
                                KamokuInfo.C_ZaiBumonKamokuYosan.AddC_ZaiBumonKamokuYosanRow(newRow)


                            End If
                        Next
                        ' Marks the kind 4 result before the branch-local balance tables are
                        ' disposed.
                        retSelect = 1
                        zenzanZandakaData.C_ZaiBumonZandaka.Dispose()
                        zentouZandakaData.C_ZaiBumonZandaka.Dispose()

                    ' Months 1 to Tsukigaku come from department balance set 1, and the remaining
                    ' months from this department's budget fetched with argument 1.
                    Case 5 '当期決算見込

                        ' Branch-local balance table, disposed at the end of this Case.
                        Dim zandakaDataKIZAN As New CZaiBumonZandakaData               '科目残高データ

                        '科目残高Read処理(過年度処理)
                        zandakaDataKIZAN = zandakaLogic.GetBumonZandakaInfo(userContext, 1, bumonNaibuArray)

                        '部門予算
                        Dim ZaiBumonYosan As New ZaiMsBumonYosanDac()
                        ' In this branch the name ZaiBumonYosan holds the DAC, not budget data;
                        ' the data goes into bumonYosanData.
                        Dim bumonYosanData As New CZaiBumonKamokuYosanData
                        Dim kamokuYosanData() As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow

                        ' Same DAC call as kind 3, but used here only as the source for the months
                        ' after Tsukigaku.
                        bumonYosanData = CType(ZaiBumonYosan.SelectInfoMsKamokuYosan(bumonNaibuID, 1, userContext.JimushoID, userContext.Komonsaki.NaibuID), CZaiBumonKamokuYosanData)

                        ' A row is produced only for accounts with an actual in balance set 1.
                        For Each KamokuRow As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow In kanjyoKamoku.M_ZaiKanjoKamoku

                            kamokuNaibuID = KamokuRow.KamokuNaibuID
                            '班分取得(前期:0,当期:1,前期過年度:2)
                            Dim kamokuData2() As CZaiBumonZandakaData.C_ZaiBumonZandakaRow
                            ' Actual rows for this account; only element 0 is read.
                            kamokuData2 = CType(zandakaDataKIZAN.C_ZaiBumonZandaka.Select("KamokuNaibuID = '" & kamokuNaibuID & "'"), CZaiBumonZandakaData.C_ZaiBumonZandakaRow())

                            '越期末データ
                            kamokuYosanData = CType(bumonYosanData.C_ZaiBumonKamokuYosan.Select("KamokuNaibuID = '" & kamokuNaibuID & "'"), CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow())

                            ' An account with a budget but no actual is omitted.
                            If 0 < kamokuData2.Length Then
                                newRow = KamokuInfo.C_ZaiBumonKamokuYosan.NewC_ZaiBumonKamokuYosanRow
                                ' The department ID comes from the balance row. BumonCode is set
                                ' below only when a budget row exists, so otherwise it stays
                                ' unassigned.
                                newRow.BumonNaibuID = kamokuData2(0).BumonNaibuID
                                newRow.KamokuNaibuID = KamokuRow.KamokuNaibuID
                                newRow.KamokuCode = KamokuRow.KamokuCode
                                newRow.KamokuCodeChar = KamokuRow.KamokuCodeChar
                                newRow.HyojiName = KamokuRow.HyojiName
                                '当期実績見込みを取得
                                For i = 1 To Tsukigaku
                                    newRow.Item("YosanGaku" & i.ToString) = kamokuData2(0).Item("HasseiGaku" & i.ToString)
                                Next

                                ' Without a budget row, months after Tsukigaku stay unassigned.
                                If 0 < kamokuYosanData.Length Then
                                    newRow.BumonCode = kamokuYosanData(0).BumonCode
                                    '当期予算を取得
                                    For i = Tsukigaku + 1 To 12
                                        ' With Tsukigaku 3, months 4 to 12 are copied from the
                                        ' budget row's columns of the same names.
                                        newRow.Item("YosanGaku" & i.ToString) = kamokuYosanData(0).Item("YosanGaku" & i.ToString)
                                    Next

                                End If
                                ' Appended after both halves are written.
                                KamokuInfo.C_ZaiBumonKamokuYosan.AddC_ZaiBumonKamokuYosanRow(newRow)
                            End If
                        Next
                        ' Marks the kind 5 result before its local tables are released.
                        retSelect = 1

                        ' The actuals and budget data are no longer needed once copied into
                        ' KamokuInfo's rows.
                        zandakaDataKIZAN.C_ZaiBumonZandaka.Dispose()
                        ZaiBumonYosan = Nothing
                        bumonYosanData.C_ZaiBumonKamokuYosan.Dispose()
                End Select

        End Select
        ' Same ordered post-processing as the corporate method: zero invalid months, round,
        ' compute totals, then sort and copy.
        If retSelect = 1 Then
            '期区分に対する期間情報(月、月数、有効･無効区分)を取得
            retTsukiInfo = ZaiFwTsukisuCalcLogicB.GetTsukiInfo(userContext, kiKbn)

            '年間分の分割、有効月のチェック（無効月は0をセット）
            For Tsukigaku = 0 To 11

                ' Assumes at least twelve month rows in month order, with index 0 mapping to
                ' YosanGaku1. An invalid month is zeroed on every row, including rows a DAC branch
                ' supplied.
                If retTsukiInfo.C_ZaiTsukisu(Tsukigaku).YukoKbn = False Then
                    ' Applied to every row regardless of which branch built it.
                    For Each kamokuyosan1 As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow In KamokuInfo.C_ZaiBumonKamokuYosan
                        kamokuyosan1.Item("YosanGaku" + (Tsukigaku + 1).ToString) = 0
                    Next
                End If

            Next

            '予算単位が百円表示の場合、金額の下3ケタを切り捨て
            If kingakuTanniKbn = True Then
                ' Applies to every row and all twelve months, after invalid months have already
                ' been set to 0.
                For Each KamokuYosan2 As CZaiBumonKamokuYosanData.C_ZaiBumonKamokuYosanRow In KamokuInfo.C_ZaiBumonKamokuYosan

                    '予算
                    KamokuYosan2.YosanGaku1 = Math.RoundDown(KamokuYosan2.YosanGaku1, -3) '100円単位
                    KamokuYosan2.YosanGaku2 = Math.RoundDown(KamokuYosan2.YosanGaku2, -3) '100円単位
                    KamokuYosan2.YosanGaku3 = Math.RoundDown(KamokuYosan2.YosanGaku3, -3) '100円単位
                    KamokuYosan2.YosanGaku4 = Math.RoundDown(KamokuYosan2.YosanGaku4, -3) '100円単位
                    KamokuYosan2.YosanGaku5 = Math.RoundDown(KamokuYosan2.YosanGaku5, -3) '100円単位
                    KamokuYosan2.YosanGaku6 = Math.RoundDown(KamokuYosan2.YosanGaku6, -3) '100円単位
                    KamokuYosan2.YosanGaku7 = Math.RoundDown(KamokuYosan2.YosanGaku7, -3) '100円単位
                    KamokuYosan2.YosanGaku8 = Math.RoundDown(KamokuYosan2.YosanGaku8, -3) '100円単位
                    KamokuYosan2.YosanGaku9 = Math.RoundDown(KamokuYosan2.YosanGaku9, -3) '100円単位
                    KamokuYosan2.YosanGaku10 = Math.RoundDown(KamokuYosan2.YosanGaku10, -3) '100円単位
                    KamokuYosan2.YosanGaku11 = Math.RoundDown(KamokuYosan2.YosanGaku11, -3) '100円単位
                    KamokuYosan2.YosanGaku12 = Math.RoundDown(KamokuYosan2.YosanGaku12, -3) '100円単位


                Next
            End If
            ' Hands the working dataset to the calculation through the BumonKamokuYosanDs
            ' property.
            GetsugakuYosan.BumonKamokuYosanDs = KamokuInfo
            ' Argument 0 is used here, against 1 in the corporate method. The returned object
            ' replaces GetsugakuYosan, so the sort reads the calculated dataset.
            GetsugakuYosan = YosanCalcLogic.TsukigakuToNenkanGoukeiCalc(userContext, 0, GetsugakuYosan)
            'CSV出力時はDatatableはマーシャルバウンドできないため、Rowに変換
            rows = CType(GetsugakuYosan.BumonKamokuYosanDs.C_ZaiBumonKamokuYosan.Select("", "BumonCode , KamokuCodeChar"), System.Data.DataRow())
            ' Rows are copied in BumonCode then KamokuCodeChar order, so the returned dataset does
            ' not depend on KamokuInfo, which is disposed next.
            kamokuYosan.Merge(rows)

        End If

        '明示的に開放
        KamokuInfo.C_ZaiBumonKamokuYosan.Dispose()
        ' Setting locals to Nothing only drops references; the owned tables are disposed
        ' separately.
        JissekiInyoKanjoKamokuDac = Nothing
        kanjyoKamoku.M_ZaiKanjoKamoku.Dispose()
        ZaiFwTsukisuCalcLogic = Nothing
        YosanCalcLogic = Nothing
        zandakaLogic = Nothing
        ' Disposes either the New instance or the balance set read by kiKbn 1 kind 1 or kiKbn 0
        ' kind 2.
        zandakaData.C_ZaiBumonZandaka.Dispose()
        ' Empty unless a handled combination set retSelect to 1.
        Return kamokuYosan

    End Function


#End Region

End Class
