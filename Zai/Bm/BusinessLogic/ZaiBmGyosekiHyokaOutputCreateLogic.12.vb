' Builds data for a departmental monthly performance-comparison report: it merges departmental
' total-account budget rows into one signed row, assigns rating symbols to each detail-row column
' from actual-to-budget percentages, and fills the output with per-month headers and empty details
' when no department applies. The merge path runs from MakeBumonGokeiKamokuYosanData, which copies
' each source row through CreateBumonGokeiKamokuYosanData and then accumulates it through
' JoinBumonGokeiKamokuYosanData. That path also writes kamokuCode, kamokuName and kamokuFirstFlag,
' which are not declared here, so their values outlive each call. SetKigo works on one column of a
' detail row at a time, selected by recordCount.
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Bm.DataAccess
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Ms.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.DataAccess
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Gt.BusinessLogic

Partial Public Class ZaiBmGyosekiHyokaOutputCreateLogic
    Inherits BusinessLogicBase

#Region " 変数 "

#End Region

#Region " メソッド "

    ''' <summary>
    ''' 部門合計科目予算マスター取得（追加部導入）
    ''' </summary>
    ''' <param name="tsukisu">月数</param>
    ''' <param name="chohyoOrderExRow">帳票順序Exマスターデータ</param>
    ''' <param name="bumonGokeiKamokuYosanRow">部門集計科目予算マスタデータ</param>
    ''' <returns>部門集計科目予算マスタデータ</returns>
    ''' <remarks></remarks>
    Private Function MakeBumonGokeiKamokuYosanData(ByVal tsukisu As Integer, _
                                                   ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow, _
                                                   ByVal bumonGokeiKamokuYosanRow() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow()

        ' Merges the given budget rows into at most one result row held in a local dataset. With
        ' one input row, that row supplies both the label fields and the amounts. With several,
        ' the label comes from the row whose GokeiNaibuID matches the report-order row with the
        ' smallest KamokuCodeChar, and the amounts are the signed sum of every row with a non-zero
        ' budget. An empty bumonGokeiKamokuYosanRow skips both branches and returns an empty
        ' array.
        Dim deleteCodeString As String              ' 削除対象の帳票順序Ex.科目コード
        Dim targetFlg As Boolean                    ' 加算対象フラグ
        Dim targetSortIndex As Integer              ' 加算対象帳票順序Exのソート順
        Dim BumonGokeiKamokuYosanDs As New CZaiBumonGokeiKamokuYosanData
        Dim bumonGokeiKamokuYosanTargetRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        Dim bumonGokeiKamokuYosanResultRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow
        ' Recomputed for each source row, so one zero-budget row only excludes itself from the
        ' sum.
        Dim joinKamokuRowFlg As Boolean             '部門集計科目予算マスタ合算フラグ

        '初期化
        targetFlg = True
        ' Empty means no report-order code has been picked yet, so the first row in the later scan
        ' is always taken as the starting minimum.
        deleteCodeString = String.Empty
        targetSortIndex = 0

        '部門集計科目予算マスタデータ件数判定
        If bumonGokeiKamokuYosanRow.Length = 1 Then

            ' Single-row case. The label fields are copied directly from the only row, and the
            ' amounts are added to the new row by the join call below.
            bumonGokeiKamokuYosanResultRow = BumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
            '部門集計科目予算マスタデータのセット
            bumonGokeiKamokuYosanResultRow.NBumonNaibuID = bumonGokeiKamokuYosanRow(0).NBumonNaibuID          '部門内部ID
            bumonGokeiKamokuYosanResultRow.NBumonCode = bumonGokeiKamokuYosanRow(0).NBumonCode          '部門コード
            bumonGokeiKamokuYosanResultRow.NKamokuKbn = bumonGokeiKamokuYosanRow(0).NKamokuKbn          '科目区分
            bumonGokeiKamokuYosanResultRow.NGokeiNaibuID = bumonGokeiKamokuYosanRow(0).NGokeiNaibuID          '合計内部ID
            bumonGokeiKamokuYosanResultRow.NGokeiCode = bumonGokeiKamokuYosanRow(0).NGokeiCode          '合計コード
            bumonGokeiKamokuYosanResultRow.NHyojiName = bumonGokeiKamokuYosanRow(0).NHyojiName          '項目名
            bumonGokeiKamokuYosanResultRow.NHyoKbn = bumonGokeiKamokuYosanRow(0).NHyoKbn          '表示区分
            bumonGokeiKamokuYosanResultRow.NLevelKbn = bumonGokeiKamokuYosanRow(0).NLevelKbn          'レベル区分
            bumonGokeiKamokuYosanResultRow.NSeifuKbn = bumonGokeiKamokuYosanRow(0).NSeifuKbn          '正負区分
            bumonGokeiKamokuYosanResultRow.NShukeisakiNaibuID = bumonGokeiKamokuYosanRow(0).NShukeisakiNaibuID          '集計先内部ID

            '予算金額が0のものはデータを作成しない
            '月予算（端数繰入考慮）
            joinKamokuRowFlg = True
            ' The row is dropped only when both calls return 0, once with False and once with True
            ' as the last argument. A non-zero result from either call keeps it.
            If Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", bumonGokeiKamokuYosanRow(0), False) = 0 AndAlso _
               Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", bumonGokeiKamokuYosanRow(0), True) = 0 Then
                joinKamokuRowFlg = False
            End If

            If joinKamokuRowFlg = True Then
                bumonGokeiKamokuYosanTargetRow = BumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
                ' The ItemArray copy puts the source values into a row of the local dataset, so
                ' the join reads from that copy and never from the caller's row.
                bumonGokeiKamokuYosanTargetRow = CreateBumonGokeiKamokuYosanData(bumonGokeiKamokuYosanTargetRow, bumonGokeiKamokuYosanRow(0))
                ' The join adds the amounts, multiplied by -1 when the report order marks this
                ' account as "M", into the result row and returns that same row.
                bumonGokeiKamokuYosanResultRow = JoinBumonGokeiKamokuYosanData(bumonGokeiKamokuYosanResultRow, bumonGokeiKamokuYosanTargetRow, chohyoOrderExRow)
                ' The row is added only if it passed the zero check, so a zero-budget single row
                ' yields an empty result. This branch sets kamokuName but leaves kamokuCode and
                ' kamokuFirstFlag untouched.
                BumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan.AddC_ZaiBumonGokeiKamokuYosanRow(bumonGokeiKamokuYosanResultRow)
                '科目名称取得
                kamokuName = bumonGokeiKamokuYosanRow(0).HyojiName
            End If

        ElseIf bumonGokeiKamokuYosanRow.Length > 1 Then
            ' Becomes True once any row has been joined, and decides whether the merged row is
            ' added at all.
            Dim joinKamokuRowFlagLocal As Boolean    ' 科目行が合算されたフラグ

            joinKamokuRowFlagLocal = False

            bumonGokeiKamokuYosanResultRow = BumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
            ' Finds the report-order row with the smallest KamokuCodeChar under culture-sensitive
            ' String.Compare. With a tie, the first one wins because the comparison is strict.
            ' Example: codes "300", "100", "100" give targetSortIndex 1. With no report-order
            ' rows, the index stays 0, and reading chohyoOrderExRow(0) below throws.
            For tokeiLoop As Integer = 0 To chohyoOrderExRow.Length - 1

                If deleteCodeString.Equals(String.Empty) OrElse String.Compare(chohyoOrderExRow(tokeiLoop).KamokuCodeChar, deleteCodeString) < 0 Then
                    deleteCodeString = chohyoOrderExRow(tokeiLoop).KamokuCodeChar
                    targetSortIndex = tokeiLoop
                End If
            Next

            ' Each budget row gets two independent steps: it may set the label fields, and it may
            ' be added into the amounts.
            For deleteCode As Integer = 0 To bumonGokeiKamokuYosanRow.Length - 1

                ' Only the row tied to the smallest-code report-order row labels the merged row.
                ' If several rows match, the last one read wins. If none match, the label fields
                ' stay unset.
                If bumonGokeiKamokuYosanRow(deleteCode).GokeiNaibuID = chohyoOrderExRow(targetSortIndex).InyoKamokuNaibuID Then

                    '部門集計科目予算マスタデータのセット
                    bumonGokeiKamokuYosanResultRow.NBumonNaibuID = bumonGokeiKamokuYosanRow(deleteCode).NBumonNaibuID          '部門内部ID
                    bumonGokeiKamokuYosanResultRow.NBumonCode = bumonGokeiKamokuYosanRow(deleteCode).NBumonCode          '部門コード
                    bumonGokeiKamokuYosanResultRow.NKamokuKbn = bumonGokeiKamokuYosanRow(deleteCode).NKamokuKbn          '科目区分
                    bumonGokeiKamokuYosanResultRow.NGokeiNaibuID = bumonGokeiKamokuYosanRow(deleteCode).NGokeiNaibuID          '合計内部ID
                    bumonGokeiKamokuYosanResultRow.NGokeiCode = bumonGokeiKamokuYosanRow(deleteCode).NGokeiCode          '合計コード
                    bumonGokeiKamokuYosanResultRow.NHyojiName = bumonGokeiKamokuYosanRow(deleteCode).NHyojiName          '項目名
                    bumonGokeiKamokuYosanResultRow.NHyoKbn = bumonGokeiKamokuYosanRow(deleteCode).NHyoKbn          '表示区分
                    bumonGokeiKamokuYosanResultRow.NLevelKbn = bumonGokeiKamokuYosanRow(deleteCode).NLevelKbn          'レベル区分
                    bumonGokeiKamokuYosanResultRow.NSeifuKbn = bumonGokeiKamokuYosanRow(deleteCode).NSeifuKbn          '正負区分
                    bumonGokeiKamokuYosanResultRow.NShukeisakiNaibuID = bumonGokeiKamokuYosanRow(deleteCode).NShukeisakiNaibuID          '集計先内部ID

                End If

                '予算金額が0のものはデータを作成しない
                '月予算（端数繰入考慮）
                joinKamokuRowFlg = True
                ' Same both-zero rule as the single-row case, applied to each row separately.
                If Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", bumonGokeiKamokuYosanRow(deleteCode), False) = 0 AndAlso _
                   Me.GetKingakuFromBumonGokeiKamokuYosan(tsukisu, "YosanGaku", bumonGokeiKamokuYosanRow(deleteCode), True) = 0 Then
                    joinKamokuRowFlg = False
                End If

                '小計科目の予算金額が0の場合対象外とする
                If joinKamokuRowFlg = True Then
                    bumonGokeiKamokuYosanTargetRow = BumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan.NewC_ZaiBumonGokeiKamokuYosanRow
                    bumonGokeiKamokuYosanTargetRow = CreateBumonGokeiKamokuYosanData(bumonGokeiKamokuYosanTargetRow, bumonGokeiKamokuYosanRow(deleteCode))

                    ' The running total is kept in bumonGokeiKamokuYosanResultRow. Each pass adds
                    ' the next row's twelve monthly amounts and its annual amount into it, with
                    ' the sign taken from the report order.
                    bumonGokeiKamokuYosanResultRow = JoinBumonGokeiKamokuYosanData(bumonGokeiKamokuYosanResultRow, bumonGokeiKamokuYosanTargetRow, chohyoOrderExRow)

                    '初回の場合科目コードを保存
                    If kamokuFirstFlag = True Then
                        ' kamokuFirstFlag is only cleared in this code and never set back to True
                        ' here. Once a call clears it, later calls compare against the kamokuCode
                        ' left from earlier.
                        kamokuCode = bumonGokeiKamokuYosanRow(deleteCode).GokeiCodeChar
                        kamokuName = bumonGokeiKamokuYosanRow(deleteCode).HyojiName
                        kamokuFirstFlag = False
                    End If

                    '科目コードより小さい場合科目コードを保存
                    If String.Compare(bumonGokeiKamokuYosanRow(deleteCode).GokeiCodeChar, kamokuCode) < 0 Then
                        ' Keeps the smallest GokeiCodeChar among the joined rows, together with
                        ' its name. Example: joined codes "520", "510" leave kamokuCode "510".
                        kamokuCode = bumonGokeiKamokuYosanRow(deleteCode).GokeiCodeChar
                        kamokuName = bumonGokeiKamokuYosanRow(deleteCode).HyojiName
                    End If
                    joinKamokuRowFlagLocal = True
                End If
            Next

            ' If every row had a zero budget, nothing is added and the returned array is empty.
            If joinKamokuRowFlagLocal = True Then
                '結果リストに合算したデータを追加
                BumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan.AddC_ZaiBumonGokeiKamokuYosanRow(bumonGokeiKamokuYosanResultRow)
            End If

        End If

        ' Select() with no filter returns every row of the local table, which here is zero or one
        ' row.
        Dim bmGokeiKamokuYosanRowResult() As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow = DirectCast(BumonGokeiKamokuYosanDs.C_ZaiBumonGokeiKamokuYosan.Select(), CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow())

        Return bmGokeiKamokuYosanRowResult

    End Function


    ''' <summary>
    ''' 部門集計科目予算データを新しいテーブルに作成する(追加部導入)
    ''' </summary>
    ''' <param name="targetRow">対象行（グローバル一時テーブルの行）</param>
    ''' <param name="sourceRow">対象行（マスタテーブルの行）</param>
    ''' <returns>部門集計科目予算データ</returns>
    ''' <remarks></remarks>
    Private Function CreateBumonGokeiKamokuYosanData(ByVal targetRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                                                     ByVal sourceRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        ' Assigning ItemArray copies every column value of sourceRow into targetRow, which
        ' requires both rows to share the same column layout.
        targetRow.ItemArray = sourceRow.ItemArray

        Return targetRow

    End Function

    ''' <summary>
    ''' 部門集計科目予算データを一つに結合する(追加部導入)
    ''' </summary>
    ''' <param name="targetRow">対象行（結合先）</param>
    ''' <param name="sourceRow">対象行（結合元）</param>
    ''' <returns>部門集計科目予算データ</returns>
    ''' <remarks></remarks>
    Private Function JoinBumonGokeiKamokuYosanData(ByVal targetRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                                                   ByVal sourceRow As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow, _
                                                   ByVal chohyoOrderExRow() As VZaiChohyoOrderExData.V_ZaiChohyoOrderExRow) As CZaiBumonGokeiKamokuYosanData.C_ZaiBumonGokeiKamokuYosanRow

        ' The sign defaults to +1, so accounts not found in the report order are added as they
        ' are.
        Dim multiplyValue As Decimal = 1

        ' The sign flips only when some report-order row has the same InyoKamokuNaibuID as the
        ' source row's GokeiNaibuID, and that row also has GyoKbn "0" and KamokuTotalSeifuKbn "M".
        ' The first such row ends the search.
        For loopCount As Integer = 0 To chohyoOrderExRow.Length - 1
            '帳票順序Exマスターの行区分が"0"かつ科目合計正負区分が"M"の場合、値=-1を乗じる
            If sourceRow.GokeiNaibuID = chohyoOrderExRow(loopCount).InyoKamokuNaibuID AndAlso _
               chohyoOrderExRow(loopCount).GyoKbn.Equals("0") AndAlso chohyoOrderExRow(loopCount).KamokuTotalSeifuKbn.Equals("M") Then
                multiplyValue = -1
                Exit For
            End If
        Next

        ' Example: the target holds YosanGaku1 500 and the source holds 200 with sign -1, which
        ' leaves 300. With sign +1 the result is 700. The target row is changed in place and
        ' returned.
        targetRow.NenYosanGaku += sourceRow.NenYosanGaku * multiplyValue
        targetRow.YosanGaku1 += sourceRow.YosanGaku1 * multiplyValue
        targetRow.YosanGaku2 += sourceRow.YosanGaku2 * multiplyValue
        targetRow.YosanGaku3 += sourceRow.YosanGaku3 * multiplyValue
        targetRow.YosanGaku4 += sourceRow.YosanGaku4 * multiplyValue
        targetRow.YosanGaku5 += sourceRow.YosanGaku5 * multiplyValue
        targetRow.YosanGaku6 += sourceRow.YosanGaku6 * multiplyValue
        targetRow.YosanGaku7 += sourceRow.YosanGaku7 * multiplyValue
        targetRow.YosanGaku8 += sourceRow.YosanGaku8 * multiplyValue
        targetRow.YosanGaku9 += sourceRow.YosanGaku9 * multiplyValue
        targetRow.YosanGaku10 += sourceRow.YosanGaku10 * multiplyValue
        targetRow.YosanGaku11 += sourceRow.YosanGaku11 * multiplyValue
        targetRow.YosanGaku12 += sourceRow.YosanGaku12 * multiplyValue

        Return targetRow

    End Function

    ''' <summary>
    ''' 部門：月別業績比較表記号データ設定
    ''' </summary>
    ''' <param name="bumonGyosekiHyokaOutputMeisaiRow">部門別月別業績比較表テーブル（Fw2）</param>
    ''' <param name="yosangaku">修正予算金額</param>
    ''' <returns>部門別月別業績比較表</returns>
    ''' <remarks></remarks>
    Private Function SetKigo(ByVal bumonGyosekiHyokaOutputMeisaiRow As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow, _
                             ByVal yosangaku As Decimal, _
                             ByVal recordCount As Integer) As CZaiBumonGyosekiHyokaOutputMeisaiData.C_ZaiBumonGyosekiHyokaOutputMeisaiRow

        ' Stays 0 when recordCount is outside 0 to 5, which leads the symbol rules below to treat
        ' the value as 0%.
        Dim percent As Decimal                    '％

        '修正予算額を元に百分率計算
        If yosangaku = 0 Then
            ' A zero budget cannot be divided into, so the symbol for this column is cleared and
            ' the method returns at once, before any row-range rule runs.
            Select Case recordCount
                Case 0
                    Call bumonGyosekiHyokaOutputMeisaiRow.SetKigo1Null()
                Case 1
                    Call bumonGyosekiHyokaOutputMeisaiRow.SetKigo2Null()
                Case 2
                    Call bumonGyosekiHyokaOutputMeisaiRow.SetKigo3Null()
                Case 3
                    Call bumonGyosekiHyokaOutputMeisaiRow.SetKigo4Null()
                Case 4
                    Call bumonGyosekiHyokaOutputMeisaiRow.SetKigo5Null()
                Case 5
                    Call bumonGyosekiHyokaOutputMeisaiRow.SetKigo6Null()
            End Select

            Return bumonGyosekiHyokaOutputMeisaiRow
        Else
            Select Case recordCount
                Case 0
                    ' recordCount picks both the cumulative-amount column and the symbol column.
                    ' Example: RuikeiKingaku1 790 against a budget of 1000 gives percent 79.
                    percent = Math.RoundDown((bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku1 / yosangaku) * 100, 2)
                Case 1
                    percent = Math.RoundDown((bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku2 / yosangaku) * 100, 2)
                Case 2
                    percent = Math.RoundDown((bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku3 / yosangaku) * 100, 2)
                Case 3
                    percent = Math.RoundDown((bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku4 / yosangaku) * 100, 2)
                Case 4
                    percent = Math.RoundDown((bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku5 / yosangaku) * 100, 2)
                Case 5
                    percent = Math.RoundDown((bumonGyosekiHyokaOutputMeisaiRow.RuikeiKingaku6 / yosangaku) * 100, 2)
            End Select
        End If

        '仕様書2.3.3
        '対象：売上～売上原価合計、各収益～事業外収益経常経費に配賦される部分、事業外費用経常経費に配賦される部分、借入金利息
        Select Case bumonGyosekiHyokaOutputMeisaiRow.GyoRenban
            ' First group. Only shortfalls are marked: "#" for a non-zero value below 80%,
            ' including negative values, and "&" for 80% up to but not including 100%. At 100% or
            ' more, or at exactly 0, the existing symbol is left unchanged rather than cleared.
            Case 1 To 6, 12, 51, 52, 54, 56

                ' Example: 79 gives "#", and 99.99 gives "&".
                If percent < 80 AndAlso percent <> 0 Then

                    '80％未満
                    Select Case recordCount
                        Case 0
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo1 = "#"
                        Case 1
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo2 = "#"
                        Case 2
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo3 = "#"
                        Case 3
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo4 = "#"
                        Case 4
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo5 = "#"
                        Case 5
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo6 = "#"
                    End Select

                ElseIf 80 <= percent AndAlso percent < 100 Then

                    '80～99％
                    Select Case recordCount
                        Case 0
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo1 = "&"
                        Case 1
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo2 = "&"
                        Case 2
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo3 = "&"
                        Case 3
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo4 = "&"
                        Case 4
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo5 = "&"
                        Case 5
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo6 = "&"
                    End Select

                End If

                '上記以外の行（仕様書2.3.3）
                '対象：給料手当、法定福利費～減価償却費（固定資産除却損含）、株式交付費償却～修繕引当金繰入、借入金利息に配賦されなかった部分、正味期間収益、正味期間費用、正味期末経常外損益
            Case 7 To 11, 13 To 50, 53, 55
                ' Second group. Exactly 0 clears the symbol. From 100% up to but not including
                ' 120% sets "*", and 120% or more sets "@". Anything else, meaning above 0 and
                ' below 100 or negative, is cleared. A GyoRenban in neither group leaves the
                ' symbol as it was.
                If percent = 0 Then

                    '0％
                    Select Case recordCount
                        Case 0
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo1Null()
                        Case 1
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo2Null()
                        Case 2
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo3Null()
                        Case 3
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo4Null()
                        Case 4
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo5Null()
                        Case 5
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo6Null()
                    End Select

                ElseIf 100 <= percent AndAlso percent < 120 Then

                    '100～119％
                    Select Case recordCount
                        Case 0
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo1 = "*"
                        Case 1
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo2 = "*"
                        Case 2
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo3 = "*"
                        Case 3
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo4 = "*"
                        Case 4
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo5 = "*"
                        Case 5
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo6 = "*"
                    End Select

                ElseIf 120 <= percent Then

                    '120％以上
                    Select Case recordCount
                        ' Example: 119.99 falls in the previous range and gets "*", while 120 gets
                        ' "@".
                        Case 0
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo1 = "@"
                        Case 1
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo2 = "@"
                        Case 2
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo3 = "@"
                        Case 3
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo4 = "@"
                        Case 4
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo5 = "@"
                        Case 5
                            bumonGyosekiHyokaOutputMeisaiRow.Kigo6 = "@"
                    End Select

                Else

                    '上記以外はNULL
                    Select Case recordCount
                        ' Covers values between 0 and 100% and negative values, which are cleared
                        ' here.
                        Case 0
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo1Null()
                        Case 1
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo2Null()
                        Case 2
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo3Null()
                        Case 3
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo4Null()
                        Case 4
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo5Null()
                        Case 5
                            bumonGyosekiHyokaOutputMeisaiRow.SetKigo6Null()
                    End Select
                End If
        End Select

        ' Returns the same row it received, after changing it in place.
        Return bumonGyosekiHyokaOutputMeisaiRow

    End Function

    ''' <summary>
    ''' 出力データ構成・作成処理（追加部導入、対象部門なし）
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキストデータ</param>
    ''' <param name="gyosekiHyokaInputData">部門別月別業績比較表入力パラメータデータ</param>
    ''' <param name="tsukisuData">月数マスタデータ</param>
    ''' <param name="jigyoNendoData">事業年度マスタデータ</param>
    ''' <param name="jimushoInfoData">事務所情報データ</param>
    ''' <param name="resultData">部門別月別業績比較表一覧取得結果データ</param>
    ''' <returns>部門別月別業績比較表一覧取得結果データ</returns>
    ''' <remarks></remarks>
    Private Function MakeNoBumonResultData(ByVal userContext As UserContextData, _
                                           ByVal gyosekiHyokaInputData As ZaiBmGyosekiHyokaInputData, _
                                           ByVal tsukisuData As CZaiTsukisuData, _
                                           ByVal jigyoNendoData As ZaiFw6JigyoNendoData, _
                                           ByVal jimushoInfoData As CmmJimushoInfoData, _
                                           ByVal resultData As ZaiBmGyosekiHyokaOutputResultData) As ZaiBmGyosekiHyokaOutputResultData

        '部門別月別業績比較表一覧作成用構造体の設定
        Dim bumonGyosekiHyokaOutputHeaderDs(gyosekiHyokaInputData.TsukisuTo - gyosekiHyokaInputData.TsukisuFrom) As CZaiBumonGyosekiHyokaOutputHeaderData
        ' VB array bounds are inclusive, so each array holds one dataset per month from
        ' TsukisuFrom to TsukisuTo. Example: 4 to 6 gives an upper bound of 2, which means three
        ' slots indexed 0 to 2, each indexed by renban - TsukisuFrom.
        Dim bumonGyosekiHyokaOutputMeisaiDs(gyosekiHyokaInputData.TsukisuTo - gyosekiHyokaInputData.TsukisuFrom) As CZaiBumonGyosekiHyokaOutputMeisaiData
        Dim bumonGyosekiHyokaOutputHeaderRow As CZaiBumonGyosekiHyokaOutputHeaderData.C_ZaiBumonGyosekiHyokaOutputHeaderRow  'ヘッダテーブル

        ' The business-year start and end dates are converted once and reused for every month's
        ' header.
        Dim jigyoNendoFromEra As JapaneseEra                        ' 事業年度（開始）
        Dim jigyoNendoToEra As JapaneseEra                          ' 事業年度（終了）
        Dim dateUtility As DateUtil                                 'DateUtilクラス

        'DateUtilクラスをインスタンス化
        dateUtility = New DateUtil
        jigyoNendoFromEra = dateUtility.ToJapaneseEra(jigyoNendoData.FromJigyoNendo)
        jigyoNendoToEra = dateUtility.ToJapaneseEra(jigyoNendoData.ToJigyoNendo)

        '該当する部門が存在しないとき、部門が存在しない旨表示する。
        For renban As Integer = gyosekiHyokaInputData.TsukisuFrom To gyosekiHyokaInputData.TsukisuTo

            '行数分作成
            bumonGyosekiHyokaOutputHeaderDs(renban - gyosekiHyokaInputData.TsukisuFrom) = New CZaiBumonGyosekiHyokaOutputHeaderData
            ' Each month gets its own header dataset holding exactly one row.
            bumonGyosekiHyokaOutputHeaderRow = bumonGyosekiHyokaOutputHeaderDs(renban - gyosekiHyokaInputData.TsukisuFrom).C_ZaiBumonGyosekiHyokaOutputHeader.NewC_ZaiBumonGyosekiHyokaOutputHeaderRow()

            '5.出力リスト作成
            bumonGyosekiHyokaOutputHeaderRow.Tsukisu = renban     '月数
            ' RenBan is fixed at 1 because no department rows follow.
            bumonGyosekiHyokaOutputHeaderRow.RenBan = 1
            bumonGyosekiHyokaOutputHeaderRow.FromJigyoNendoEra = jigyoNendoFromEra.Era     '事業年度（開始年号）
            bumonGyosekiHyokaOutputHeaderRow.FromJigyoNendoYY = jigyoNendoFromEra.Year    '事業年度（開始年）
            bumonGyosekiHyokaOutputHeaderRow.FromJigyoNendoMM = jigyoNendoFromEra.Month    '事業年度（開始月）
            bumonGyosekiHyokaOutputHeaderRow.FromJigyoNendoDD = jigyoNendoFromEra.Day    '事業年度（開始日）
            bumonGyosekiHyokaOutputHeaderRow.ToJigyoNendoEra = jigyoNendoToEra.Era   '事業年度（終了年号）
            bumonGyosekiHyokaOutputHeaderRow.ToJigyoNendoYY = jigyoNendoToEra.Year   '事業年度（終了年）
            bumonGyosekiHyokaOutputHeaderRow.ToJigyoNendoMM = jigyoNendoToEra.Month    '事業年度（終了月）
            bumonGyosekiHyokaOutputHeaderRow.ToJigyoNendoDD = jigyoNendoToEra.Day    '事業年度（終了日）
            ' Builds the filter from the integer month. Only rows with YukoKbn 1 count, and the
            ' first match supplies the submission year and month from its KikanTo.
            Dim tsukisuRows() As CZaiTsukisuData.C_ZaiTsukisuRow = DirectCast(tsukisuData.C_ZaiTsukisu.Select(String.Format("Tsukisu = {0} AND YukoKbn = 1", renban)), CZaiTsukisuData.C_ZaiTsukisuRow())
            ' If no valid month row exists, the submission fields are left unset.
            If tsukisuRows.Length <> 0 Then
                Dim teishutsuYearMonth As JapaneseEra = dateUtility.ToJapaneseEra(tsukisuRows(0).KikanTo)
                bumonGyosekiHyokaOutputHeaderRow.TeishutsuEra = teishutsuYearMonth.Era          ' 提出年月（年号）
                bumonGyosekiHyokaOutputHeaderRow.TeishutsuNen = teishutsuYearMonth.Year         ' 提出年月（年）
                bumonGyosekiHyokaOutputHeaderRow.TeishutsuTsuki = teishutsuYearMonth.Month      ' 提出年月（月）
            End If
            ' HyojiKingaku 1 labels the page as actuals, and any other value labels it as budget.
            If gyosekiHyokaInputData.HyojiKingaku = 1 Then
                bumonGyosekiHyokaOutputHeaderRow.YosanKbn = "【実績】"
            Else
                bumonGyosekiHyokaOutputHeaderRow.YosanKbn = "【予算】"
            End If
            '部門コード１〜６、部門名称１〜６未設定
            bumonGyosekiHyokaOutputHeaderRow.SetBumonCode1Null()
            ' All six department code and name slots are cleared because this path has no
            ' department to show.
            bumonGyosekiHyokaOutputHeaderRow.SetBumonCode2Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonCode3Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonCode4Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonCode5Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonCode6Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonName1Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonName2Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonName3Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonName4Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonName5Null()
            bumonGyosekiHyokaOutputHeaderRow.SetBumonName6Null()

            '事務所名称
            If jimushoInfoData.M_CmmJimushoInfo.Count > 0 Then
                ' Only the first office-info row is used. When there is none, JimushoName is left
                ' unset.
                bumonGyosekiHyokaOutputHeaderRow.JimushoName = jimushoInfoData.M_CmmJimushoInfo(0).JimushoName
            End If

            ' The row is added to its month's dataset before the detail dataset for that month is
            ' created. The detail dataset stays empty.
            bumonGyosekiHyokaOutputHeaderDs(renban - gyosekiHyokaInputData.TsukisuFrom).C_ZaiBumonGyosekiHyokaOutputHeader.AddC_ZaiBumonGyosekiHyokaOutputHeaderRow(bumonGyosekiHyokaOutputHeaderRow)

            'Fw2部門データ作成
            bumonGyosekiHyokaOutputMeisaiDs(renban - gyosekiHyokaInputData.TsukisuFrom) = New CZaiBumonGyosekiHyokaOutputMeisaiData

        Next

        ' Header and detail arrays have the same length and indexing, so slot i of one matches
        ' slot i of the other.
        resultData.GyosekiHyokaOutputHeaderDs = bumonGyosekiHyokaOutputHeaderDs             '部門別月別業績比較表（ヘッダ）
        resultData.GyosekiHyokaOutputMeisaiDs = bumonGyosekiHyokaOutputMeisaiDs             '部門別月別業績比較表（明細）
        ' False marks the result as having no output data, even though headers were produced.
        resultData.OutputDataFlg = False                                                    '出力データフラグ

        Return resultData

    End Function

#End Region

End Class
