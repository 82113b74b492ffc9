' Turns the account balance rows for one trial-balance report line into at most one row for the
' chosen month or month range, then adjusts a statement row's debit and credit totals for
' carry-forward amounts. MakeKamokuZanData copies the kamokuZanDataRow field into a fresh dataset
' and hands it to SetKamokuZanData. SetKamokuZanData picks the amounts for each row through
' GetKingakuFromKamoku, drops rows whose amounts are all zero, and merges several surviving rows
' into one summed row. As a side effect it sets the chohyoOrderExRowC field, which
' MakeKurikoshiRiekiJoyokin reads to decide whether its adjustment applies. All of them read their
' settings from the shared shisanhyoInputData field.
#Region "インポート"

Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports System.Text
Imports System.Data.OleDb

#End Region

Partial Public Class ZaiGtHakushiShisanhyoOutputCreateLogic
    Inherits BusinessLogicBase


#Region "メンバー変数"


#End Region

#Region "科目残高から指定項目の金額を取得"
    ''' <summary>
    ''' Builds a column name from itemName and a month number and reads that column from the row.
    ''' The month comes from tsukisuRuisekiNashi when OutputRuiseki is 0 and from tsukisuRuisekiAri
    ''' when it is 1. "KessanNashi" is appended unless KessanShiwakeKbn is 1. For example, itemName
    ''' "Zandaka" with month 3 and KessanShiwakeKbn 0 reads column "Zandaka3KessanNashi".
    ''' </summary>
    Private Function GetKingakuFromKamoku(ByVal tsukisuRuisekiNashi As Integer, ByVal tsukisuRuisekiAri As Integer, ByVal itemName As String, ByVal kamokuZanDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As Decimal

        '決算修正区分取得
        Dim kessanShiwake As Boolean
        ' Only the value 1 selects the plain columns; every other KessanShiwakeKbn value reads the
        ' "KessanNashi" columns.
        If Me.shisanhyoInputData.KessanShiwakeKbn = 1 Then
            kessanShiwake = True
        Else
            kessanShiwake = False
        End If

        Dim targetKingaku As Decimal
        ' Callers pass both month arguments and let this switch choose, so the same call site
        ' serves single-month and cumulative output.
        If Me.shisanhyoInputData.OutputRuiseki = 0 Then '累積表示しない場合
            If kessanShiwake Then
                targetKingaku = NullReplace.NDec(kamokuZanDataRow.Item(itemName & tsukisuRuisekiNashi.ToString))
            Else
                targetKingaku = NullReplace.NDec(kamokuZanDataRow.Item(itemName & tsukisuRuisekiNashi.ToString & "KessanNashi"))
            End If

        ElseIf Me.shisanhyoInputData.OutputRuiseki = 1 Then '累積表示する場合
            If kessanShiwake Then
                targetKingaku = NullReplace.NDec(kamokuZanDataRow.Item(itemName & tsukisuRuisekiAri.ToString))
            Else
                targetKingaku = NullReplace.NDec(kamokuZanDataRow.Item(itemName & tsukisuRuisekiAri.ToString & "KessanNashi"))
            End If
        End If

        ' If OutputRuiseki is neither 0 nor 1, neither branch assigns targetKingaku, so the
        ' Decimal default 0 is returned.
        Return targetKingaku
    End Function
#End Region

#Region "科目残高取得"
    ''' <summary>
    ''' 科目残高取得
    ''' </summary>
    ''' <param name="kanjokamokuData">勘定科目データ</param>
    ''' <param name="kamokuZandakaData">科目別残高データ</param>
    ''' <returns>科目別残高データ行</returns>
    Private Function GetKamokuZanDataRow(ByVal kanjokamokuData As ZaiKanjoKamokuData, ByVal kamokuZandakaData As CZaiKamokuZandakaData) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        Dim sQuery As StringBuilder = New StringBuilder

        '勘定科目マスタ取得
        Dim queryKanjoKamokuRows As ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow()
        ' Select with no filter returns every row of the account master table, typed here as
        ' master rows so that their KamokuNaibuID can be read.
        queryKanjoKamokuRows = DirectCast(kanjokamokuData.M_ZaiKanjoKamoku.Select, ZaiKanjoKamokuData.M_ZaiKanjoKamokuRow())

        sQuery = New StringBuilder
        ' Joins one equality test per master row with OR. For example, IDs 10 and 12 give
        ' "KamokuNaibuID = 10 OR KamokuNaibuID = 12"; the last ID gets no trailing OR.
        For i As Integer = 0 To queryKanjoKamokuRows.Length - 1

            'Query値編集
            sQuery.Append("KamokuNaibuID = ")
            sQuery.Append(queryKanjoKamokuRows(i).KamokuNaibuID.ToString)
            If i < queryKanjoKamokuRows.Length - 1 Then
                sQuery.Append(" OR ")
            End If
        Next

        Dim queryKamokuZanDataRows As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()
        ' If the master table has no rows, the filter string is empty, and DataTable.Select with
        ' an empty filter returns every balance row instead of none.
        queryKamokuZanDataRows = DirectCast(kamokuZandakaData.C_ZaiKamokuZandaka.Select(sQuery.ToString), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        Return queryKamokuZanDataRows

    End Function
#End Region

#Region "科目残高データ生成"
    ''' <summary>
    ''' 科目残高データ生成
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <returns>科目別残高データ行</returns>
    Private Function MakeKamokuZanData(ByVal tsukisu As Integer) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow()

        '科目追加データテーブル
        Dim tmpKamokuZandakaData As CZaiKamokuZandakaData
        '科目行
        Dim tmpKamokuZandakaRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow

        ' Each source row is copied into a row of a new table, so the later filtering and merging
        ' work on the copies, not on the rows held in the kamokuZanDataRow field.
        If Me.kamokuZanDataRow.Length <> 0 Then
            tmpKamokuZandakaData = New CZaiKamokuZandakaData
            For i As Integer = 0 To Me.kamokuZanDataRow.Length - 1
                tmpKamokuZandakaRow = tmpKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow

                'コピー(ItemArrayは代入できない)
                tmpKamokuZandakaRow = Me.CopyKamokuZandakaData(tmpKamokuZandakaRow, Me.kamokuZanDataRow(i))

                ' A new row only becomes part of the table, and visible to Select, once it has
                ' been added here.
                tmpKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(tmpKamokuZandakaRow)

            Next
        Else
            ' An empty field still yields an empty dataset, so SetKamokuZanData always receives a
            ' table object and takes its empty-input path.
            tmpKamokuZandakaData = New CZaiKamokuZandakaData

        End If


        Dim tmpQueryRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        tmpQueryRows = DirectCast(tmpKamokuZandakaData.C_ZaiKamokuZandaka.Select, CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        '月数を合わせて対象科目のデータがない場合の処理 このメソッド内で行う
        tmpKamokuZandakaData = Me.SetKamokuZanData(tmpKamokuZandakaData, tsukisu, Me.chohyoOrderExRowNN(0).GyoRenban)

        ' The rows are read again from the dataset that SetKamokuZanData returns, because that
        ' method builds and returns a different dataset.
        tmpQueryRows = DirectCast(tmpKamokuZandakaData.C_ZaiKamokuZandaka.Select, CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        ' The result holds zero rows, or one row for the report line: a single surviving row, the
        ' kept all-zero row, or the summed row.
        Return tmpQueryRows

    End Function
#End Region

#Region "科目残高データの設定"
    ''' <summary>
    ''' 科目残高テーブルのDateTableに1月単位に変換した科目残高を設定します。
    ''' </summary>
    ''' <param name="kamokuZandakaData">事業活動収支（試算表）科目残高DateTable</param>
    ''' <param name="tsukisu">月数</param>
    '''<param name="gyoRenban">登録時 V_ZaiChohyoOrderEx.GyoRenban</param>
    ''' <remarks></remarks>
    Private Function SetKamokuZanData(ByVal kamokuZandakaData As CZaiKamokuZandakaData, ByVal tsukisu As Integer, ByVal gyoRenban As Integer) As CZaiKamokuZandakaData

        ' Holds the smallest KamokuCodeChar seen so far. It is shared by the empty-input search,
        ' the all-zero-row tracking and the representative-row choice, and String.Compare decides
        ' "smaller".
        Dim oldKamokuCodeChar As String = String.Empty

        ' 取得した月で、集計対象か調査し、集計対象以外は削除して、返す。
        Dim targetKanjoKamokuZandakaData As CZaiKamokuZandakaData
        ' The rows kept for the report line are added to this separate dataset; the input dataset
        ' is not changed.
        targetKanjoKamokuZandakaData = New CZaiKamokuZandakaData()

        Dim queryKamokuZanRows() As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        queryKamokuZanRows = DirectCast(kamokuZandakaData.C_ZaiKamokuZandaka.Select(), CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow())

        '金額がすべて0の科目行
        Dim zeroRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        Dim newRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' These four amounts are computed for each row and then checked together to decide whether
        ' the row is kept.
        Dim beforeKishuZandaka As Decimal
        Dim nowKarikataHasseiGaku As Decimal
        Dim nowKashikataHasseiGaku As Decimal
        Dim nowKishuZandaka As Decimal

        ' Counts the rows with at least one non-zero amount; after the loop it decides between no
        ' row, one row and a summed row.
        Dim count As Integer

        '代表とする行の位置
        Dim targetIndex As Integer

        ' With no balance rows at all, the order row with the smallest KamokuCodeChar among
        ' chohyoOrderExRowNN is taken as chohyoOrderExRowC, so that field still refers to this
        ' line.
        If queryKamokuZanRows.Length = 0 Then
            For j As Integer = 0 To chohyoOrderExRowNN.Length - 1
                If oldKamokuCodeChar.Equals(String.Empty) OrElse String.Compare(chohyoOrderExRowNN(j).KamokuCodeChar, oldKamokuCodeChar) < 0 Then
                    oldKamokuCodeChar = chohyoOrderExRowNN(j).KamokuCodeChar
                    Me.chohyoOrderExRowC = chohyoOrderExRowNN(j)
                End If
            Next
        End If

        '帳票区分取得
        For i As Integer = 0 To queryKamokuZanRows.Length - 1

            ' With ChohyoKbn 0, the opening balance, debit and credit activity and ending balance
            ' all decide whether a row is kept. With ChohyoKbn 1, only the ending balance does.
            If Me.shisanhyoInputData.ChohyoKbn = 0 Then


                If Me.shisanhyoInputData.OutputRuiseki = 0 AndAlso tsukisu = 1 Then


                    ' In month 1 there is no earlier month column, so the row's KishuZandaka field
                    ' serves as the opening balance.
                    beforeKishuZandaka = queryKamokuZanRows(i).KishuZandaka

                    nowKarikataHasseiGaku = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "KarikataHasseiGaku", queryKamokuZanRows(i))

                    nowKashikataHasseiGaku = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "KashikataHasseiGaku", queryKamokuZanRows(i))

                    nowKishuZandaka = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", queryKamokuZanRows(i))

                ElseIf Me.shisanhyoInputData.OutputRuiseki = 0 AndAlso tsukisu <> 1 Then


                    ' For a later single month, the previous month's Zandaka column is the opening
                    ' balance. For example, tsukisu 5 reads Zandaka4 and then month 5's activity
                    ' and balance.
                    beforeKishuZandaka = GetKingakuFromKamoku(tsukisu - 1, Me.shisanhyoInputData.TsukisuTo, "Zandaka", queryKamokuZanRows(i))

                    nowKarikataHasseiGaku = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "KarikataHasseiGaku", queryKamokuZanRows(i))

                    nowKashikataHasseiGaku = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "KashikataHasseiGaku", queryKamokuZanRows(i))

                    nowKishuZandaka = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", queryKamokuZanRows(i))

                ElseIf Me.shisanhyoInputData.OutputRuiseki = 1 AndAlso Me.shisanhyoInputData.TsukisuFrom = 1 Then


                    ' Cumulative from month 1: the opening balance is KishuZandaka and the
                    ' activity is summed over every month in the range. With OutputRuiseki 1,
                    ' GetKingakuFromKamoku uses its second argument, k.
                    beforeKishuZandaka = queryKamokuZanRows(i).KishuZandaka

                    nowKarikataHasseiGaku = 0

                    nowKashikataHasseiGaku = 0

                    ' For example, TsukisuFrom 1 and TsukisuTo 3 add KarikataHasseiGaku1, 2 and 3.
                    ' The ending balance is then the Zandaka column of TsukisuTo.
                    For k As Integer = Me.shisanhyoInputData.TsukisuFrom To Me.shisanhyoInputData.TsukisuTo
                        nowKarikataHasseiGaku += GetKingakuFromKamoku(Me.shisanhyoInputData.TsukisuFrom, k, "KarikataHasseiGaku", queryKamokuZanRows(i))

                        nowKashikataHasseiGaku += GetKingakuFromKamoku(Me.shisanhyoInputData.TsukisuFrom, k, "KashikataHasseiGaku", queryKamokuZanRows(i))
                    Next

                    nowKishuZandaka = GetKingakuFromKamoku(Me.shisanhyoInputData.TsukisuFrom, Me.shisanhyoInputData.TsukisuTo, "Zandaka", queryKamokuZanRows(i))

                ElseIf Me.shisanhyoInputData.OutputRuiseki = 1 AndAlso Me.shisanhyoInputData.TsukisuFrom <> 1 Then


                    ' Cumulative from a later month: the month before TsukisuFrom gives the
                    ' opening balance. For example, a range of 4 to 6 uses Zandaka3 as the opening
                    ' balance, sums months 4 to 6, and ends with Zandaka6.
                    beforeKishuZandaka = GetKingakuFromKamoku(Me.shisanhyoInputData.TsukisuFrom, Me.shisanhyoInputData.TsukisuFrom - 1, "Zandaka", queryKamokuZanRows(i))

                    nowKarikataHasseiGaku = 0

                    nowKashikataHasseiGaku = 0

                    For k As Integer = Me.shisanhyoInputData.TsukisuFrom To Me.shisanhyoInputData.TsukisuTo
                        nowKarikataHasseiGaku += GetKingakuFromKamoku(Me.shisanhyoInputData.TsukisuFrom, k, "KarikataHasseiGaku", queryKamokuZanRows(i))

                        nowKashikataHasseiGaku += GetKingakuFromKamoku(Me.shisanhyoInputData.TsukisuFrom, k, "KashikataHasseiGaku", queryKamokuZanRows(i))
                    Next

                    nowKishuZandaka = GetKingakuFromKamoku(Me.shisanhyoInputData.TsukisuFrom, Me.shisanhyoInputData.TsukisuTo, "Zandaka", queryKamokuZanRows(i))

                End If

                '開始残金額前月繰越金額発生額（借方・貸方）終了残金額（終了月貸借残金額）がすべて0だったら行データが必要ないので読み飛ばす
                If beforeKishuZandaka = 0 AndAlso nowKarikataHasseiGaku = 0 AndAlso nowKashikataHasseiGaku = 0 AndAlso nowKishuZandaka = 0 Then
                    ' An all-zero row is remembered only while no non-zero row has been found. The
                    ' one with the smallest code is kept as zeroRow, built as a copy that is not
                    ' added to any table, so that it can still be shown if every row turns out to
                    ' be zero.
                    If count = 0 Then
                        If oldKamokuCodeChar.Equals(String.Empty) OrElse String.Compare(queryKamokuZanRows(i).KamokuCodeChar, oldKamokuCodeChar) < 0 Then
                            zeroRow = targetKanjoKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                            oldKamokuCodeChar = queryKamokuZanRows(i).KamokuCodeChar

                            zeroRow = Me.CopyKamokuZandakaData(zeroRow, queryKamokuZanRows(i))
                        End If
                    End If

                Else
                    '生成した空の行に対象年月内の情報を１つの行にコピーする

                    newRow = targetKanjoKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                    newRow = CopyKamokuZandakaData(newRow, queryKamokuZanRows(i))

                    '集計した行をデータセットに追加する
                    targetKanjoKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(newRow)

                    ' The non-zero row with the smallest KamokuCodeChar becomes the
                    ' representative; its index, targetIndex, supplies the codes and names of the
                    ' summed row later. At count 0 it is taken unconditionally, so a code left by
                    ' an earlier zero row is overwritten.
                    If count = 0 OrElse String.Compare(queryKamokuZanRows(i).KamokuCodeChar, oldKamokuCodeChar) < 0 Then
                        oldKamokuCodeChar = queryKamokuZanRows(i).KamokuCodeChar
                        targetIndex = i
                    End If

                    count += 1

                End If

            ElseIf Me.shisanhyoInputData.ChohyoKbn = 1 Then


                ' Both OutputRuiseki branches make the same call. GetKingakuFromKamoku then reads
                ' month tsukisu in single-month mode and month TsukisuTo in cumulative mode.
                If Me.shisanhyoInputData.OutputRuiseki = 0 Then


                    nowKishuZandaka = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", queryKamokuZanRows(i))

                ElseIf Me.shisanhyoInputData.OutputRuiseki = 1 Then


                    nowKishuZandaka = GetKingakuFromKamoku(tsukisu, Me.shisanhyoInputData.TsukisuTo, "Zandaka", queryKamokuZanRows(i))

                End If

                '終了残金額が0だったら行データが必要ないので読み飛ばす
                If nowKishuZandaka = 0 Then
                    ' Same zero-row tracking as for ChohyoKbn 0, but judged on the ending balance
                    ' only.
                    If count = 0 Then
                        If oldKamokuCodeChar.Equals(String.Empty) OrElse String.Compare(queryKamokuZanRows(i).KamokuCodeChar, oldKamokuCodeChar) < 0 Then
                            zeroRow = targetKanjoKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                            oldKamokuCodeChar = queryKamokuZanRows(i).KamokuCodeChar

                            zeroRow = CopyKamokuZandakaData(zeroRow, queryKamokuZanRows(i))
                        End If
                    End If
                Else
                    '生成した空の行に対象年月内の情報を１つの行にコピーする

                    newRow = targetKanjoKamokuZandakaData.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow
                    newRow = CopyKamokuZandakaData(newRow, queryKamokuZanRows(i))

                    '集計した行をデータセットに追加する
                    targetKanjoKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(newRow)

                    If count = 0 OrElse String.Compare(queryKamokuZanRows(i).KamokuCodeChar, oldKamokuCodeChar) < 0 Then
                        oldKamokuCodeChar = queryKamokuZanRows(i).KamokuCodeChar
                        targetIndex = i
                    End If

                    count += 1

                End If

            End If


        Next


        '指定月数で指定科目行のデータがない
        If count = 0 Then
            ' When no row has any amount, the line gets the kept zero row only if the output style
            ' flag ShisanhyoZandakaNashiKamokuKbn is set. Otherwise the result is an empty
            ' dataset.
            If outputStyleRow.ShisanhyoZandakaNashiKamokuKbn Then
                If Not zeroRow Is Nothing Then
                    targetKanjoKamokuZandakaData.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(zeroRow)

                    '科目コードのVなし行のデータを設定
                    Dim vRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
                    Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select( _
                    String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", _
                    gyoRenban.ToString, zeroRow.KamokuNaibuID.ToString), "KamokuCodeChar ASC")

                    ' vRows(0) needs at least one order row matching this GyoRenban and account
                    ' ID; the sort makes it the one with the smallest KamokuCodeChar.
                    chohyoOrderExRowC = vRows(0)
                End If
            End If

            '対象行が１行ある場合
        ElseIf count = 1 Then

            ' With exactly one kept row, newRow still refers to it, because newRow is assigned
            ' only when a row is kept. The result is that single row unchanged, and only
            ' chohyoOrderExRowC is updated.
            Dim vRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
            Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select _
            (String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", gyoRenban.ToString, newRow.KamokuNaibuID.ToString), "KamokuCodeChar ASC")

            Me.chohyoOrderExRowC = vRows(0)

            '２行以上ある場合（連番なしの行がある場合
        ElseIf 1 < count AndAlso 1 < queryKamokuZanRows.Length Then

            '１行に集計した結果を挿入する
            Dim sumKamokuZanDataSet As CZaiKamokuZandakaData
            Dim sumKamokuZanDataRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow


            ' The summed row lives in its own dataset, which replaces the result at the end. The
            ' individually kept rows are therefore discarded.
            sumKamokuZanDataSet = New CZaiKamokuZandakaData()
            sumKamokuZanDataRow = sumKamokuZanDataSet.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()

            ' Sums every input row, including those skipped as zero for the selected month, since
            ' their other month columns can be non-zero.
            For j As Integer = 0 To queryKamokuZanRows.Length - 1

                '科目行を取得
                Dim vRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
                Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select _
                (String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", _
                gyoRenban.ToString, _
                queryKamokuZanRows(j).KamokuNaibuID.ToString), _
                "KamokuCodeChar ASC")

                Me.chohyoOrderExRowC = vRows(0)


                ' Order rows whose KamokuTotalSeifuKbn is "M" have their Zandaka columns
                ' subtracted. For example, Zandaka3 of 500 plus a "M" row with Zandaka3 of 200
                ' sums to 300. The HasseiGaku columns are always added.
                Dim reversalInt As Integer = 1
                '負の科目の場合
                If Me.chohyoOrderExRowC.KamokuTotalSeifuKbn.Equals("M") Then
                    '残高の符号を反転させる
                    reversalInt = -1
                End If

                ' KishuZandaka is added without the sign reversal that is applied to the Zandaka
                ' columns.
                sumKamokuZanDataRow.KishuZandaka = sumKamokuZanDataRow.KishuZandaka + queryKamokuZanRows(j).KishuZandaka

                ' Covers month columns 1 to 13, in both the plain and the "KessanNashi" variants,
                ' so that any later read of a month or range finds summed values.
                For k As Integer = 1 To 13
                    sumKamokuZanDataRow.Item("KarikataHasseiGaku" & k.ToString & "KessanNashi") = NullReplace.NDec(sumKamokuZanDataRow.Item("KarikataHasseiGaku" & k.ToString & "KessanNashi")) + NullReplace.NDec(queryKamokuZanRows(j).Item("KarikataHasseiGaku" & k.ToString & "KessanNashi"))
                    sumKamokuZanDataRow.Item("KashikataHasseiGaku" & k.ToString & "KessanNashi") = NullReplace.NDec(sumKamokuZanDataRow.Item("KashikataHasseiGaku" & k.ToString & "KessanNashi")) + NullReplace.NDec(queryKamokuZanRows(j).Item("KashikataHasseiGaku" & k.ToString & "KessanNashi"))
                    sumKamokuZanDataRow.Item("HasseiGaku" & k.ToString & "KessanNashi") = NullReplace.NDec(sumKamokuZanDataRow.Item("HasseiGaku" & k.ToString & "KessanNashi")) + NullReplace.NDec(queryKamokuZanRows(j).Item("HasseiGaku" & k.ToString & "KessanNashi"))
                    sumKamokuZanDataRow.Item("Zandaka" & k.ToString & "KessanNashi") = NullReplace.NDec(sumKamokuZanDataRow.Item("Zandaka" & k.ToString & "KessanNashi")) + NullReplace.NDec(queryKamokuZanRows(j).Item("Zandaka" & k.ToString & "KessanNashi")) * reversalInt


                    sumKamokuZanDataRow.Item("KarikataHasseiGaku" & k.ToString) = NullReplace.NDec(sumKamokuZanDataRow.Item("KarikataHasseiGaku" & k.ToString)) + NullReplace.NDec(queryKamokuZanRows(j).Item("KarikataHasseiGaku" & k.ToString))
                    sumKamokuZanDataRow.Item("KashikataHasseiGaku" & k.ToString) = NullReplace.NDec(sumKamokuZanDataRow.Item("KashikataHasseiGaku" & k.ToString)) + NullReplace.NDec(queryKamokuZanRows(j).Item("KashikataHasseiGaku" & k.ToString))
                    sumKamokuZanDataRow.Item("HasseiGaku" & k.ToString) = NullReplace.NDec(sumKamokuZanDataRow.Item("HasseiGaku" & k.ToString)) + NullReplace.NDec(queryKamokuZanRows(j).Item("HasseiGaku" & k.ToString))
                    sumKamokuZanDataRow.Item("Zandaka" & k.ToString) = NullReplace.NDec(sumKamokuZanDataRow.Item("Zandaka" & k.ToString)) + NullReplace.NDec(queryKamokuZanRows(j).Item("Zandaka" & k.ToString)) * reversalInt

                Next

            Next j

            ' chohyoOrderExRowC here still holds the order row looked up for the last input row of
            ' the loop. A GyoKbn and CodeOutputKbn of "0" give the fixed code -9999; otherwise the
            ' representative row's code is used.
            If Me.chohyoOrderExRowC.GyoKbn.Equals("0") Then '行データだった場合

                If Me.chohyoOrderExRowC.CodeOutputKbn.Equals("0") Then
                    '表示しない場合はコードをマイナス値にする（重ならないようにするため）

                    sumKamokuZanDataRow.KamokuCode = -9999

                Else
                    sumKamokuZanDataRow.KamokuCode = queryKamokuZanRows(targetIndex).KamokuCode

                End If

            Else
                sumKamokuZanDataRow.KamokuCode = queryKamokuZanRows(targetIndex).KamokuCode
            End If

            ' Identity and classification fields come from the representative row, the kept row
            ' with the smallest KamokuCodeChar, so the summed row is labelled as that account.
            sumKamokuZanDataRow.KamokuNaibuID = queryKamokuZanRows(targetIndex).KamokuNaibuID
            sumKamokuZanDataRow.HojoNaibuID = queryKamokuZanRows(targetIndex).HojoNaibuID
            sumKamokuZanDataRow.HojoCode = queryKamokuZanRows(targetIndex).HojoCode
            sumKamokuZanDataRow.KamokuHyojiName = queryKamokuZanRows(targetIndex).KamokuHyojiName
            sumKamokuZanDataRow.HojoHyojiName = queryKamokuZanRows(targetIndex).HojoHyojiName
            sumKamokuZanDataRow.YosoKbn = queryKamokuZanRows(targetIndex).YosoKbn
            sumKamokuZanDataRow.KariKashiKbn = queryKamokuZanRows(targetIndex).KariKashiKbn
            sumKamokuZanDataRow.BSPLKbn = queryKamokuZanRows(targetIndex).BSPLKbn

            '科目行を取得
            Dim tmpRows() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow = _
            Me.chohyoOrderExData.V_ZaiChohyoOrderEx.Select( _
            String.Format("GyoRenban = {0} AND InyoKamokuNaibuID = {1}", _
            gyoRenban.ToString, queryKamokuZanRows(targetIndex).KamokuNaibuID.ToString), _
            "KamokuCodeChar ASC")
            ' After the loop, chohyoOrderExRowC is reset to the order row of the representative
            ' account, so callers see the same account that the summed row is labelled with.
            Me.chohyoOrderExRowC = tmpRows(0)

            '集計によって作成した合計行をデータセットにセットする
            sumKamokuZanDataSet.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(sumKamokuZanDataRow)
            ' The result becomes a dataset holding only the summed row.
            targetKanjoKamokuZandakaData = sumKamokuZanDataSet

        End If

        ' Callers also depend on chohyoOrderExRowC, which the branches above have set.
        Return targetKanjoKamokuZandakaData

    End Function
#End Region

#Region "科目残高データのコピー"
    Private Function CopyKamokuZandakaData(ByVal targetRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow, ByVal sourceRow As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow) As CZaiKamokuZandakaData.C_ZaiKamokuZandakaRow
        ' Assigning ItemArray copies every column value in column order, so both rows need the
        ' same column layout. The target row is returned but not added to any table.
        targetRow.ItemArray = sourceRow.ItemArray

        Return targetRow
    End Function
#End Region

#Region "前月繰越利益剰余金の作成"
    ''' <summary>
    ''' 前月繰越利益剰余金の作成
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="shisanhyoHakushiMeisaiRow">試算表データテーブル</param>
    ''' <returns>試算表データテーブル</returns>
    Private Function MakeKurikoshiRiekiJoyokin(ByVal tsukisu As Integer, _
                                               ByVal shisanhyoHakushiMeisaiRow As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow) _
                                                As CZaiShisanhyoHakushiMeisaiData.C_ZaiShisanhyoHakushiMeisaiRow

        ' The adjustment applies only to ChohyoKbn 0. For any other value the row is returned
        ' unchanged.
        If Me.shisanhyoInputData.ChohyoKbn = 0 Then
            Dim hasShikin As Boolean = False

            ' Entries 0 to 6 of naibuIDArray list the account IDs that receive the adjustment. The
            ' current report line qualifies when its InyoKamokuNaibuID matches any of them.
            For i As Integer = 0 To 6
                If Me.chohyoOrderExRowC.InyoKamokuNaibuID = NullReplace.NInt(Me.naibuIDArray(i)) Then
                    hasShikin = True
                    Exit For
                End If
            Next

            If hasShikin Then

                ' These two totals collect the debit and credit activity of the total accounts
                ' named by naibuIDArray(7) and naibuIDArray(8).
                Dim kurikoshiLecShikin As Decimal = 0
                Dim kashitsukeKurikoshiLecShikin As Decimal = 0
                Dim yomikaeKessanShiwake As String
                ' Picks the same column suffix as GetKingakuFromKamoku: an empty suffix when
                ' KessanShiwakeKbn is 1, "KessanNashi" otherwise.
                If Me.shisanhyoInputData.KessanShiwakeKbn = 1 Then
                    yomikaeKessanShiwake = ""
                Else
                    yomikaeKessanShiwake = "KessanNashi"
                End If

                ' 前月繰越利益剰余金
                If NullReplace.NInt(Me.naibuIDArray(7)) <> -1 Then
                    '前月繰越利益剰余金が含まれている科目
                    Dim kurikoshiLecs As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow()
                    ' A value of -1 in naibuIDArray(7) skips this lookup. Only the first matching
                    ' total row is read.
                    kurikoshiLecs = DirectCast(Me.gokeiKamokuZanData.C_ZaiGokeiKamokuZandaka.Select( _
                                                String.Format("GokeiNaibuID = {0}", _
                                                NullReplace.NInt(Me.naibuIDArray(7)))), _
                                                CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

                    ' A tsukisu of 0 or less skips the read. In cumulative mode tsukisu only acts
                    ' as this gate, and the months come from TsukisuFrom to TsukisuTo.
                    If kurikoshiLecs.Length > 0 AndAlso 0 < tsukisu Then
                        If Me.shisanhyoInputData.OutputRuiseki = 0 Then
                            kurikoshiLecShikin = NullReplace.NDec(kurikoshiLecs(0).Item(String.Format("KarikataHasseiGaku{0}{1}", tsukisu, yomikaeKessanShiwake)))
                            kashitsukeKurikoshiLecShikin = NullReplace.NDec(kurikoshiLecs(0).Item(String.Format("KashikataHasseiGaku{0}{1}", tsukisu, yomikaeKessanShiwake)))
                        ElseIf Me.shisanhyoInputData.OutputRuiseki = 1 Then
                            ' For example, a range of 2 to 4 adds KarikataHasseiGaku2, 3 and 4,
                            ' each with the chosen suffix.
                            For k As Integer = Me.shisanhyoInputData.TsukisuFrom To Me.shisanhyoInputData.TsukisuTo
                                kurikoshiLecShikin += NullReplace.NDec(kurikoshiLecs(0).Item(String.Format("KarikataHasseiGaku{0}{1}", k, yomikaeKessanShiwake)))
                                kashitsukeKurikoshiLecShikin += NullReplace.NDec(kurikoshiLecs(0).Item(String.Format("KashikataHasseiGaku{0}{1}", k, yomikaeKessanShiwake)))
                            Next
                        End If
                    End If
                End If

                ' 他会計借入金
                If NullReplace.NInt(Me.naibuIDArray(8)) <> -1 Then
                    Dim takaikeiKariires As CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow() _
                    = DirectCast(Me.gokeiKamokuZanData.C_ZaiGokeiKamokuZandaka.Select( _
                                                String.Format("GokeiNaibuID = {0}", _
                                                NullReplace.NInt(Me.naibuIDArray(8)))), _
                                                CZaiGokeiKamokuZandakaData.C_ZaiGokeiKamokuZandakaRow())

                    ' The total account in naibuIDArray(8) is read by the same rules and added to
                    ' the same two totals, so both accounts are netted together below.
                    If takaikeiKariires.Length > 0 AndAlso 0 < tsukisu Then
                        If Me.shisanhyoInputData.OutputRuiseki = 0 Then
                            kurikoshiLecShikin += NullReplace.NDec(takaikeiKariires(0).Item(String.Format("KarikataHasseiGaku{0}{1}", tsukisu, yomikaeKessanShiwake)))
                            kashitsukeKurikoshiLecShikin += NullReplace.NDec(takaikeiKariires(0).Item(String.Format("KashikataHasseiGaku{0}{1}", tsukisu, yomikaeKessanShiwake)))
                        ElseIf Me.shisanhyoInputData.OutputRuiseki = 1 Then
                            For k As Integer = Me.shisanhyoInputData.TsukisuFrom To Me.shisanhyoInputData.TsukisuTo
                                kurikoshiLecShikin += NullReplace.NDec(takaikeiKariires(0).Item(String.Format("KarikataHasseiGaku{0}{1}", k, yomikaeKessanShiwake)))
                                kashitsukeKurikoshiLecShikin += NullReplace.NDec(takaikeiKariires(0).Item(String.Format("KashikataHasseiGaku{0}{1}", k, yomikaeKessanShiwake)))
                            Next
                        End If
                    End If
                End If

                ' Takes the gross debit and credit amounts of the two total accounts out of the
                ' row before only their net amount is added back.
                shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = shisanhyoHakushiMeisaiRow.KarikataHasseiGaku - kurikoshiLecShikin
                shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = shisanhyoHakushiMeisaiRow.KashikataHasseiGaku - kashitsukeKurikoshiLecShikin

                ' The net goes to the debit side when debits exceed credits, and to the credit
                ' side otherwise, including when they are equal. For example, row amounts of 1000
                ' and 800 with totals of 300 and 100 become 700 and 700, and then 900 and 700.
                If kurikoshiLecShikin - kashitsukeKurikoshiLecShikin > 0 Then
                    shisanhyoHakushiMeisaiRow.KarikataHasseiGaku = shisanhyoHakushiMeisaiRow.KarikataHasseiGaku + _
                                                                    (kurikoshiLecShikin - kashitsukeKurikoshiLecShikin)
                Else
                    shisanhyoHakushiMeisaiRow.KashikataHasseiGaku = shisanhyoHakushiMeisaiRow.KashikataHasseiGaku + _
                                                                    (kashitsukeKurikoshiLecShikin - kurikoshiLecShikin)
                End If

            End If
        End If

        ' The same row object that was passed in is returned, with its amounts changed in place.
        Return shisanhyoHakushiMeisaiRow

    End Function
#End Region


End Class
