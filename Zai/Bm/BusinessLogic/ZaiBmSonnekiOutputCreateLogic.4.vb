' Builds the detail rows of the department profit and loss report, one dataset per month from
' TsukisuFrom to TsukisuTo. Each report line is made of all order rows sharing a GyoRenban. For it
' the method sums whole-company actual or budget amounts and may write them as column 1. It then
' lays each department group across rows of at most maxKesu columns, with ratios and a remainder
' column. Total-account lines listed in gokeiKamokuData also get allocation lines under their
' detail rows. Group lists and the remainder column come per month from m_bumonInfoList and
' m_sonotaInfoList, the same lists BumonKamokuYosanHeader reads by month index for its "その他"
' column.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Library.Math
Imports Jalnorex.Ixvorio.Zai.Bm.Data

Partial Public Class ZaiBmSonnekiOutputCreateLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

#Region "Privateメソッド"

    ''' <summary>
    ''' 部門別の明細データ作成処理
    ''' </summary>
    ''' <param name="maxKesu">明細の行数</param>
    ''' <param name="bmSonnekiInputData">条件入力データ</param>
    ''' <param name="chohyoOrderExData">表用の出力順序データ</param>
    ''' <param name="kamokuZandakaData">勘定科目残高データ用データセット(科目番号が入っているもの)</param>
    ''' <param name="gokeiKamokuZandakaData">勘定科目残高データ用データセット(合計科目の場合)</param>
    ''' <param name="bumonGokeiZanData">部門合計残高データ用データセット</param>
    ''' <param name="bumonNaibuID">部門内部IDデータ</param>
    ''' <param name="bumonInfoList">部門情報リスト</param>
    ''' <param name="kamokuYosanData">勘定科目予算データ用データセット(科目内部IDが入っているもの)</param>
    ''' <param name="gokeiKamokuYosanData">勘定科目予算データ用データセット(合計科目内部IDが入っているもの)</param>
    ''' <param name="tsukisuData">月数データ</param>
    ''' <param name="gokeiKamokuData">合計科目データ</param>
    ''' <param name="naibuIDcondition">内部IDコンディション値保持</param>
    ''' <param name="bumonGokeiKamokuYosanData">部門合計科目予算データ用データセット</param>
    ''' <param name="isAllFlag">部門リストを月ごとに切り替えない場合 True</param>
    ''' <returns>明細データ一覧</returns>
    Private Function BumonKamokuYosanMeisai(ByVal maxKesu As Integer _
                                            , ByVal bmSonnekiInputData As ZaiBmSonnekiInputData _
                                            , ByVal chohyoOrderExData As Fw.Data.VZaiChohyoOrderExData _
                                            , ByVal kamokuZandakaData As Fw2.Data.CZaiKamokuZandakaData _
                                            , ByVal gokeiKamokuZandakaData As Fw2.Data.CZaiGokeiKamokuZandakaData _
                                            , ByVal bumonGokeiZanData As Fw2.Data.CZaiBumonGokeiZandakaData _
                                            , ByVal bumonNaibuID() As Integer _
                                            , ByVal bumonInfoList As ArrayList _
                                            , ByVal kamokuYosanData As Ms.Data.CZaiKamokuYosanData _
                                            , ByVal gokeiKamokuYosanData As Ms.Data.CZaiGokeiKamokuYosanData _
                                            , ByVal tsukisuData As Fw.Data.CZaiTsukisuData _
                                            , ByVal gokeiKamokuData As ArrayList _
                                            , ByVal naibuIDcondition As Text.StringBuilder _
                                            , ByVal bumonGokeiKamokuYosanData As Ms.Data.CZaiBumonGokeiKamokuYosanData _
                                            , ByVal isAllFlag As Boolean) As Fw2.Data.CZaiBumonSonnekiOutputMeisaiData()


        '残高
        Dim kamokuZan As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        ' Total-account balance rows of the current line, selected by every GokeiNaibuID in
        ' kamokuInNaibuID. They are passed through GokeiKamokuZandaka before their amounts are
        ' summed.
        Dim gokeiKamokuZan As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
        '予算
        Dim kamokuYosanRows As Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow()
        ' Total-account budget rows of the current line. For a normal month they are filtered
        ' through GokeiKamokuYosan. For month 13 they are read directly.
        Dim gokeiKamokuYosanRows As Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow()
        ' The order rows of the current table pass. They are reloaded for each hyoIndex, so lines
        ' of the first pass are always written before lines of the second within one month's
        ' dataset.
        Dim gyoData As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow()

        'For objectの宣言
        Dim i As Integer
        ' Loop index over gyoData. It is also moved forward at the end of each pass, so the order
        ' rows already merged into one report line are not visited again.
        Dim j As Integer
        Dim k As Integer
        ' Pass number. Pass 1 takes HyoKbn 3 and 4 rows sorted by GyoRenban and codes, and pass 2
        ' takes HyoKbn 5 rows sorted by GyoRenban alone.
        Dim hyoIndex As Integer

        '伝票月分
        Dim l As Integer

        ' The filter of the current pass. The GyoRenban lookup for each line appends to it, so the
        ' grouped rows always come from the same HyoKbn set as gyoData.
        Dim selectCondition As String  '抽出条件文字列
        Dim sortConditon As String     'ソート文字列
        ' Becomes "0" for account lines and "1" for total-account lines and goes into the
        ' KamokuKbn filter of the department lookups. A line with any other GyoKbn keeps the value
        ' from an earlier line.
        Dim kamokuKbn As String '科目区分(0:科目、1:合計科目)

        Dim arrayListBumon() As ArrayList              '部門マスタ
        Dim kessanFlag As Integer

        '返り値の設定
        Dim returnData() As Fw2.Data.CZaiBumonSonnekiOutputMeisaiData
        ' Index of the last month dataset, which is the month count minus one.
        Dim tsukisu As Integer

        '部門別内の連番
        Dim bumonNaibuRenban As Integer

        ' All order rows of the current report line. The first element supplies GyoKbn, SeifuKbn
        ' and layout, and the whole array feeds SetWhereCondition and GetKamokuRate.
        Dim kamokuInNaibuID() As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow

        ' The row being filled for the first department group. With a whole-company line its
        ' column 1 holds the company total, and the remainder and ratio code reads HasseiKingaku1
        ' and RuikeiKingaku1 from it.
        Dim dLastRow As Fw2.Data.CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow
        ' Every detail row added for the current line, in the order added, including separate
        ' remainder rows. The allocation section copies these rows to place one allocation line
        ' under each of them.
        Dim rowList As ArrayList

        ' Whole-company occurrence amount for account lines. It is built by the HyojiKingaku 1
        ' branch and stays 0 for total-account lines, so only one of the account and total-account
        ' sums is ever non-zero for a line.
        Dim kamokuInHasseiKingaku As Decimal                '科目の内部の発生金額
        Dim kamokuInKessanNashiHasseiKingaku As Decimal     '科目の内部の決算前発生金額
        ' Holds the balance rows returned by KamokuZandaka, not amounts. The same list goes to
        ' every CheckChohyoOrderExRow call for the line.
        Dim kamokuInKessanNasiHasseiKingakuArray As ArrayList '科目の内部の決算前発生金額配列格納

        Dim kamokuInRuikeiKingaku As Decimal       '科目の内部の累計金額
        Dim kamokuInKessanRuikeiKingaku As Decimal '科目の内部の決算累計金額

        ' Holds the budget rows returned by KamokuYosan. It stays an empty list on month 13,
        ' because that branch reads kamokuYosanRows directly.
        Dim kamokuInYosanGakuArray As ArrayList '科目の内部の予算金額を保持するArray

        Dim kamokuInYosanGaku As Decimal          '科目の内部の予算額
        Dim kamokuInRuikeiYosanGaku As Decimal    '科目の内部の累計予算額
        Dim kamokuInZenkiRuikei As Decimal        '科目の内部の前期累計額

        Dim goukeiInHasseiKingaku As Decimal          '合計の内部の発生金額
        Dim goukeiInKessanNashiHasseiKingaku As Decimal    '合計の内部の決算前発生金額
        Dim goukeiInKessanNasiHasseiKingakuArray As ArrayList '合計の内部の決算前発生金額配列格納
        Dim goukeiInRuikeiKingaku As Decimal          '合計の内部の累計金額
        Dim goukeiInKessanRuikeiKingaku As Decimal    '合計の内部の決算累計金額
        Dim goukeiInYosanGaku As Decimal          '合計の内部の予算額
        Dim goukeiInRuikeiYosanGaku As Decimal    '合計の内部の累計予算額
        Dim goukeiInZenkiRuikei As Decimal        '合計の内部の前期累計額
        ' Holds the rows returned by GokeiKamokuYosan. It stays empty when l is 13 or the line is
        ' not a total-account line.
        Dim goukeiInYosanGakuArray As ArrayList '合計の内部の予算額を保持するArray

        ' Grows by each department's allocation base across all groups of the line. The remainder
        ' ratio subtracts it from zenshaYosanGaku.
        Dim goukeiKingakuSum As Decimal          '共通費配賦額の合計
        Dim zenshaYosanGaku As Decimal           '前社の基準額

        ' Column number on the row currently being filled, from 1 to maxKesu. The value maxKesu +
        ' 1 after a full row signals that the next department needs a new row.
        Dim gyouRenban As Integer               '行連番

        Dim kessanFlag2 As Integer
        Dim isRowCopy As Boolean
        ' Set once the group's first row reaches maxKesu columns. Later departments of the same
        ' group then go into dr3 rows instead of dLastRow.
        Dim newKesuFlag As Boolean

        Dim kamokuZan1 As Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim gokeiKamokuZan1 As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow
        Dim bumonGokeiKamoyosanRow As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        Dim i1 As Integer
        Dim kamokuYosan1 As Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow
        Dim i3 As Integer, i2 As Integer
        Dim gokeiKamokuYosan1 As Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow
        Dim i4 As Integer, i5 As Integer
        ' The whole-company ratio base. It is reset to 0 for every line before it is looked up.
        Dim standardBumonKingaku As Decimal
        Dim bumonGokeiZanKamoku As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        ' True while the current balance row's GokeiNaibuID has not yet been seen in listRow1.
        Dim isExistsInKamoku As Boolean
        ' Same test as isExistsInKamoku, made for budget rows against listRow2.
        Dim check As Boolean
        ' Department total-account balance rows that BumonGokeiZan keeps for the month and GyoKbn.
        Dim kamokuList As ArrayList
        Dim yosanRowList As ArrayList
        Dim gokeiZanRow As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
        Dim goukeiKamokuYosan As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        ' Column 1 occurrence amount captured after the group's first department. It is the base
        ' that SetKoseihi uses for that group's later columns.
        Dim zenshaHasseiKingaku As Decimal      '部門１行目の発生金額
        Dim zenshaRuikeiKingaku As Decimal      '部門１行目の累計金額
        ' Running sum of the occurrence amounts this group's departments wrote. Column 1 minus
        ' this sum gives the remainder.
        Dim standardBumonKingakuZenSha As Decimal
        ' Running sum of the cumulative amounts this group's departments wrote, used the same way
        ' for the cumulative remainder.
        Dim standardBumonRuikeiKingakuSum As Decimal

        ' Each drChohyoOrder variable holds the order row that CheckChohyoOrderExRow picks for one
        ' finished output row. That row is then handed to SetOtherMeisai to fill the layout
        ' fields.
        Dim drChohyoOrder As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim drChohyoOrder1 As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim drChohyoOrder2 As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim drChohyoOrder3 As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim drChohyoOrder4 As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        Dim drChohyoOrder5 As Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow
        ' A separate remainder row made when the remainder does not fit on an overflow row.
        ' dRowCopy1 plays the same part for the first row.
        Dim dRowCopy As Fw2.Data.CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow
        Dim dRowCopy1 As Fw2.Data.CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow

        ' A copied detail row whose layout keys are copied onto an allocation line.
        Dim dr2 As Fw2.Data.CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow
        ' Stays True while an allocation line finishes the rest of its group. False means the
        ' group continues on the next allocation line.
        Dim setCheck As Boolean
        Dim listRow As ArrayList
        Dim listRow1 As ArrayList
        Dim listRow2 As ArrayList
        ' The department info row for the column being filled on an allocation line.
        Dim chohyoOrderExRow As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
        Dim otherBumonGokeiZanDr As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow()
        Dim otherBumonGokeiKamokuYosanDr As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()
        ' Loop index over the balance rows returned by BumonGokeiZan.
        Dim jk As Integer

        ' Overflow row for departments after the group's first row is full. It is assigned only
        ' when a new row is opened, so it always refers to the latest overflow row.
        Dim dr3 As Fw2.Data.CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow
        ' True when the line's InyoKamokuNaibuID appears in gokeiKamokuData, which decides whether
        ' allocation lines are written.
        Dim isHaifuKamoku As Boolean
        ' The allocation line being built under one detail row.
        Dim nextSettei As Fw2.Data.CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow
        ' The department group whose allocation amounts are being laid out.
        Dim listKyotuhaifugaku As ArrayList

        ' One dataset is made per month in the range, ends included. For example, TsukisuFrom 4
        ' and TsukisuTo 6 give tsukisu 2, three datasets, and l running 4, 5, 6.
        tsukisu = bmSonnekiInputData.TsukisuTo - bmSonnekiInputData.TsukisuFrom
        ' If TsukisuTo is below TsukisuFrom, tsukisu is negative. The array then has no elements,
        ' no loop below runs, and an empty array is returned.
        ReDim returnData(tsukisu)
        '作成するデータセットを月数分用意する
        For i = 0 To tsukisu
            ' Each month gets its own dataset, so rows of different months never share a table.
            returnData(i) = New Fw2.Data.CZaiBumonSonnekiOutputMeisaiData
        Next i
        gyoData = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
        ' l is the column suffix used for every amount lookup, as in "HasseiGaku" & l or
        ' "YosanGaku" & l. It goes up by one at the end of each meisai pass. The value 13 takes
        ' separate budget branches that use NenYosanGaku and YosanGaku12 instead of a per-month
        ' column.
        l = bmSonnekiInputData.TsukisuFrom
        ' k is set to 1 here and never changed in this method. It is multiplied into every
        ' standard and allocation amount below.
        k = 1
        ReDim arrayListBumon(tsukisu)
        ' kessanFlag is the column number that receives the remainder (the whole-company amount
        ' not assigned to a listed department). It starts at maxKesu and is replaced per month
        ' when isAllFlag is False.
        kessanFlag = maxKesu
        ' ReDim without Preserve gives a new array with every month set to False. A month becomes
        ' True only when one of its remainders is non-zero, so flags from an earlier call are not
        ' kept.
        ReDim sonotaFlag(tsukisu)
        ' meisai indexes the datasets and the month lists, while l holds the month number used in
        ' column names. Both go up by one per pass.
        For meisai = 0 To tsukisu
            ' When isAllFlag is False, the department groups and the remainder column come from
            ' that month's entries in m_bumonInfoList and m_sonotaInfoList. This makes the layout
            ' differ from month to month.
            If isAllFlag = False Then
                bumonInfoList = New ArrayList
                ' The list holds one ArrayList per department group, and each group holds
                ' department info rows, as the casts below show. The order of the groups decides
                ' the Renban order of the output rows.
                bumonInfoList = m_bumonInfoList(meisai)
                ' The remainder column for this month. Amounts and ratios are written to
                ' "HasseiKingaku", "RuikeiKingaku" and "Koseihi" with this number as suffix.
                kessanFlag = m_sonotaInfoList(meisai)
            End If
            '表用順序情報を部門従属データテーブルにセット
            For hyoIndex = 1 To 2
                ' Pass 1 takes HyoKbn 3 and 4 and pass 2 takes HyoKbn 5.
                If hyoIndex = 1 Then
                    selectCondition = "(HyoKbn = 3 OR HyoKbn = 4)"
                    ' The primary sort on GyoRenban keeps the rows of one line next to each other,
                    ' which the skip at the end of the j loop depends on.
                    sortConditon = "GyoRenban ASC,KamokuCodeChar ASC,GokeiCodeChar ASC"
                Else
                    selectCondition = "HyoKbn = 5"
                    sortConditon = "GyoRenban ASC"
                End If
                ' The loop bound below is fixed from this array's length when the loop starts.
                gyoData = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(selectCondition, sortConditon), _
                    Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())
                '表用の行数分のレコードを読み込み
                For j = 0 To gyoData.Length - 1
                    '初期化
                    dLastRow = returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.NewC_ZaiBumonSonnekiOutputMeisaiRow
                    ' Every order row with the same GyoRenban makes up one report line, and their
                    ' accounts are summed together. kamokuInNaibuID(0) always exists because
                    ' gyoData(j) itself matches, and it stands in for the whole line's GyoKbn,
                    ' SeifuKbn and layout.
                    kamokuInNaibuID = CType(chohyoOrderExData.V_ZaiChohyoOrderEx.Select(selectCondition & " AND GyoRenban = " & _
                                                gyoData(j).GyoRenban.ToString(), sortConditon), Fw.Data.VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow())

                    ' A fresh list per line keeps the allocation lines tied to this line's detail
                    ' rows only.
                    rowList = New ArrayList

                    ' Every accumulator is reset per report line so amounts, sums and collected
                    ' rows never carry over from the previous line. goukeiKingakuSum is reset here
                    ' only, so it sums allocation amounts over all department groups of the line.
                    zenshaFlag = 0
                    ' Column numbering restarts at 1 for each line. It becomes 2 after the
                    ' whole-company column is written.
                    gyouRenban = 1
                    ' kessanFlag2 is 1 unless the SeifuKbn test below sets it to -1.
                    kessanFlag2 = 1
                    kamokuInHasseiKingaku = 0
                    kamokuInKessanNashiHasseiKingaku = 0
                    kamokuInRuikeiKingaku = 0
                    kamokuInKessanRuikeiKingaku = 0
                    goukeiInHasseiKingaku = 0
                    goukeiInKessanNashiHasseiKingaku = 0
                    goukeiInRuikeiKingaku = 0
                    goukeiInKessanRuikeiKingaku = 0
                    kamokuInYosanGaku = 0
                    goukeiInYosanGaku = 0
                    kamokuInRuikeiYosanGaku = 0
                    goukeiInRuikeiYosanGaku = 0
                    goukeiKingakuSum = 0
                    zenshaYosanGaku = 0
                    kamokuInZenkiRuikei = 0
                    goukeiInZenkiRuikei = 0
                    kamokuInKessanNasiHasseiKingakuArray = New ArrayList
                    goukeiInKessanNasiHasseiKingakuArray = New ArrayList
                    kamokuInYosanGakuArray = New ArrayList
                    goukeiInYosanGakuArray = New ArrayList

                    ' When SeifuKbn is "M" (a case-sensitive match), kessanFlag2 becomes -1. It is
                    ' passed to every amount setter below.
                    If kamokuInNaibuID(0).SeifuKbn.Equals("M") Then
                        ' Only the first order row of the line is checked, so this sign is used
                        ' for every account on the line.
                        kessanFlag2 = -1
                    End If

                    ' Whole-company actuals are summed only when HyojiKingaku is 1 and
                    ' OyaBumonLevel is 9. Otherwise these totals stay 0.
                    If bmSonnekiInputData.HyojiKingaku = 1 Then
                        ' Without OyaBumonLevel 9 no whole-company sums are made, and all the
                        ' whole-company amounts passed on below stay 0.
                        If bmSonnekiInputData.OyaBumonLevel = 9 Then
                            '会計区分が「金額表示」の場合で、部門指定が「集約した部門 」の場合
                            If kamokuInNaibuID(0).GyoKbn.Equals("0") Then
                                ' Only account-level balance rows with no HojoNaibuID are taken,
                                ' so sub-account rows are not counted twice.
                                kamokuZan = CType(kamokuZandakaData _
                                        .C_ZaiKamokuZandaka.Select(SetWhereCondition("KamokuNaibuID = ", kamokuInNaibuID) & _
                                        " AND " & "HojoNaibuID IS NULL"), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())
                                ' KamokuZandaka picks which of the selected rows count for month
                                ' l. The amounts are then read from the rows it returns.
                                kamokuInKessanNasiHasseiKingakuArray = KamokuZandaka(kamokuZan, bmSonnekiInputData, l)

                                ' Each returned row adds its four amounts: occurrence and
                                ' cumulative, each with and without the KessanNashi suffix.
                                For i1 = 0 To kamokuInKessanNasiHasseiKingakuArray.Count - 1
                                    kamokuZan1 = CType(kamokuInKessanNasiHasseiKingakuArray(i1), Fw2.Data.CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow)

                                    ' The rate stays 1 when the balance row has no KamokuNaibuID.
                                    Dim kamokuRate As Integer = 1
                                    ' A row with a null KamokuNaibuID keeps rate 1, because
                                    ' GetKamokuRate is not called for it.
                                    If Not kamokuZan1.IsKamokuNaibuIDNull Then
                                        kamokuRate = GetKamokuRate(kamokuZan1.KamokuNaibuID, kamokuInNaibuID)
                                    End If

                                    If Not kamokuZan1.Item("HasseiGaku" & l) Is DBNull.Value Then
                                        ' Each row is multiplied by its rate and passed through
                                        ' RoundDown with 0 digits before it is added. The total is
                                        ' therefore a sum of per-row results, not one rounded sum.
                                        ' DBNull columns add nothing.
                                        kamokuInHasseiKingaku += (RoundDown(DirectCast(kamokuZan1.Item("HasseiGaku" & l), Decimal) * kamokuRate, 0))
                                    End If
                                    ' The KessanNashi sums are kept next to the plain sums. The
                                    ' setter methods receive both and use the pair the input data
                                    ' calls for.
                                    If Not kamokuZan1.Item("HasseiGaku" & l & "KessanNashi") Is DBNull.Value Then
                                        kamokuInKessanNashiHasseiKingaku += (RoundDown(DirectCast(kamokuZan1.Item("HasseiGaku" & l & "KessanNashi"), Decimal) * kamokuRate, 0))
                                    End If
                                    ' The Zandaka columns are the cumulative balance for month l
                                    ' and feed the cumulative amount.
                                    If Not kamokuZan1.Item("Zandaka" & l) Is DBNull.Value Then
                                        kamokuInRuikeiKingaku += (RoundDown(DirectCast(kamokuZan1.Item("Zandaka" & l), Decimal) * kamokuRate, 0))
                                    End If
                                    If Not kamokuZan1.Item("Zandaka" & l & "KessanNashi") Is DBNull.Value Then
                                        kamokuInKessanRuikeiKingaku += (RoundDown(DirectCast(kamokuZan1.Item("Zandaka" & l & "KessanNashi"), Decimal) * kamokuRate, 0))
                                    End If
                                Next i1
                            ElseIf kamokuInNaibuID(0).GyoKbn.Equals("2") Then
                                '合計科目の時
                                gokeiKamokuZan = CType(gokeiKamokuZandakaData _
                                        .C_ZaiGokeiKamokuZandaka.Select(SetWhereCondition("GokeiNaibuID = ", kamokuInNaibuID)), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

                                ' Total-account rows go through GokeiKamokuZandaka to pick the
                                ' rows that count for month l.
                                goukeiInKessanNasiHasseiKingakuArray = GokeiKamokuZandaka(gokeiKamokuZan, bmSonnekiInputData, l)

                                For i2 = 0 To goukeiInKessanNasiHasseiKingakuArray.Count() - 1
                                    gokeiKamokuZan1 = CType(goukeiInKessanNasiHasseiKingakuArray(i2), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow)

                                    ' Unlike account rows, total-account balance rows are only
                                    ' rounded down and are not multiplied by a rate.
                                    If Not gokeiKamokuZan1.Item("HasseiGaku" & l) Is DBNull.Value Then
                                        goukeiInHasseiKingaku += (RoundDown(DirectCast(gokeiKamokuZan1.Item("HasseiGaku" & l), Decimal), 0))
                                    End If
                                    If Not gokeiKamokuZan1.Item("HasseiGaku" & l & "KessanNashi") Is DBNull.Value Then
                                        goukeiInKessanNashiHasseiKingaku += (RoundDown(DirectCast(gokeiKamokuZan1.Item("HasseiGaku" & l & "KessanNashi"), Decimal), 0))
                                    End If
                                    If Not gokeiKamokuZan1.Item("Zandaka" & l) Is DBNull.Value Then
                                        goukeiInRuikeiKingaku += (RoundDown(DirectCast(gokeiKamokuZan1.Item("Zandaka" & l), Decimal), 0))
                                    End If
                                    If Not gokeiKamokuZan1.Item("Zandaka" & l & "KessanNashi") Is DBNull.Value Then
                                        goukeiInKessanRuikeiKingaku += (RoundDown(DirectCast(gokeiKamokuZan1.Item("Zandaka" & l & "KessanNashi"), Decimal), 0))
                                    End If
                                Next i2
                            End If
                        End If
                    End If

                    '部門指定が「集約した部門」の時
                    If bmSonnekiInputData.OyaBumonLevel = 9 Then
                        '所管科目が「科目」の時
                        If kamokuInNaibuID(0).GyoKbn.Equals("0") Then
                            '科目予算データを読み込む(内部IDから)
                            kamokuYosanRows = CType(kamokuYosanData _
                                .C_ZaiKamokuYosan.Select(SetWhereCondition("KamokuNaibuID = ", kamokuInNaibuID)), Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow())
                            '科目区分を"0"に設定(科目)
                            kamokuKbn = "0"

                            ' For a normal month, the budget is that month's YosanGaku column. The
                            ' cumulative budget adds YosanGaku1 through YosanGaku & l, each one
                            ' multiplied and rounded on its own. For example, l = 3 sums months 1,
                            ' 2 and 3.
                            If l <> 13 Then
                                '１２ヶ月金額の順月金額を取得
                                kamokuInYosanGakuArray = KamokuYosan(kamokuYosanRows, bmSonnekiInputData, l)

                                ' Each budget row from KamokuYosan adds its month budget and its
                                ' cumulative budget.
                                For i3 = 0 To kamokuInYosanGakuArray.Count - 1
                                    kamokuYosan1 = CType(kamokuInYosanGakuArray(i3), Ms.Data.CZaiKamokuYosanData.C_ZaiKamokuYosanRow)

                                    Dim kamokuRate As Integer = 1
                                    ' The rate is looked up by the budget row's KamokuNaibuID
                                    ' among the line's order rows.
                                    kamokuRate = GetKamokuRate(kamokuYosan1.KamokuNaibuID, kamokuInNaibuID)

                                    If Not kamokuYosan1.Item("YosanGaku" & l) Is DBNull.Value Then
                                        kamokuInYosanGaku += (RoundDown(DirectCast(kamokuYosan1.Item("YosanGaku" & l), Decimal) * kamokuRate, 0))
                                    End If

                                    For i2 = 1 To l
                                        If Not kamokuYosan1.Item("YosanGaku" & i2) Is DBNull.Value Then
                                            If Not kamokuYosan1.Item("YosanGaku" & i2) Is DBNull.Value Then
                                                kamokuInRuikeiYosanGaku += (RoundDown(DirectCast(kamokuYosan1.Item("YosanGaku" & i2), Decimal) * kamokuRate, 0))
                                            End If
                                        End If
                                    Next i2

                                Next i3
                            Else
                                ' When l is 13, NenYosanGaku goes into the previous-period
                                ' cumulative and YosanGaku12 into the budget.
                                For kamoku = 0 To kamokuYosanRows.Length - 1
                                    ' On month 13 the selected rows are used as they are, without
                                    ' KamokuYosan filtering.
                                    kamokuYosan1 = kamokuYosanRows(kamoku)

                                    Dim kamokuRate As Integer = 1
                                    kamokuRate = GetKamokuRate(kamokuYosan1.KamokuNaibuID, kamokuInNaibuID)

                                    ' NenYosanGaku goes into the prior-period cumulative amount,
                                    ' rounded down per row after the rate.
                                    kamokuInZenkiRuikei += (RoundDown(kamokuYosan1.NenYosanGaku * kamokuRate, 0))
                                    ' YosanGaku12 becomes the budget amount for month 13.
                                    kamokuInYosanGaku += (RoundDown(kamokuYosan1.YosanGaku12 * kamokuRate, 0))
                                Next kamoku
                            End If
                        ElseIf kamokuInNaibuID(0).GyoKbn.Equals("2") Then
                            '合計科目の時
                            '合計科目予算データを読み込む(内部IDから)
                            gokeiKamokuYosanRows = CType(gokeiKamokuYosanData _
                                 .C_ZaiGokeiKamokuYosan.Select(SetWhereCondition("GokeiNaibuID = ", kamokuInNaibuID)), Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())

                            '科目区分を"1"に設定(合計科目)
                            kamokuKbn = "1"

                            ' The same split as for account budgets: month columns for 1 to 12,
                            ' annual columns for 13.
                            If l <> 13 Then
                                '１２ヶ月金額の順月金額を取得
                                goukeiInYosanGakuArray = GokeiKamokuYosan(gokeiKamokuYosanRows, bmSonnekiInputData, l)

                                ' Unlike the balance branch, total-account budget rows are
                                ' multiplied by a rate here.
                                For i4 = 0 To goukeiInYosanGakuArray.Count - 1
                                    gokeiKamokuYosan1 = CType(goukeiInYosanGakuArray(i4), Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow)

                                    Dim kamokuRate As Integer = 1
                                    ' The rate is looked up by GokeiNaibuID.
                                    kamokuRate = GetKamokuRate(gokeiKamokuYosan1.GokeiNaibuID, kamokuInNaibuID)

                                    If Not gokeiKamokuYosan1.Item("YosanGaku" & l) Is DBNull.Value Then
                                        goukeiInYosanGaku += (RoundDown(DirectCast(gokeiKamokuYosan1.Item("YosanGaku" & l), Decimal) * kamokuRate, 0))
                                    End If
                                    ' The cumulative budget adds months 1 through l, each rounded
                                    ' down on its own.
                                    For i5 = 1 To l
                                        If Not gokeiKamokuYosan1.Item("YosanGaku" & i5) Is DBNull.Value Then
                                            goukeiInRuikeiYosanGaku += (RoundDown(DirectCast(gokeiKamokuYosan1.Item("YosanGaku" & i5), Decimal) * kamokuRate, 0))
                                        End If
                                    Next i5
                                Next i4
                            Else
                                ' Month 13 reads NenYosanGaku and YosanGaku12 directly from the
                                ' selected rows.
                                For kamoku = 0 To gokeiKamokuYosanRows.Length - 1
                                    gokeiKamokuYosan1 = gokeiKamokuYosanRows(kamoku)

                                    Dim kamokuRate As Integer = 1
                                    kamokuRate = GetKamokuRate(gokeiKamokuYosan1.GokeiNaibuID, kamokuInNaibuID)

                                    ' This is the total-account counterpart of the account branch
                                    ' above.
                                    goukeiInZenkiRuikei += (RoundDown(gokeiKamokuYosan1.NenYosanGaku * kamokuRate, 0))
                                    goukeiInYosanGaku += (RoundDown(gokeiKamokuYosan1.YosanGaku12 * kamokuRate, 0))
                                Next kamoku
                            End If
                        End If
                    End If

                    'ヘッダーの２行目の配賦計算を行う場合
                    If bmSonnekiInputData.BumonKbn = 2 AndAlso bmSonnekiInputData.OyaBumonLevel = 9 Then

                        ' Both the account and total-account sums are passed in, and only one set
                        ' is non-zero for a line. kessanFlag2 and the first order row go along so
                        ' the setter can apply the line's sign and kind.
                        dLastRow = SetZenshaHasseiKingaku(dLastRow, bmSonnekiInputData, kamokuInHasseiKingaku, kamokuInKessanNashiHasseiKingaku, goukeiInHasseiKingaku, goukeiInKessanNashiHasseiKingaku, kamokuInYosanGaku, goukeiInYosanGaku, kessanFlag2, kamokuInNaibuID(0))
                        ' The cumulative setter gets every sum together with the month l, because
                        ' it also needs the cumulative budget and the prior-period amount.
                        dLastRow = SetZenshaRuikeiKingaku(dLastRow, bmSonnekiInputData, kamokuInHasseiKingaku, kamokuInKessanNashiHasseiKingaku, goukeiInHasseiKingaku, goukeiInKessanNashiHasseiKingaku, kamokuInRuikeiKingaku, kamokuInKessanRuikeiKingaku, goukeiInRuikeiKingaku, goukeiInKessanRuikeiKingaku, kamokuInYosanGaku, goukeiInYosanGaku, kamokuInRuikeiYosanGaku, goukeiInRuikeiYosanGaku, kamokuInZenkiRuikei, goukeiInZenkiRuikei, l, kessanFlag2, kamokuInNaibuID(0))

                        ' The whole-company column is the base of the ratios, so it shows 100 when
                        ' its cumulative amount is non-zero.
                        If dLastRow.RuikeiKingaku1 <> 0 Then
                            dLastRow.Koseihi1 = 100
                        Else
                            dLastRow.Koseihi1 = 0
                        End If

                        ' With ShutsuHiritsu 2, the whole-company ratio is measured against a
                        ' standard amount. That amount is the first total-account row matching
                        ' naibuIDcondition. When no row matches, the standard is 0 and the ratio
                        ' is 0.
                        If bmSonnekiInputData.ShutsuHiritsu = 2 Then
                            ' Reset per line so a standard from the previous line is never reused.
                            standardBumonKingaku = 0
                            ' HyojiKingaku 1 takes the standard from actual balances, and any
                            ' other value takes it from budgets.
                            If bmSonnekiInputData.HyojiKingaku = 1 Then
                                Dim zanWhere1 As Text.StringBuilder = New Text.StringBuilder

                                ' naibuIDcondition is used unchanged as the filter, so every line
                                ' uses the same standard rows.
                                zanWhere1.Append(naibuIDcondition.ToString)

                                ' Only the first matching row is read.
                                Dim standardZan1 As Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow() = CType(gokeiKamokuZandakaData.C_ZaiGokeiKamokuZandaka.Select(zanWhere1.ToString()), Fw2.Data.CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())
                                If standardZan1.Length <> 0 Then
                                    ' AndAlso binds tighter than OrElse, so this reads as
                                    ' ShutsuKingaku 1, or (ShutsuKingaku 3 and ShutsuHiritsuComp
                                    ' 1). In that case the occurrence amount is used, and
                                    ' otherwise the cumulative balance.
                                    If bmSonnekiInputData.ShutsuKingaku = 1 OrElse bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                                        ' kessan is appended after the month number. The same
                                        ' suffix is used in every standard and allocation base
                                        ' lookup in this method.
                                        standardBumonKingaku = RoundDown((DirectCast(standardZan1(0).Item("HasseiGaku" & l.ToString & kessan), Decimal) * k), 0)
                                    Else
                                        ' Cumulative balance column for month l with the kessan
                                        ' suffix.
                                        standardBumonKingaku = RoundDown((DirectCast(standardZan1(0).Item("Zandaka" & l.ToString & kessan), Decimal) * k), 0)
                                    End If
                                End If
                            Else
                                Dim yosanWhere1 As Text.StringBuilder = New Text.StringBuilder

                                yosanWhere1.Append(naibuIDcondition.ToString)

                                Dim standardYosanGaku As Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow() = CType(gokeiKamokuYosanData.C_ZaiGokeiKamokuYosan.Select(yosanWhere1.ToString()), Ms.Data.CZaiGokeiKamokuYosanData.C_ZaiGokeiKamokuYosanRow())
                                If standardYosanGaku.Length <> 0 Then
                                    ' For month 13 the budget standard is the annual budget
                                    ' NenYosanGaku.
                                    If l = 13 Then
                                        standardBumonKingaku = RoundDown((standardYosanGaku(0).NenYosanGaku * k), 0)
                                    Else
                                        ' For months 1 to 12 the budget standard is that month's
                                        ' column, with no kessan suffix.
                                        standardBumonKingaku = RoundDown((DirectCast(standardYosanGaku(0).Item("YosanGaku" & l.ToString), Decimal) * k), 0)
                                    End If
                                End If
                            End If

                            If standardBumonKingaku <> 0 Then
                                ' Occurrence amounts are compared only for ShutsuKingaku 3 with
                                ' ShutsuHiritsuComp 1, which is narrower than the test used when
                                ' the standard was chosen.
                                If bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                                    ' The ratio is a percentage cut to 2 decimals. For example,
                                    ' 1234 / 5000 * 100 gives 24.68.
                                    dLastRow.Koseihi1 = RoundDown((dLastRow.HasseiKingaku1 / standardBumonKingaku) * 100, 2)
                                Else
                                    ' Otherwise the cumulative amount of column 1 is measured
                                    ' against the standard.
                                    dLastRow.Koseihi1 = RoundDown((dLastRow.RuikeiKingaku1 / standardBumonKingaku) * 100, 2)
                                End If
                            Else
                                dLastRow.Koseihi1 = 0
                            End If
                            ' zenshaYosanGaku is kept as the standard for the remainder ratios.
                            ' Those ratios divide by zenshaYosanGaku - goukeiKingakuSum and are
                            ' left unset when that is 0.
                            zenshaYosanGaku = standardBumonKingaku
                        End If

                        ' The whole-company row is always Renban 1, and department rows of the
                        ' first group share it.
                        dLastRow.Renban = 1
                        ' Layout fields come from the line's first order row. The order row count
                        ' and the month are passed with it.
                        dLastRow = SetOtherMeisai(dLastRow, bmSonnekiInputData, tsukisuData, kamokuInNaibuID(0), kamokuInNaibuID.Length, l)

                        '前社の行の処理が終わったので、zenshaFlag = 1 とする。
                        zenshaFlag += 1
                        ' Departments of the first group then start at column 2 on the same row.
                        gyouRenban += 1
                    End If

                    'ここからが部門の処理に入る
                    bumonNaibuRenban = 1
                    ' isRowCopy stays True unless a remainder had to go on a separate row.
                    isRowCopy = True

                    '部門のカウント分部門を作成(ここに部門ループの始まり)
                    For i2 = 0 To bumonInfoList.Count - 1

                        ' Each group starts without overflow, because its first row is filled
                        ' first.
                        newKesuFlag = False
                        ' One group of department info rows.
                        listRow = CType(bumonInfoList(i2), ArrayList)

                        ' The first group reuses dLastRow, which may already hold the
                        ' whole-company column 1. Every later group starts a fresh row at column 1
                        ' with the next Renban.
                        If 0 < i2 Then
                            ' With a whole-company line, column 1 of these later rows holds the
                            ' group's first department, and the remainder and ratio code below
                            ' reads that column.
                            dLastRow = returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.NewC_ZaiBumonSonnekiOutputMeisaiRow
                            gyouRenban = 1
                            ' Each new group's row gets the next Renban.
                            bumonNaibuRenban += 1
                        End If

                        ' These sums are per group. The remainder and ratios of one group never
                        ' include another group's departments.
                        zenshaRuikeiKingaku = 0
                        ' Stays 0 until the first department of the group has been written.
                        zenshaHasseiKingaku = 0
                        standardBumonKingakuZenSha = 0
                        standardBumonRuikeiKingakuSum = 0
                        listRow1 = New ArrayList
                        ' Both lists are emptied whenever a row is added, so each one holds only
                        ' the accounts of the row being filled.
                        listRow2 = New ArrayList

                        '部門内の科目ループ開始
                        For sakiIndex = 0 To listRow.Count - 1
                            ' All amounts below are per department, so nothing carries over
                            ' between departments.
                            Dim sbWhere As Text.StringBuilder = New Text.StringBuilder
                            Dim bumonHasseiKingaku As Decimal = 0
                            Dim bumonKessanNashiHasseiKingaku As Decimal = 0
                            Dim bumonYosanGaku As Decimal = 0
                            Dim bumonRuikeiYosanGaku As Decimal = 0
                            Dim bumonRuikeiKingaku As Decimal = 0
                            Dim bumonKessanNashiRuikeiKingaku As Decimal = 0
                            Dim gokeiHaifuKingaku As Decimal = 0
                            Dim bumonZenkiRuikei As Decimal = 0
                            Dim chohyoOrderExRow1 As Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow
                            ' Number of free columns after the last department of a group under a
                            ' whole-company line. 0 means no free column.
                            Dim remainder As Integer

                            ' The department whose column is being filled.
                            chohyoOrderExRow1 = CType(listRow(sakiIndex), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
                            kamokuList = New ArrayList
                            yosanRowList = New ArrayList

                            ' Sets kamokuKbn for this department filter: "0" for account lines and
                            ' "1" for total-account lines. Any other GyoKbn keeps the previous
                            ' value.
                            If kamokuInNaibuID(0).GyoKbn.Equals("0") Then
                                ' The department lookups split account rows from total-account
                                ' rows by KamokuKbn.
                                kamokuKbn = "0"
                            ElseIf kamokuInNaibuID(0).GyoKbn.Equals("2") Then
                                kamokuKbn = "1"
                            End If

                            ' Selects this department's totals for the line's accounts, using the
                            ' condition SetWhereCondition builds from all rows in kamokuInNaibuID.
                            sbWhere.Append(" BumonNaibuID = ")
                            ' Filters by department first, then by account kind, then by the
                            ' line's accounts.
                            sbWhere.Append(chohyoOrderExRow1.BumonNaibuID)
                            sbWhere.Append(" AND ")
                            sbWhere.Append(" KamokuKbn = " & kamokuKbn)

                            sbWhere.Append(" AND ")
                            ' The same GokeiNaibuID list is used for account and total-account
                            ' lines. KamokuKbn tells the two apart.
                            sbWhere.Append(SetWhereCondition("GokeiNaibuID = ", kamokuInNaibuID))

                            ' Actual balances for HyojiKingaku 1, budgets otherwise, the same
                            ' split as for the standard.
                            If bmSonnekiInputData.HyojiKingaku = 1 Then
                                otherBumonGokeiZanDr = CType(bumonGokeiZanData.C_ZaiBumonGokeiZandaka.Select(sbWhere.ToString), Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())
                                ' BumonGokeiZan also gets the line's GyoKbn when it chooses the
                                ' rows that count for month l.
                                kamokuList = BumonGokeiZan(otherBumonGokeiZanDr, bmSonnekiInputData, l, kamokuInNaibuID(0).GyoKbn)
                                For jk = 0 To kamokuList.Count - 1
                                    bumonGokeiZanKamoku = CType(kamokuList(jk), Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow)

                                    ' listRow1 collects each distinct GokeiNaibuID that added to
                                    ' the current output row. It goes to CheckChohyoOrderExRow and
                                    ' is emptied each time a row is added, so the next row starts
                                    ' fresh.
                                    isExistsInKamoku = True
                                    ' A linear search over the rows already collected for this
                                    ' output row.
                                    For i4 = 0 To listRow1.Count - 1
                                        gokeiZanRow = CType(listRow1(i4), Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow)
                                        If gokeiZanRow.GokeiNaibuID = bumonGokeiZanKamoku.GokeiNaibuID Then
                                            isExistsInKamoku = False
                                        End If
                                    Next i4
                                    If isExistsInKamoku Then
                                        ' The row is collected once, but its amounts below are
                                        ' added every time.
                                        listRow1.Add(bumonGokeiZanKamoku)
                                    End If
                                    Dim kamokuRate As Integer = 1
                                    ' Department balances do use the rate, looked up by
                                    ' GokeiNaibuID.
                                    kamokuRate = GetKamokuRate(bumonGokeiZanKamoku.GokeiNaibuID, kamokuInNaibuID)

                                    '発生金額の計算
                                    If Not bumonGokeiZanKamoku.Item("HasseiGaku" & l) Is DBNull.Value Then
                                        ' Occurrence amount of the department, multiplied by the
                                        ' rate and rounded down per row.
                                        bumonHasseiKingaku += (RoundDown(DirectCast(bumonGokeiZanKamoku.Item("HasseiGaku" & l), Decimal) * kamokuRate, 0))
                                    End If
                                    '決算前発生金額の計算
                                    If Not bumonGokeiZanKamoku.Item("HasseiGaku" & l & "KessanNashi") Is DBNull.Value Then
                                        bumonKessanNashiHasseiKingaku += (RoundDown(DirectCast(bumonGokeiZanKamoku.Item("HasseiGaku" & l & "KessanNashi"), Decimal) * kamokuRate, 0))
                                    End If
                                    '累計金額を計算
                                    If Not bumonGokeiZanKamoku.Item("Zandaka" & l) Is DBNull.Value Then
                                        bumonRuikeiKingaku += (RoundDown(DirectCast(bumonGokeiZanKamoku.Item("Zandaka" & l), Decimal) * kamokuRate, 0))
                                    End If
                                    If Not bumonGokeiZanKamoku.Item("Zandaka" & l & "KessanNashi") Is DBNull.Value Then
                                        ' Cumulative amount without the closing entries, summed
                                        ' the same way.
                                        bumonKessanNashiRuikeiKingaku += (RoundDown(DirectCast(bumonGokeiZanKamoku.Item("Zandaka" & l & "KessanNashi"), Decimal) * kamokuRate, 0))
                                    End If

                                Next jk
                            Else
                                ' Budget rows of the department, with the same filter as the
                                ' balances.
                                otherBumonGokeiKamokuYosanDr = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(sbWhere.ToString), Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

                                ' Months 1 to 12 go through BumonGokeiKamokuYosan, and month 13
                                ' reads annual columns.
                                If l <> 13 Then
                                    ' BumonGokeiKamokuYosan picks the budget rows that count for
                                    ' month l.
                                    yosanRowList = BumonGokeiKamokuYosan(otherBumonGokeiKamokuYosanDr, bmSonnekiInputData, l)
                                    For i3 = 0 To yosanRowList.Count - 1
                                        bumonGokeiKamoyosanRow = CType(yosanRowList(i3), _
                                            Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow)
                                        Dim kamokuRate As Integer = 1
                                        ' The rate is applied to both the month budget and each
                                        ' month of the cumulative budget.
                                        kamokuRate = GetKamokuRate(bumonGokeiKamoyosanRow.GokeiNaibuID, kamokuInNaibuID)
                                        check = True

                                        ' listRow2 does the same for budget rows, keeping one
                                        ' entry per GokeiNaibuID.
                                        For i5 = 0 To listRow2.Count - 1
                                            goukeiKamokuYosan = CType(listRow2(i5), _
                                                Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow)

                                            If goukeiKamokuYosan.GokeiNaibuID = bumonGokeiKamoyosanRow.GokeiNaibuID Then
                                                check = False
                                            End If
                                        Next i5
                                        If check = True Then
                                            ' The row is recorded for CheckChohyoOrderExRow.
                                            listRow2.Add(bumonGokeiKamoyosanRow)
                                        End If
                                        If Not bumonGokeiKamoyosanRow.Item("YosanGaku" & l) Is DBNull.Value Then
                                            ' Month budget of the department.
                                            bumonYosanGaku += (RoundDown(DirectCast(bumonGokeiKamoyosanRow.Item("YosanGaku" & l), Decimal) * kamokuRate, 0))
                                        End If
                                        '累計予算額も同時に求める
                                        For tsuki = 1 To l
                                            If Not bumonGokeiKamoyosanRow.Item("YosanGaku" & tsuki) Is DBNull.Value Then
                                                bumonRuikeiYosanGaku += (RoundDown(DirectCast(bumonGokeiKamoyosanRow.Item("YosanGaku" & tsuki), Decimal) * kamokuRate, 0))
                                            End If
                                        Next tsuki
                                    Next i3
                                Else
                                    ' On month 13 every selected budget row counts.
                                    For kamoku = 0 To otherBumonGokeiKamokuYosanDr.Length - 1
                                        bumonGokeiKamoyosanRow = otherBumonGokeiKamokuYosanDr(kamoku)

                                        Dim kamokuRate As Integer = 1
                                        kamokuRate = GetKamokuRate(bumonGokeiKamoyosanRow.GokeiNaibuID, kamokuInNaibuID)

                                        ' Prior-period cumulative amount from NenYosanGaku.
                                        bumonZenkiRuikei += (RoundDown(bumonGokeiKamoyosanRow.NenYosanGaku * kamokuRate, 0))
                                        ' The budget for month 13 is YosanGaku12.
                                        bumonYosanGaku += (RoundDown(bumonGokeiKamoyosanRow.YosanGaku12 * kamokuRate, 0))
                                    Next kamoku
                                End If

                            End If

                            ' The allocation base for this department is the first KamokuKbn 1 row
                            ' matching naibuIDcondition. It stays 0 when none matches.
                            Dim gokeiKamokuZanKyotuhaifuStr As Text.StringBuilder = New Text.StringBuilder

                            ' The allocation base filter is naibuIDcondition narrowed to KamokuKbn
                            ' 1 and this department.
                            gokeiKamokuZanKyotuhaifuStr.Append(naibuIDcondition.ToString)
                            gokeiKamokuZanKyotuhaifuStr.Append(" AND ")
                            gokeiKamokuZanKyotuhaifuStr.Append(" KamokuKbn = 1 ")
                            gokeiKamokuZanKyotuhaifuStr.Append(" AND ")
                            gokeiKamokuZanKyotuhaifuStr.Append(" BumonNaibuID = ")
                            gokeiKamokuZanKyotuhaifuStr.Append(chohyoOrderExRow1.BumonNaibuID)
                            ' Balance rows for HyojiKingaku 1, budget rows otherwise.
                            If bmSonnekiInputData.HyojiKingaku = 1 Then
                                Dim gokeiKamokuKyotuhaifuZanRow As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow() = CType(bumonGokeiZanData.C_ZaiBumonGokeiZandaka.Select(gokeiKamokuZanKyotuhaifuStr.ToString), Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

                                ' Only the first matching row is read.
                                If gokeiKamokuKyotuhaifuZanRow.Length <> 0 Then
                                    ' This uses the same occurrence-or-cumulative choice as the
                                    ' whole-company standard.
                                    If bmSonnekiInputData.ShutsuKingaku = 1 OrElse bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                                        gokeiHaifuKingaku = RoundDown((DirectCast(gokeiKamokuKyotuhaifuZanRow(0).Item("HasseiGaku" & l.ToString & kessan), Decimal) * k), 0)
                                    Else
                                        gokeiHaifuKingaku = RoundDown((DirectCast(gokeiKamokuKyotuhaifuZanRow(0).Item("Zandaka" & l.ToString & kessan), Decimal) * k), 0)
                                    End If
                                End If
                            Else
                                ' The budget base uses the same filter against the department
                                ' budget table.
                                Dim gokeiKamokuYosanKyotuhaifuRow As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow() = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(gokeiKamokuZanKyotuhaifuStr.ToString), Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

                                If gokeiKamokuYosanKyotuhaifuRow.Length <> 0 Then
                                    ' Month 13 takes NenYosanGaku, other months their YosanGaku
                                    ' column.
                                    If l = 13 Then
                                        gokeiHaifuKingaku = RoundDown(gokeiKamokuYosanKyotuhaifuRow(0).NenYosanGaku * k, 0)
                                    Else
                                        gokeiHaifuKingaku = RoundDown((DirectCast(gokeiKamokuYosanKyotuhaifuRow(0).Item("YosanGaku" & l.ToString), Decimal) * k), 0)
                                    End If
                                End If
                            End If

                            ' Every department adds its base, whether or not it fits on a row.
                            goukeiKingakuSum += gokeiHaifuKingaku

                            '行数がMAX行数を超えて新しい行に入った場合
                            If newKesuFlag Then

                                '行数がMAX行数を超えたら次の行を作る
                                If maxKesu < gyouRenban Then
                                    ' The full row's department moved gyouRenban to maxKesu + 1,
                                    ' so the first overflow department always opens dr3 here.
                                    ' Later, a dr3 that reaches maxKesu columns causes another
                                    ' one.
                                    dr3 = returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.NewC_ZaiBumonSonnekiOutputMeisaiRow
                                    gyouRenban = 1
                                    ' Each overflow row gets the next Renban within the group.
                                    bumonNaibuRenban += 1
                                End If

                                ' The check matters only if an overflow department arrived before
                                ' any dr3 was opened.
                                If dr3 IsNot Nothing Then

                                    '発生金額のセット
                                    dr3 = SetHasseiKingaku(dr3, bmSonnekiInputData, bumonHasseiKingaku, bumonKessanNashiHasseiKingaku, _
                                                         bumonYosanGaku, kessanFlag2, gyouRenban)

                                    '発生額を足しこむ
                                    If Not dr3("HasseiKingaku" & gyouRenban) Is DBNull.Value Then
                                        ' These sums go on across the overflow rows, so the
                                        ' group's remainder covers every department of the group.
                                        standardBumonKingakuZenSha += DirectCast(dr3("HasseiKingaku" & gyouRenban), Decimal)
                                    End If

                                    ' The cumulative setter writes into the same column as the
                                    ' occurrence setter.
                                    dr3 = SetRuikeiKingaku(dr3, bmSonnekiInputData, bumonHasseiKingaku, _
                                                   bumonKessanNashiHasseiKingaku, bumonRuikeiKingaku, _
                                                   bumonKessanNashiRuikeiKingaku, bumonYosanGaku, bumonRuikeiYosanGaku, bumonZenkiRuikei, _
                                                   l, kessanFlag2, gyouRenban)

                                    '累計額を足しこむ
                                    If Not dr3("RuikeiKingaku" & gyouRenban) Is DBNull.Value Then
                                        ' The sum goes on across overflow rows, so the remainder
                                        ' covers every department of the group.
                                        standardBumonRuikeiKingakuSum += DirectCast(dr3("RuikeiKingaku" & gyouRenban), Decimal)
                                    End If

                                    '構成比のセット

                                    Dim hasseiKingakuZenSha As Decimal = 0
                                    If Not dr3("HasseiKingaku" & gyouRenban) Is DBNull.Value Then
                                        ' A null column counts as 0 for the ratio.
                                        hasseiKingakuZenSha = DirectCast(dr3("HasseiKingaku" & gyouRenban), Decimal)
                                    End If

                                    Dim ruikeiKingakuZenSha As Decimal = 0
                                    If Not dr3("RuikeiKingaku" & gyouRenban) Is DBNull.Value Then
                                        ' Same for the cumulative amount.
                                        ruikeiKingakuZenSha = DirectCast(dr3("RuikeiKingaku" & gyouRenban), Decimal)
                                    End If

                                    ' The column 1 amounts captured after the first department are
                                    ' the base for this ratio, together with the department's
                                    ' allocation base.
                                    dr3 = SetKoseihi(dr3, bmSonnekiInputData, gokeiHaifuKingaku, zenshaRuikeiKingaku, ruikeiKingakuZenSha, zenshaHasseiKingaku, hasseiKingakuZenSha, gyouRenban)

                                    ' dr3 shares the Renban given when it was opened.
                                    dr3.Renban = bumonNaibuRenban

                                    If zenshaFlag = 1 AndAlso sakiIndex = listRow.Count - 1 Then
                                        ' The first index counts from zero, so sakiIndex + 1 is
                                        ' the number of departments. Another + 1 counts the
                                        ' whole-company column 1. A zero result means the last row
                                        ' is exactly full. For example, with maxKesu 6, four
                                        ' departments give (3 + 2) Mod 6 = 5, so the remainder
                                        ' fits on the same row. Eleven departments give 5 on the
                                        ' first row plus 6 on the next, and (10 + 2) Mod 6 = 0, so
                                        ' the remainder needs a row of its own.
                                        remainder = ((sakiIndex + 2) Mod maxKesu)
                                        '前社の行を作った部門の詰めの行の場合
                                        If (remainder <> 0) Then
                                            ' The remainder is column 1 of dLastRow minus the sum
                                            ' of this group's department columns. For example,
                                            ' 1000 minus (300 + 500) puts 200 into column
                                            ' kessanFlag. sonotaFlag for the month is set only
                                            ' when the occurrence or cumulative difference is
                                            ' non-zero, so a zero remainder leaves the flag as it
                                            ' was.
                                            dr3("HasseiKingaku" & kessanFlag) = dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha
                                            ' The remainder goes into column kessanFlag of the
                                            ' overflow row before that row is added below.
                                            dr3("RuikeiKingaku" & kessanFlag) = dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum
                                            If dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha <> 0 OrElse dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum <> 0 Then
                                                ' Only a non-zero difference sets the month's flag,
                                                ' and it is never set back to False.
                                                sonotaFlag(meisai) = True
                                            End If
                                            ' Ratio rules for the remainder are the same in every
                                            ' copy below. ShutsuKingaku 3 with ShutsuHiritsuComp 1
                                            ' uses occurrence amounts, and anything else uses
                                            ' cumulative ones. ShutsuHiritsu 1 divides by column 1
                                            ' of dLastRow and gives 0 when that is 0. Otherwise
                                            ' the divisor is zenshaYosanGaku - goukeiKingakuSum,
                                            ' and the ratio is left unset when that is 0. For
                                            ' example, a remainder of 200 over 1000 gives 20.00.
                                            If bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                                                If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                                                    If dLastRow.HasseiKingaku1 = 0 Then
                                                        dr3("Koseihi" & kessanFlag) = 0
                                                    Else
                                                        dr3("Koseihi" & kessanFlag) = RoundDown((dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha) / dLastRow.HasseiKingaku1 * 100, 2)
                                                    End If
                                                Else
                                                    If zenshaYosanGaku - goukeiKingakuSum <> 0 Then
                                                        dr3.Item("Koseihi" & kessanFlag) = RoundDown(((dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha) / (zenshaYosanGaku - goukeiKingakuSum)) * 100, 2)
                                                    End If
                                                End If
                                            Else
                                                If bmSonnekiInputData.ShutsuHiritsu = 1 Then

                                                    If dLastRow.RuikeiKingaku1 = 0 Then
                                                        dr3("Koseihi" & kessanFlag) = 0
                                                    Else
                                                        dr3("Koseihi" & kessanFlag) = RoundDown((dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum) / dLastRow.RuikeiKingaku1 * 100, 2)
                                                    End If
                                                Else
                                                    If zenshaYosanGaku - goukeiKingakuSum <> 0 Then
                                                        dr3("Koseihi" & kessanFlag) = RoundDown(((dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum) / (zenshaYosanGaku - goukeiKingakuSum)) * 100, 2)
                                                    End If
                                                End If
                                            End If
                                        Else
                                            ' No free column is left, so the remainder goes on a
                                            ' new row with Renban one above this group's last row.
                                            ' isRowCopy is cleared so the allocation lines later
                                            ' know a separate remainder row exists.
                                            dRowCopy = returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.NewC_ZaiBumonSonnekiOutputMeisaiRow

                                            ' The separate remainder row holds only the remainder
                                            ' column and the layout fields.
                                            dRowCopy("HasseiKingaku" & kessanFlag) = dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha
                                            dRowCopy("RuikeiKingaku" & kessanFlag) = dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum
                                            If dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha <> 0 OrElse dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum <> 0 Then
                                                sonotaFlag(meisai) = True
                                            End If
                                            If bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                                                If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                                                    If dLastRow.HasseiKingaku1 = 0 Then
                                                        dRowCopy("Koseihi" & kessanFlag) = 0
                                                    Else
                                                        dRowCopy("Koseihi" & kessanFlag) = RoundDown((dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha) / dLastRow.HasseiKingaku1 * 100, 2)
                                                    End If
                                                Else
                                                    If zenshaYosanGaku - goukeiKingakuSum <> 0 Then
                                                        dRowCopy.Item("Koseihi" & kessanFlag) = RoundDown(((dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha) / (zenshaYosanGaku - goukeiKingakuSum)) * 100, 2)
                                                    End If
                                                End If
                                            Else
                                                If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                                                    If dLastRow.RuikeiKingaku1 = 0 Then
                                                        dRowCopy("Koseihi" & kessanFlag) = 0
                                                    Else
                                                        dRowCopy("Koseihi" & kessanFlag) = RoundDown((dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum) / dLastRow.RuikeiKingaku1 * 100, 2)
                                                    End If
                                                Else
                                                    If zenshaYosanGaku - goukeiKingakuSum <> 0 Then
                                                        dRowCopy("Koseihi" & kessanFlag) = RoundDown(((dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum) / (zenshaYosanGaku - goukeiKingakuSum)) * 100, 2)
                                                    End If
                                                End If
                                            End If
                                            ' The order row is picked from the accounts collected
                                            ' so far. The lists are then cleared, so the dr3 added
                                            ' next starts with empty lists.
                                            drChohyoOrder = CheckChohyoOrderExRow(kamokuInNaibuID, kamokuInKessanNasiHasseiKingakuArray, _
                                                goukeiInKessanNasiHasseiKingakuArray, kamokuInYosanGakuArray, goukeiInYosanGakuArray, listRow1, listRow2)
                                            dRowCopy = SetOtherMeisai(dRowCopy, bmSonnekiInputData, tsukisuData, _
                                                                drChohyoOrder, kamokuInNaibuID.Length, l)
                                            listRow1 = New ArrayList
                                            listRow2 = New ArrayList
                                            ' Renban one above the group's current row places it
                                            ' after that row when rows are sorted by Renban,
                                            ' although it is added to the table before dr3.
                                            dRowCopy.Renban = bumonNaibuRenban + 1
                                            returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(dRowCopy)
                                            ' The remainder row is recorded so it also gets an
                                            ' allocation line.
                                            rowList.Add(dRowCopy)
                                            isRowCopy = False
                                        End If
                                    End If

                                    ' dr3 is finished and added when the group ends or the row
                                    ' reaches maxKesu columns.
                                    If listRow.Count - 1 = sakiIndex OrElse maxKesu <= gyouRenban Then
                                        ' The order row for dr3 is picked from the accounts this
                                        ' row collected.
                                        drChohyoOrder1 = CheckChohyoOrderExRow(kamokuInNaibuID, kamokuInKessanNasiHasseiKingakuArray, _
                                            goukeiInKessanNasiHasseiKingakuArray, kamokuInYosanGakuArray, goukeiInYosanGakuArray, listRow1, listRow2)
                                        dr3 = SetOtherMeisai(dr3, bmSonnekiInputData, tsukisuData, _
                                                    drChohyoOrder1, kamokuInNaibuID.Length, l)
                                        listRow1 = New ArrayList
                                        listRow2 = New ArrayList
                                        ' Added only when the group ends or the row is full, so a
                                        ' partly filled dr3 waits for more departments.
                                        returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(dr3)
                                        rowList.Add(dr3)
                                    End If
                                End If
                            Else
                                ' Until the first row is full, every department writes into
                                ' dLastRow at its column number.
                                dLastRow = SetHasseiKingaku(dLastRow, bmSonnekiInputData, _
                                                    bumonHasseiKingaku, bumonKessanNashiHasseiKingaku, _
                                                    bumonYosanGaku, kessanFlag2, gyouRenban)

                                'ここで、部門＋金額の発生金額を保持しておく。
                                If Not dLastRow("HasseiKingaku" & gyouRenban) Is DBNull.Value Then
                                    ' A null column adds nothing to the group sum.
                                    standardBumonKingakuZenSha += DirectCast(dLastRow("HasseiKingaku" & gyouRenban), Decimal)
                                End If

                                '累計金額を計算する
                                '行まで計算する
                                dLastRow = SetRuikeiKingaku(dLastRow, bmSonnekiInputData, _
                                                            bumonHasseiKingaku, bumonKessanNashiHasseiKingaku, _
                                                            bumonRuikeiKingaku, bumonKessanNashiRuikeiKingaku, _
                                                            bumonYosanGaku, bumonRuikeiYosanGaku, bumonZenkiRuikei, _
                                                            l, kessanFlag2, gyouRenban)

                                '累計金額を足しこむ
                                If Not dLastRow("RuikeiKingaku" & gyouRenban) Is DBNull.Value Then
                                    ' Same for the cumulative sum.
                                    standardBumonRuikeiKingakuSum += DirectCast(dLastRow("RuikeiKingaku" & gyouRenban), Decimal)
                                End If

                                '１行目の構成比
                                If sakiIndex = 0 Then
                                    '１行目だけ計算を行う
                                    If bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                                        ' With a whole-company line the first department is
                                        ' measured against column 1. Without one it shows 100 when
                                        ' its amount is non-zero and stays unset when it is 0.
                                        If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                                            '計算を行う
                                            If zenshaFlag = 1 Then
                                                If dLastRow.HasseiKingaku1 <> 0 Then
                                                    ' For example, 300 against a column 1 of 1000 gives
                                                    ' 30.00. For later groups column 1 is this
                                                    ' department itself, so the result is 100.
                                                    dLastRow("Koseihi" & gyouRenban) = RoundDown((standardBumonKingakuZenSha / dLastRow.HasseiKingaku1) * 100, 2)
                                                Else
                                                    dLastRow("Koseihi" & gyouRenban) = 0
                                                End If
                                            Else
                                                If standardBumonKingakuZenSha <> 0 Then
                                                    ' Without a whole-company line the first department
                                                    ' is its own base.
                                                    dLastRow("Koseihi" & gyouRenban) = 100
                                                End If
                                            End If
                                        Else
                                            ' In this mode the first department is measured
                                            ' against its own allocation base. The ratio is left
                                            ' unset when that base is 0.
                                            If gokeiHaifuKingaku <> 0 Then
                                                dLastRow("Koseihi" & gyouRenban) = RoundDown((standardBumonKingakuZenSha / gokeiHaifuKingaku) * 100, 2)
                                            End If
                                        End If
                                    Else
                                        If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                                            '計算を行う
                                            If zenshaFlag = 1 Then
                                                If dLastRow.RuikeiKingaku1 <> 0 Then
                                                    ' The cumulative version of the same rule.
                                                    dLastRow("Koseihi" & gyouRenban) = RoundDown((standardBumonRuikeiKingakuSum / dLastRow.RuikeiKingaku1) * 100, 2)
                                                Else
                                                    dLastRow("Koseihi" & gyouRenban) = 0
                                                End If
                                            Else
                                                If standardBumonRuikeiKingakuSum <> 0 Then
                                                    ' The cumulative amount decides between 100 and
                                                    ' unset.
                                                    dLastRow("Koseihi" & gyouRenban) = 100
                                                End If
                                            End If
                                        Else
                                            If gokeiHaifuKingaku <> 0 Then
                                                ' Cumulative amount over the department's allocation
                                                ' base.
                                                dLastRow("Koseihi" & gyouRenban) = RoundDown((standardBumonRuikeiKingakuSum / gokeiHaifuKingaku) * 100, 2)
                                            End If
                                        End If
                                    End If
                                Else
                                    '２行目以降

                                    Dim hasseiKingaku As Decimal = 0
                                    If Not dLastRow("HasseiKingaku" & gyouRenban) Is DBNull.Value Then
                                        ' Null counts as 0 for SetKoseihi.
                                        hasseiKingaku = DirectCast(dLastRow("HasseiKingaku" & gyouRenban), Decimal)
                                    End If

                                    Dim ruikeiKingaku As Decimal = 0
                                    If Not dLastRow("RuikeiKingaku" & gyouRenban) Is DBNull.Value Then
                                        ' Same for the cumulative amount.
                                        ruikeiKingaku = DirectCast(dLastRow("RuikeiKingaku" & gyouRenban), Decimal)
                                    End If

                                    ' Later columns get their ratio from SetKoseihi, using the
                                    ' column 1 amounts captured after the first department.
                                    dLastRow = SetKoseihi(dLastRow, bmSonnekiInputData, gokeiHaifuKingaku, zenshaRuikeiKingaku, ruikeiKingaku, zenshaHasseiKingaku, hasseiKingaku, gyouRenban)

                                End If
                                ' Every department on dLastRow writes the same Renban.
                                dLastRow.Renban = bumonNaibuRenban

                                ' A row that has reached maxKesu columns is finished and added
                                ' here. If this was also the last department after a whole-company
                                ' line, the remainder then needs a separate row.
                                If maxKesu = gyouRenban Then
                                    newKesuFlag = True
                                    ' The order row for the full row comes from the accounts
                                    ' collected for it.
                                    drChohyoOrder2 = CheckChohyoOrderExRow(kamokuInNaibuID, kamokuInKessanNasiHasseiKingakuArray, _
                                        goukeiInKessanNasiHasseiKingakuArray, kamokuInYosanGakuArray, goukeiInYosanGakuArray, listRow1, listRow2)
                                    dLastRow = SetOtherMeisai(dLastRow, bmSonnekiInputData, tsukisuData, _
                                                 drChohyoOrder2, kamokuInNaibuID.Length, l)
                                    listRow1 = New ArrayList
                                    listRow2 = New ArrayList
                                    returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(dLastRow)
                                    ' Recorded so the allocation section places a line under it.
                                    rowList.Add(dLastRow)

                                ElseIf sakiIndex = listRow.Count - 1 AndAlso gyouRenban < maxKesu AndAlso zenshaFlag = 0 Then
                                    ' Without a whole-company line, a group's last row that is not
                                    ' full is added here. With one, it is added in the remainder
                                    ' block below together with the remainder.
                                    drChohyoOrder3 = CheckChohyoOrderExRow(kamokuInNaibuID, _
                                                kamokuInKessanNasiHasseiKingakuArray, _
                                                goukeiInKessanNasiHasseiKingakuArray, _
                                                kamokuInYosanGakuArray, _
                                                goukeiInYosanGakuArray, _
                                                listRow1, _
                                                listRow2)

                                    dLastRow = SetOtherMeisai(dLastRow, bmSonnekiInputData, _
                                                tsukisuData, drChohyoOrder3, _
                                                kamokuInNaibuID.Length, l)
                                    listRow1 = New ArrayList
                                    listRow2 = New ArrayList
                                    returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(dLastRow)
                                    ' This branch adds the row without any remainder column.
                                    rowList.Add(dLastRow)
                                End If

                                '前社の行を作った部門の詰めの行の場合
                                If zenshaFlag = 1 AndAlso sakiIndex = listRow.Count - 1 Then

                                    ' The row still has a free column, so the remainder is written
                                    ' into column kessanFlag of this row before it is added.
                                    If gyouRenban < maxKesu Then
                                        ' The remainder is written into column kessanFlag of this
                                        ' row, so kessanFlag has to be a column after the
                                        ' departments for the values to stay apart.
                                        dLastRow("HasseiKingaku" & kessanFlag) = dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha
                                        dLastRow("RuikeiKingaku" & kessanFlag) = dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum

                                        If dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha <> 0 OrElse dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum <> 0 Then
                                            ' The month's flag is set on a non-zero remainder.
                                            sonotaFlag(meisai) = True
                                        End If
                                        If bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                                            If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                                                If dLastRow.HasseiKingaku1 = 0 Then
                                                    dLastRow("Koseihi" & kessanFlag) = 0
                                                Else
                                                    dLastRow("Koseihi" & kessanFlag) = RoundDown((dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha) / dLastRow.HasseiKingaku1 * 100, 2)
                                                End If
                                            Else
                                                If zenshaYosanGaku - goukeiKingakuSum <> 0 Then
                                                    dLastRow.Item("Koseihi" & kessanFlag) = RoundDown(((dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha) / (zenshaYosanGaku - goukeiKingakuSum)) * 100, 2)
                                                End If
                                            End If
                                        Else
                                            If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                                                If dLastRow.RuikeiKingaku1 = 0 Then
                                                    dLastRow("Koseihi" & kessanFlag) = 0
                                                Else
                                                    dLastRow("Koseihi" & kessanFlag) = RoundDown((dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum) / dLastRow.RuikeiKingaku1 * 100, 2)
                                                End If
                                            Else
                                                If zenshaYosanGaku - goukeiKingakuSum <> 0 Then
                                                    dLastRow("Koseihi" & kessanFlag) = RoundDown(((dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum) / (zenshaYosanGaku - goukeiKingakuSum)) * 100, 2)
                                                End If
                                            End If
                                        End If
                                        ' The order row is picked after the remainder is written,
                                        ' using the accounts this row collected.
                                        drChohyoOrder4 = CheckChohyoOrderExRow(kamokuInNaibuID, kamokuInKessanNasiHasseiKingakuArray, _
                                            goukeiInKessanNasiHasseiKingakuArray, kamokuInYosanGakuArray, goukeiInYosanGakuArray, listRow1, listRow2)
                                        dLastRow = SetOtherMeisai(dLastRow, bmSonnekiInputData, _
                                                tsukisuData, drChohyoOrder4, _
                                                kamokuInNaibuID.Length, l)
                                        listRow1 = New ArrayList
                                        listRow2 = New ArrayList
                                        ' The row holding the last departments and the remainder
                                        ' is added together.
                                        returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(dLastRow)
                                        rowList.Add(dLastRow)
                                    Else

                                        ' The row was already filled and added above, so the
                                        ' remainder goes on a new row with the next Renban.
                                        dRowCopy1 = returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.NewC_ZaiBumonSonnekiOutputMeisaiRow
                                        ' Only the remainder and layout fields are filled on this
                                        ' row.
                                        dRowCopy1("HasseiKingaku" & kessanFlag) = dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha
                                        dRowCopy1("RuikeiKingaku" & kessanFlag) = dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum
                                        If dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha <> 0 OrElse dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum <> 0 Then
                                            ' The flag rule is the same as in the other remainder
                                            ' copies.
                                            sonotaFlag(meisai) = True
                                        End If
                                        If bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                                            If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                                                If dLastRow.HasseiKingaku1 = 0 Then
                                                    dRowCopy1("Koseihi" & kessanFlag) = 0
                                                Else
                                                    dRowCopy1("Koseihi" & kessanFlag) = RoundDown((dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha) / dLastRow.HasseiKingaku1 * 100, 2)
                                                End If
                                            Else
                                                If zenshaYosanGaku - goukeiKingakuSum <> 0 Then
                                                    dRowCopy1("Koseihi" & kessanFlag) = RoundDown(((dLastRow.HasseiKingaku1 - standardBumonKingakuZenSha) / (zenshaYosanGaku - goukeiKingakuSum)) * 100, 2)
                                                End If
                                            End If
                                        Else
                                            If bmSonnekiInputData.ShutsuHiritsu = 1 Then
                                                If dLastRow.RuikeiKingaku1 = 0 Then
                                                    dRowCopy1("Koseihi" & kessanFlag) = 0
                                                Else
                                                    dRowCopy1("Koseihi" & kessanFlag) = RoundDown((dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum) / dLastRow.RuikeiKingaku1 * 100, 2)
                                                End If
                                            Else
                                                If zenshaYosanGaku - goukeiKingakuSum <> 0 Then
                                                    dRowCopy1("Koseihi" & kessanFlag) = RoundDown(((dLastRow.RuikeiKingaku1 - standardBumonRuikeiKingakuSum) / (zenshaYosanGaku - goukeiKingakuSum)) * 100, 2)
                                                End If
                                            End If
                                        End If
                                        drChohyoOrder5 = CheckChohyoOrderExRow(kamokuInNaibuID, kamokuInKessanNasiHasseiKingakuArray, _
                                            goukeiInKessanNasiHasseiKingakuArray, kamokuInYosanGakuArray, goukeiInYosanGakuArray, listRow1, listRow2)
                                        ' Layout fields come from the order row picked for this
                                        ' remainder row.
                                        dRowCopy1 = SetOtherMeisai(dRowCopy1, bmSonnekiInputData, tsukisuData, drChohyoOrder5, kamokuInNaibuID.Length, l)
                                        listRow1 = New ArrayList
                                        listRow2 = New ArrayList
                                        ' Renban one above the full row.
                                        dRowCopy1.Renban = bumonNaibuRenban + 1
                                        returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(dRowCopy1)
                                        rowList.Add(dRowCopy1)
                                        ' This tells the allocation section that the last
                                        ' allocation line is under a separate remainder row.
                                        isRowCopy = False
                                    End If
                                End If
                            End If

                            ' Column 1 of the current row becomes the ratio base for the group's
                            ' later departments.
                            If sakiIndex = 0 Then
                                ' For the first group under a whole-company line this is the
                                ' company total in column 1. For every other group it is the first
                                ' department's own amount.
                                zenshaRuikeiKingaku = dLastRow.RuikeiKingaku1
                                zenshaHasseiKingaku = dLastRow.HasseiKingaku1
                            End If
                            ' Moves to the next column. After the maxKesu-th column it becomes
                            ' maxKesu + 1, which opens a new overflow row.
                            gyouRenban += 1
                        Next sakiIndex
                    Next i2

                    '合計科目の時に、科目を配賦する場合は共通費配賦額の行を記載する
                    If kamokuInNaibuID(0).GyoKbn.Equals("2") AndAlso bmSonnekiInputData.HyojiKingaku = 1 Then

                        ' Allocation lines are written only for total-account lines with actual
                        ' amounts, and only when the line's account is listed.
                        isHaifuKamoku = False
                        ' ArrayList.IndexOf compares with Equals, so entries match only when they
                        ' have the same type as InyoKamokuNaibuID.
                        If 0 <= gokeiKamokuData.IndexOf(kamokuInNaibuID(0).InyoKamokuNaibuID) Then
                            isHaifuKamoku = True
                        End If

                        If isHaifuKamoku Then

                            ' Offset of the first department of the group on the current
                            ' allocation line. It is above 0 only when a group continues from the
                            ' previous line.
                            Dim maxKesu1 As Integer = 0
                            ' Next column to fill on the allocation line. It is 0 before the first
                            ' line, so the continuation test fails at first.
                            Dim dSetteiList As Integer = 0
                            ' Index of the next department group to lay out.
                            Dim listIndex As Integer = 0
                            ' Ratio base of the group, fixed at its first department.
                            Dim standardgokeiKingaku As Decimal = 0
                            ' Columns the current group needs, counting the whole-company column
                            ' when there is one.
                            Dim renban As Integer = 0

                            ' A scratch dataset, so sorting never reorders returnData.
                            Dim meisaiData As Fw2.Data.CZaiBumonSonnekiOutputMeisaiData = New Fw2.Data.CZaiBumonSonnekiOutputMeisaiData
                            Dim meisaiRows() As DataRow

                            ' ImportRow copies the rows written for this line into a scratch
                            ' table. Sorting the copies by Renban lets the allocation lines follow
                            ' the same row order without touching returnData.
                            For i1 = 0 To rowList.Count - 1
                                meisaiData.C_ZaiBumonSonnekiOutputMeisai.ImportRow(CType(rowList(i1), DataRow))
                            Next i1

                            ' An empty filter selects every copied row, sorted by Renban
                            ' ascending.
                            meisaiRows = meisaiData.C_ZaiBumonSonnekiOutputMeisai.Select(String.Empty, "Renban")
                            listKyotuhaifugaku = New ArrayList

                            ' One allocation line per detail row of this report line, in Renban
                            ' order.
                            For j1 = 0 To meisaiRows.Length - 1
                                ' Each allocation line copies the layout keys of its detail row
                                ' and uses Edaban 1, so it sorts directly under that row.
                                nextSettei = returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.NewC_ZaiBumonSonnekiOutputMeisaiRow
                                ' The copy gives the keys that place the allocation line under its
                                ' detail row.
                                dr2 = CType(meisaiRows(j1), Fw2.Data.CZaiBumonSonnekiOutputMeisaiData.C_ZaiBumonSonnekiOutputMeisaiRow)

                                ' Each allocation line assumes it will finish its group until a
                                ' full row says otherwise.
                                setCheck = True
                                nextSettei.Tsukisu = dr2.Tsukisu
                                nextSettei.Renban = dr2.Renban
                                nextSettei.TitleKbn = dr2.TitleKbn
                                nextSettei.GyoRenban = dr2.GyoRenban
                                nextSettei.KasenKbn = dr2.KasenKbn
                                nextSettei.AmikakeKbn = dr2.AmikakeKbn
                                ' Edaban 1 marks the allocation line. The copied keys give its
                                ' position.
                                nextSettei.Edaban = 1
                                ' Only KamokuName is shown as the label, and both bracket fields
                                ' are null.
                                nextSettei.SetKakko1Null()
                                ' The label depends only on HaifuGakuSette.
                                If bmSonnekiInputData.HaifuGakuSette = True Then
                                    nextSettei.KamokuName = "(内共通費配賦額)"
                                Else
                                    nextSettei.KamokuName = "(共通費配賦額)"
                                End If
                                nextSettei.SetKakko2Null()

                                ' The previous allocation line stopped because its row was full
                                ' (dSetteiList past maxKesu) and this group still has departments.
                                ' So this line carries on with the same group, starting at
                                ' department offset maxKesu1 instead of moving to the next group.
                                If dSetteiList > maxKesu AndAlso renban <> maxKesu AndAlso (maxKesu1 + dSetteiList - 1) < renban Then

                                    ' When the first row of a group also held the whole-company
                                    ' column, only dSetteiList - 2 departments fit on it. For
                                    ' example, with maxKesu 6 and a group of 8, the first line
                                    ' fills columns 2 to 6 with departments 0 to 4 and stops with
                                    ' dSetteiList at 7. This line then starts at offset 0 + 7 - 2
                                    ' = 5 and fills columns 1 to 3.
                                    If maxKesu1 = 0 AndAlso zenshaFlag = 1 Then
                                        maxKesu1 = maxKesu1 + dSetteiList - 2
                                    Else
                                        maxKesu1 = maxKesu1 + dSetteiList - 1
                                    End If

                                    ' After a continuation the line fills from column 1.
                                    dSetteiList = 1
                                Else

                                    ' On the first allocation line after a whole-company line,
                                    ' column 1 belongs to the whole company. Its amounts and ratio
                                    ' are left null and filling starts at column 2.
                                    If j1 = 0 AndAlso zenshaFlag = 1 Then
                                        ' Column 1 stays empty on the first allocation line when a
                                        ' whole-company column exists.
                                        nextSettei.SetHasseiKingaku1Null()
                                        nextSettei.SetRuikeiKingaku1Null()
                                        nextSettei.SetKoseihi1Null()
                                        ' Filling starts at column 2 to match the department
                                        ' columns above.
                                        dSetteiList = 2
                                    Else
                                        dSetteiList = 1
                                    End If
                                    ' A new group starts with its first department.
                                    maxKesu1 = 0

                                    ' Once every department group has been used and this is the
                                    ' last detail row, the line is added as it stands and no more
                                    ' allocation lines are written.
                                    If listIndex > bumonInfoList.Count - 1 AndAlso j1 = rowList.Count - 1 Then
                                        ' The line is added here and Exit For leaves the j1 loop,
                                        ' so the Add at the end of the loop is not reached for it.
                                        returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(nextSettei)
                                        Exit For
                                    Else
                                        ' The next group to lay out on this allocation line.
                                        listKyotuhaifugaku = CType(bumonInfoList(listIndex), ArrayList)
                                        ' renban is the number of columns this group needs,
                                        ' counting the whole-company column when there is one. It
                                        ' is compared with maxKesu and the offset above to decide
                                        ' whether a group continues onto another line.
                                        renban = zenshaFlag + listKyotuhaifugaku.Count
                                    End If
                                End If

                                ' This applies to the last allocation line under a whole-company
                                ' line when no separate remainder row was added. The amounts and
                                ' ratio in column 6 are cleared.
                                If j1 = rowList.Count - 1 AndAlso zenshaFlag = 1 Then
                                    ' When isRowCopy is False a separate remainder row exists and
                                    ' these columns are not cleared.
                                    If isRowCopy = True Then
                                        nextSettei.SetHasseiKingaku6Null()
                                        nextSettei.SetRuikeiKingaku6Null()
                                        nextSettei.SetKoseihi6Null()
                                    End If
                                End If

                                ' Starts at the offset, so a continued group skips the departments
                                ' already written.
                                For l2 = maxKesu1 To listKyotuhaifugaku.Count - 1

                                    Dim gokeiKamokulist As Text.StringBuilder = New Text.StringBuilder
                                    Dim gokeiHaifuHasseiGaku As Decimal = 0
                                    Dim gokeiHaifuHasseiGakuKessan As Decimal = 0
                                    Dim gokeiHaifuRuikeiGaku As Decimal = 0
                                    Dim gokeiHaifuRuikeiGakuKessan As Decimal = 0
                                    Dim gokeiHaifuKingaku As Decimal = 0
                                    ' The department for the column dSetteiList.
                                    chohyoOrderExRow = CType(listKyotuhaifugaku(l2), Fw.Data.CmmZaiKomonsakiBumonInfoData.M_CmmZaiKomonsakiBumonInfoRow)
                                    Dim otherBumonGokeiKamokuZanStr As Text.StringBuilder = New Text.StringBuilder

                                    ' The allocation base filter is the same as the one used for
                                    ' detail rows.
                                    otherBumonGokeiKamokuZanStr.Append(naibuIDcondition.ToString)
                                    otherBumonGokeiKamokuZanStr.Append(" AND ")
                                    otherBumonGokeiKamokuZanStr.Append(" KamokuKbn = 1 ")
                                    otherBumonGokeiKamokuZanStr.Append(" AND ")
                                    otherBumonGokeiKamokuZanStr.Append(" BumonNaibuID = ")
                                    otherBumonGokeiKamokuZanStr.Append(chohyoOrderExRow.BumonNaibuID)

                                    ' Actual allocation columns for HyojiKingaku 1, budget columns
                                    ' otherwise.
                                    If bmSonnekiInputData.HyojiKingaku = 1 Then
                                        Dim otherBumonGokeiKamokuZanDr() As Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow
                                        ' Only the first matching row is read.
                                        otherBumonGokeiKamokuZanDr = CType(bumonGokeiZanData.C_ZaiBumonGokeiZandaka.Select(otherBumonGokeiKamokuZanStr.ToString), Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

                                        ' This department's allocation base, taken from the first
                                        ' matching KamokuKbn 1 row and left 0 when none matches.
                                        If otherBumonGokeiKamokuZanDr.Length <> 0 Then
                                            ' The base is read from the HaifuHasseiGaku and
                                            ' HaifuRuikeiGaku columns here, not from HasseiGaku
                                            ' and Zandaka.
                                            If bmSonnekiInputData.ShutsuKingaku = 1 OrElse bmSonnekiInputData.ShutsuKingaku = 3 AndAlso bmSonnekiInputData.ShutsuHiritsuComp = 1 Then
                                                gokeiHaifuKingaku = RoundDown((DirectCast(otherBumonGokeiKamokuZanDr(0).Item("HaifuHasseiGaku" & l.ToString & kessan), Decimal) * k), 0)
                                            Else
                                                gokeiHaifuKingaku = RoundDown((DirectCast(otherBumonGokeiKamokuZanDr(0).Item("HaifuRuikeiGaku" & l.ToString & kessan), Decimal) * k), 0)
                                            End If
                                        End If
                                    Else
                                        ' The budget base uses the department budget table with
                                        ' the same filter.
                                        Dim standardYosanGaku As Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow() = CType(bumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosan.Select(otherBumonGokeiKamokuZanStr.ToString), Ms.Data.CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())
                                        If standardYosanGaku.Length <> 0 Then
                                            If l = 13 Then
                                                ' Month 13 takes the annual budget.
                                                gokeiHaifuKingaku = RoundDown(standardYosanGaku(0).NenYosanGaku * k, 0)
                                            Else
                                                gokeiHaifuKingaku = RoundDown((DirectCast(standardYosanGaku(0).Item("YosanGaku" & l.ToString), Decimal) * k), 0)
                                            End If
                                        End If
                                    End If

                                    '元の合計科目の配賦額を取得
                                    gokeiKamokulist.Append(" BumonNaibuID = ")
                                    ' Selects this department's rows for the line's accounts, like
                                    ' the detail-row lookup.
                                    gokeiKamokulist.Append(chohyoOrderExRow.BumonNaibuID)
                                    gokeiKamokulist.Append(" AND ")
                                    gokeiKamokulist.Append(" KamokuKbn = " & kamokuKbn)
                                    gokeiKamokulist.Append(" AND ")
                                    gokeiKamokulist.Append(SetWhereCondition("GokeiNaibuID = ", kamokuInNaibuID))
                                    ' These rows supply the allocation amounts to be summed.
                                    otherBumonGokeiZanDr = CType(bumonGokeiZanData.C_ZaiBumonGokeiZandaka.Select(gokeiKamokulist.ToString), Fw2.Data.CZaiBumonGokeiZandakaData.C_ZaiBumonGokeiZandakaRow())

                                    '配賦対象科目ごと
                                    For l1 = 0 To otherBumonGokeiZanDr.Length - 1

                                        Dim kamokuRate As Integer = 1
                                        ' Each row's rate is looked up by GokeiNaibuID.
                                        kamokuRate = GetKamokuRate(otherBumonGokeiZanDr(l1).GokeiNaibuID, kamokuInNaibuID)

                                        If Not otherBumonGokeiZanDr(l1).Item("HaifuHasseiGaku" & l) Is DBNull.Value Then
                                            ' Allocation occurrence amount, multiplied by the rate
                                            ' and rounded down per row.
                                            gokeiHaifuHasseiGaku += (RoundDown(DirectCast(otherBumonGokeiZanDr(l1).Item("HaifuHasseiGaku" & l), Decimal) * kamokuRate, 0))
                                        End If
                                        If Not otherBumonGokeiZanDr(l1).Item("HaifuHasseiGaku" & l & "KessanNashi") Is DBNull.Value Then
                                            ' Allocation occurrence amount without the closing
                                            ' entries.
                                            gokeiHaifuHasseiGakuKessan += (RoundDown(DirectCast(otherBumonGokeiZanDr(l1).Item("HaifuHasseiGaku" & l & "KessanNashi"), Decimal) * kamokuRate, 0))
                                        End If
                                        If Not otherBumonGokeiZanDr(l1).Item("HaifuRuikeiGaku" & l) Is DBNull.Value Then
                                            ' Allocation cumulative amount.
                                            gokeiHaifuRuikeiGaku += (RoundDown(DirectCast(otherBumonGokeiZanDr(l1).Item("HaifuRuikeiGaku" & l), Decimal) * kamokuRate, 0))
                                        End If
                                        If Not otherBumonGokeiZanDr(l1).Item("HaifuRuikeiGaku" & l & "KessanNashi") Is DBNull.Value Then
                                            ' Allocation cumulative amount without the closing
                                            ' entries.
                                            gokeiHaifuRuikeiGakuKessan += (RoundDown(DirectCast(otherBumonGokeiZanDr(l1).Item("HaifuRuikeiGaku" & l & "KessanNashi"), Decimal) * kamokuRate, 0))
                                        End If

                                    Next l1
                                    ' Only maxKesu columns fit on one line. When the row is full,
                                    ' the remaining departments of this group go onto the next
                                    ' allocation line. listIndex then stays on the same group
                                    ' because setCheck is False.
                                    If dSetteiList <= maxKesu Then

                                        ' SetHaifuKingaku writes the four allocation sums into
                                        ' column dSetteiList, passing kessanFlag2 along.
                                        nextSettei = SetHaifuKingaku(nextSettei, bmSonnekiInputData, gokeiHaifuHasseiGaku, _
                                     gokeiHaifuHasseiGakuKessan, gokeiHaifuRuikeiGaku, _
                                     gokeiHaifuRuikeiGakuKessan, kessanFlag2, dSetteiList)

                                        ' The ratio base is fixed at the group's first department.
                                        ' With a whole-company line the base is the column just
                                        ' written for that department.
                                        ' Otherwise it is that department's cumulative allocation,
                                        ' with or without the KessanNashi columns depending on
                                        ' KessanShiwake.
                                        If l2 = 0 Then
                                            If zenshaFlag = 1 Then
                                                ' The cumulative column just written becomes the
                                                ' base.
                                                standardgokeiKingaku = DirectCast(nextSettei("RuikeiKingaku" & dSetteiList.ToString), Decimal)
                                            Else
                                                If bmSonnekiInputData.KessanShiwake = 1 Then
                                                    ' KessanShiwake 1 takes the plain cumulative
                                                    ' allocation, any other value the KessanNashi one.
                                                    standardgokeiKingaku = gokeiHaifuRuikeiGaku
                                                Else
                                                    standardgokeiKingaku = gokeiHaifuRuikeiGakuKessan
                                                End If
                                            End If
                                        End If

                                        '構成比をセットする
                                        If bmSonnekiInputData.ShutsuHiritsu = 1 Then

                                            ' For example, 250 over a base of 1000 gives 25.00. A
                                            ' zero base gives 0. In the other mode the ratio is
                                            ' left unset when the department's allocation base is
                                            ' 0.
                                            If standardgokeiKingaku = 0 Then
                                                ' A zero base gives a ratio of 0.
                                                nextSettei("Koseihi" & dSetteiList.ToString) = 0
                                            Else
                                                ' The ratio is the cumulative column over the base,
                                                ' as a percentage cut to 2 decimals.
                                                nextSettei("Koseihi" & dSetteiList.ToString) = RoundDown(((DirectCast(nextSettei("RuikeiKingaku" & dSetteiList.ToString), Decimal) / standardgokeiKingaku) * 100), 2)
                                            End If
                                        Else

                                            ' This mode divides by the department's own allocation
                                            ' base.
                                            If gokeiHaifuKingaku <> 0 Then
                                                ' For example, 150 over a base of 600 gives 25.00.
                                                nextSettei("Koseihi" & dSetteiList.ToString) = RoundDown(((DirectCast(nextSettei("RuikeiKingaku" & dSetteiList.ToString), Decimal) / gokeiHaifuKingaku) * 100), 2)

                                            End If
                                        End If
                                        ' dSetteiList is the next column to fill on this
                                        ' allocation line.
                                        dSetteiList += 1
                                    Else
                                        ' The line is full, so this group goes on at the next
                                        ' allocation line.
                                        setCheck = False
                                        ' Exit For leaves only the department loop, and the line
                                        ' is still added below.
                                        Exit For
                                    End If

                                Next l2
                                If setCheck = True Then
                                    ' The group was finished, so the next allocation line starts
                                    ' the next group.
                                    listIndex += 1
                                End If
                                ' The line is added even when it stopped partway through a group,
                                ' so each detail row of this report line gets one allocation line
                                ' under it.
                                returnData(meisai).C_ZaiBumonSonnekiOutputMeisai.AddC_ZaiBumonSonnekiOutputMeisaiRow(nextSettei)
                            Next j1


                        End If
                    End If

                    ' Skip the other order rows that share this GyoRenban, since they were all
                    ' summed into this one line through kamokuInNaibuID. Because gyoData is sorted
                    ' by GyoRenban first, those rows sit right after gyoData(j). Next j adds one
                    ' more, so a line built from three order rows moves j from 4 to 7. The loop
                    ' end was fixed when the loop started, so changing j here does not change the
                    ' bound.
                    j += kamokuInNaibuID.Length - 1
                Next j

            Next hyoIndex
            ' The next pass reads the next month's columns.
            l += 1
        Next meisai
        ' One dataset per month, in month order.
        Return returnData
    End Function


#End Region
End Class
