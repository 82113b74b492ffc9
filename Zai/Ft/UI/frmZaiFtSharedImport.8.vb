' Folds the accounting entries of an import result into the journal rows held in
' shiwakeData.C_ZaiShiwakeListInputControlUse. For each ReceivableDeposit entry, a first pass
' merges rows of the entry's SeikyuNo with equal rows of its SeikyuSakiCd when their Paymant is
' one of four listed values. A second pass walks each SeikyuSakiCd row against the SeikyuNo rows
' to net amounts, copy account sides or drop rows. A KariKamokuNaibuID or KashiKamokuNaibuID of
' -9999 marks the offset side of a row. The three Set helpers copy only N-prefixed fields, so that
' marker survives until it is reset to 0 at the end.
Imports Jalnorex.Framework.CommonCollection
Imports Jalnorex.Framework.Core
Imports Jalnorex.Framework.Security.Service
Imports Jalnorex.Ixvorio.Framework.Core
Imports Jalnorex.Ixvorio.Framework.Core.Zai.Common
Imports Jalnorex.Ixvorio.Framework.Types
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway

Partial Public Class frmZaiFtSharedImport
    Inherits Zai.Fw.UI.frmZaiFwFormBase

#Region "プロパティ"
#End Region

#Region "振分帳データ更新処理メソッド(スマート請求管理)"
    ''' <summary>
    ''' 振分帳データの更新処理を行うメソッド(スマート請求管理)
    ''' </summary>
    ''' <param name="importData">取込結果データ</param>
    ''' <remarks></remarks>
    Private Sub ModifySmartSeikyuKanriData(importData As ZaiFwSharedImportResultAccountingDataModel)

        '振分帳で合算不可の支払情報
        Dim paymantsKabarac As New List(Of String) From {ZaiFwConst.SharedImport.Payment.Seikyu_CashPickup.Value,
                                                         ZaiFwConst.SharedImport.Payment.Seikyu_Transfer.Value,
                                                         ZaiFwConst.SharedImport.Payment.Seikyu_BillsReceivable.Value,
                                                         ZaiFwConst.SharedImport.Payment.Seikyu_PayableOffset.Value}

        ' Only entries whose DataClass is ReceivableDeposit are processed; every other entry in
        ' importData.Accountings is skipped. Both passes find rows only through this entry's
        ' SeikyuNo and SeikyuSakiCd, so an entry matching no row changes nothing.
        For Each accountingData In importData.Accountings
            If accountingData.DataClass = ZaiFwConst.SharedImport.DataClass.ReceivableDeposit.Value Then
                ''' 【１】振分帳レコードを元に同じ請求先コードのレコードを削除するための仕訳レコードを抽出する

                '振分帳情報を請求Noでレコード群を抽出する
                For Each rowOfAccountingDataList In shiwakeData.C_ZaiShiwakeListInputControlUse.
                                                    Where(Function(r) r.SeikyuNo = accountingData.SeikyuNo).
                                                    OrderBy(Of Integer)(Function(r) r.Narabijun)


                    ' OrderBy buffers its rows when the loop starts, so a row removed during an
                    ' earlier iteration can still be yielded here; the RowState check skips such
                    ' rows. Only rows whose Paymant is in paymantsKabarac take part in this merge.
                    If rowOfAccountingDataList.RowState <> DataRowState.Deleted AndAlso
                       rowOfAccountingDataList.RowState <> DataRowState.Detached AndAlso
                       paymantsKabarac.Contains(rowOfAccountingDataList.Paymant) Then

                        ''' 【１−２】請求管理明細で請求先コードが一致し請求元科目が一致するデータを見つける
                        Dim removeRowList As New List(Of CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
                        ' Every row carrying this entry's SeikyuSakiCd is a merge candidate for
                        ' the chosen SeikyuNo row, taken in Narabijun order.
                        For Each rowOfSeikyuKanriList In shiwakeData.C_ZaiShiwakeListInputControlUse.
                                                            Where(Function(r) r.ZaiFtSharedImportResultAccountingSeikyuSakiCd = accountingData.SeikyuSakiCd).
                                                            OrderBy(Of Integer)(Function(r) r.Narabijun)
                            ' A candidate merges only when Paymant and all fourteen debit and
                            ' credit attributes below are equal. The two kamoku IDs are compared
                            ' between the N-prefixed column of the SeikyuNo row and the
                            ' un-prefixed column of the candidate.
                            If rowOfAccountingDataList.Paymant = rowOfSeikyuKanriList.Paymant AndAlso
                               rowOfAccountingDataList.NKariKamokuNaibuID.Equals(rowOfSeikyuKanriList.KariKamokuNaibuID) AndAlso
                               rowOfAccountingDataList.NKariHojoNaibuID.Equals(rowOfSeikyuKanriList.NKariHojoNaibuID) AndAlso
                               rowOfAccountingDataList.NKariBumonNaibuID.Equals(rowOfSeikyuKanriList.NKariBumonNaibuID) AndAlso
                               rowOfAccountingDataList.NKariInputKbn.Equals(rowOfSeikyuKanriList.NKariInputKbn) AndAlso
                               rowOfAccountingDataList.NKariZeiritsuKbn.Equals(rowOfSeikyuKanriList.NKariZeiritsuKbn) AndAlso
                               rowOfAccountingDataList.NKariKazeiKbn.Equals(rowOfSeikyuKanriList.NKariKazeiKbn) AndAlso
                               rowOfAccountingDataList.NKariSeikyuKbn.Equals(rowOfSeikyuKanriList.NKariSeikyuKbn) AndAlso
                               rowOfAccountingDataList.NKashiKamokuNaibuID.Equals(rowOfSeikyuKanriList.KashiKamokuNaibuID) AndAlso
                               rowOfAccountingDataList.NKashiHojoNaibuID.Equals(rowOfSeikyuKanriList.NKashiHojoNaibuID) AndAlso
                               rowOfAccountingDataList.NKashiBumonNaibuID.Equals(rowOfSeikyuKanriList.NKashiBumonNaibuID) AndAlso
                               rowOfAccountingDataList.NKashiInputKbn.Equals(rowOfSeikyuKanriList.NKashiInputKbn) AndAlso
                               rowOfAccountingDataList.NKashiZeiritsuKbn.Equals(rowOfSeikyuKanriList.NKashiZeiritsuKbn) AndAlso
                               rowOfAccountingDataList.NKashiKazeiKbn.Equals(rowOfSeikyuKanriList.NKashiKazeiKbn) AndAlso
                               rowOfAccountingDataList.NKashiSeikyuKbn.Equals(rowOfSeikyuKanriList.NKashiSeikyuKbn) Then

                                ''' 【１−３】一致するデータを取得したら、振分帳データを合算、消込をし振分帳データからは削除する
                                rowOfAccountingDataList.Kingaku += rowOfSeikyuKanriList.Kingaku
                                ' Example: a SeikyuNo row of 10000 with tax 1000 and a matching
                                ' candidate of 5000 with tax 500 leave the SeikyuNo row at 15000
                                ' and 1500.
                                rowOfAccountingDataList.Shohizeigaku += rowOfSeikyuKanriList.Shohizeigaku
                                rowOfSeikyuKanriList.Kingaku = 0
                                rowOfSeikyuKanriList.Shohizeigaku = 0
                                ' Matched candidates are only collected here. They are removed
                                ' after every candidate for this row has been compared.
                                removeRowList.Add(rowOfSeikyuKanriList)
                            End If
                        Next


                        ''' 【１−４】処理し終わったデータ（金額・消費税額０のデータ）は削除する
                        For Each removeRow In removeRowList
                            ' Once removed, a candidate no longer appears in later Where queries
                            ' over the table, including those of the second pass.
                            shiwakeData.C_ZaiShiwakeListInputControlUse.RemoveC_ZaiShiwakeListInputControlUseRow(removeRow)
                        Next
                    End If
                Next

                ''' 【３】請求先コード一致後＋支払情報を見て請求管理明細で同じ仕訳を見つけマージし、振分帳から取り除く
                For Each rowOfSeikyuKanriList In shiwakeData.C_ZaiShiwakeListInputControlUse.
                                                    Where(Function(r) r.ZaiFtSharedImportResultAccountingSeikyuSakiCd = accountingData.SeikyuSakiCd).
                                                    OrderBy(Of Integer)(Function(r) r.Narabijun)

                    ' Holds the SeikyuNo row whose debit or credit side is copied onto the current
                    ' row after the inner loop. Nothing means no copy is made.
                    Dim otherRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow = Nothing
                    ' The totals start from the current row's own amounts. Only the negative
                    ' branch updates them, as it consumes SeikyuNo rows.
                    Dim totalKingaku As Decimal = rowOfSeikyuKanriList.Kingaku
                    Dim totalShohizeigaku As Decimal = rowOfSeikyuKanriList.Shohizeigaku

                    ' SeikyuNo rows are walked from the highest Narabijun down. In the positive
                    ' branch with no match, otherRow is overwritten on each pass, so it ends as
                    ' the row with the lowest Narabijun. A total of exactly zero enters neither
                    ' branch and leaves otherRow as Nothing.
                    For Each rowOfAccountingDataList In shiwakeData.C_ZaiShiwakeListInputControlUse.
                                                        Where(Function(r) r.SeikyuNo = accountingData.SeikyuNo).
                                                        OrderByDescending(Of Integer)(Function(r) r.Narabijun)
                        '【３−２】請求管理明細の金額がプラスの場合
                        '金額が完全に同じの貸借反対の仕訳が見つかればそれらは消して残るのは相殺仕訳となる。
                        If totalKingaku > 0 Then
                            ' Matches when the current row's unmarked side has the same kamoku as
                            ' the same side of the SeikyuNo row. For example, a row with Kari
                            ' -9999 and Kashi 500 matches a SeikyuNo row whose KashiKamokuNaibuID
                            ' is 500.
                            If (rowOfSeikyuKanriList.KariKamokuNaibuID = -9999 AndAlso rowOfSeikyuKanriList.KashiKamokuNaibuID = rowOfAccountingDataList.KashiKamokuNaibuID) OrElse
                            (rowOfSeikyuKanriList.KashiKamokuNaibuID = -9999 AndAlso rowOfSeikyuKanriList.KariKamokuNaibuID = rowOfAccountingDataList.KariKamokuNaibuID) Then
                                ' The current row's amounts are folded into the matched SeikyuNo
                                ' row.
                                rowOfAccountingDataList.Kingaku += rowOfSeikyuKanriList.Kingaku
                                rowOfAccountingDataList.Shohizeigaku += rowOfSeikyuKanriList.Shohizeigaku
                                ' The current row is then removed, so the RowState check in the
                                ' final block skips it.
                                shiwakeData.C_ZaiShiwakeListInputControlUse.RemoveC_ZaiShiwakeListInputControlUseRow(rowOfSeikyuKanriList)
                                otherRow = Nothing
                                Exit For
                            Else
                                otherRow = rowOfAccountingDataList
                            End If
                            '【３−３】振替仕訳
                        ElseIf totalKingaku < 0 Then
                            ' Example: a total of -1000 against a SeikyuNo row of 1000 sums to
                            ' zero. The SeikyuNo row's side opposite the marker is copied onto the
                            ' current row's marked side, and the SeikyuNo row is dropped.
                            If totalKingaku + rowOfAccountingDataList.Kingaku = 0 Then
                                ' SetKashiToKari writes the SeikyuNo row's credit fields into the
                                ' current row's debit fields, the side holding the marker.
                                If rowOfSeikyuKanriList.KariKamokuNaibuID = -9999 Then
                                    SetKashiToKari(rowOfAccountingDataList, rowOfSeikyuKanriList)
                                ElseIf rowOfSeikyuKanriList.KashiKamokuNaibuID = -9999 Then
                                    SetKariToKashi(rowOfAccountingDataList, rowOfSeikyuKanriList)
                                End If

                                ' otherRow is still Nothing on this exit. The current row keeps
                                ' its negative Kingaku, which the final block turns positive by
                                ' swapping sides.
                                shiwakeData.C_ZaiShiwakeListInputControlUse.RemoveC_ZaiShiwakeListInputControlUseRow(rowOfAccountingDataList)
                                Exit For
                            ElseIf totalKingaku + rowOfAccountingDataList.Kingaku < 0 Then
                                ' Example: a total of -1000 and a SeikyuNo row of 400 leave a
                                ' total of -600. That row is zeroed and removed, and the walk
                                ' moves on to the next SeikyuNo row.
                                totalKingaku += rowOfAccountingDataList.Kingaku
                                totalShohizeigaku += rowOfAccountingDataList.Shohizeigaku

                                rowOfAccountingDataList.Kingaku = 0
                                rowOfAccountingDataList.Shohizeigaku = 0
                                shiwakeData.C_ZaiShiwakeListInputControlUse.RemoveC_ZaiShiwakeListInputControlUseRow(rowOfAccountingDataList)
                            Else
                                ' Example: a total of -600 and a SeikyuNo row of 900 leave that
                                ' row at 300. It becomes otherRow, and its side is copied onto the
                                ' current row below.
                                rowOfAccountingDataList.Kingaku += totalKingaku
                                rowOfAccountingDataList.Shohizeigaku += totalShohizeigaku
                                otherRow = rowOfAccountingDataList
                                Exit For
                            End If
                        End If
                    Next

                    ' The tests below read the current row's own Kingaku, not totalKingaku. In the
                    ' negative case that value is still the original amount, because the inner
                    ' loop changed only the running total.
                    If otherRow IsNot Nothing Then
                        '【３−２】請求管理明細の金額がプラスの場合
                        If rowOfSeikyuKanriList.Kingaku > 0 Then
                            If rowOfSeikyuKanriList.KariKamokuNaibuID = -9999 Then
                                ' Copies otherRow's debit fields onto the current row's debit
                                ' fields. KariKamokuNaibuID keeps its -9999, since the helper sets
                                ' only N-prefixed columns.
                                SetKariToKari(otherRow, rowOfSeikyuKanriList)
                            ElseIf rowOfSeikyuKanriList.KashiKamokuNaibuID = -9999 Then
                                SetKashiToKashi(otherRow, rowOfSeikyuKanriList)
                            End If
                            '【３−３】振替仕訳
                        ElseIf rowOfSeikyuKanriList.Kingaku < 0 Then
                            ' A negative current row whose marked side is debit takes otherRow's
                            ' credit side unless both rows are offsets against the same credit
                            ' kamoku.
                            If rowOfSeikyuKanriList.KariKamokuNaibuID = -9999 Then
                                '両方相殺仕訳のケース
                                If rowOfSeikyuKanriList.KashiKamokuNaibuID = otherRow.KashiKamokuNaibuID Then
                                    ' Both rows are offset entries against the same kamoku, so the
                                    ' current row is dropped. Continue For skips the sign flip and
                                    ' marker reset below for it.
                                    shiwakeData.C_ZaiShiwakeListInputControlUse.RemoveC_ZaiShiwakeListInputControlUseRow(rowOfSeikyuKanriList)
                                    Continue For
                                Else
                                    ' Otherwise otherRow's credit side is copied onto the current
                                    ' row's marked debit side. The row is then flipped by the
                                    ' final block, since its Kingaku is still negative.
                                    SetKashiToKari(otherRow, rowOfSeikyuKanriList)
                                End If
                            ElseIf rowOfSeikyuKanriList.KashiKamokuNaibuID = -9999 Then
                                '両方相殺仕訳のケース
                                If rowOfSeikyuKanriList.KariKamokuNaibuID = otherRow.KariKamokuNaibuID Then
                                    shiwakeData.C_ZaiShiwakeListInputControlUse.RemoveC_ZaiShiwakeListInputControlUseRow(rowOfSeikyuKanriList)
                                    Continue For
                                Else
                                    SetKariToKashi(otherRow, rowOfSeikyuKanriList)
                                End If
                            End If
                        End If
                    End If

                    ' Rows removed above are Detached and are left alone here.
                    If rowOfSeikyuKanriList.RowState <> DataRowState.Deleted AndAlso
                       rowOfSeikyuKanriList.RowState <> DataRowState.Detached Then
                        '金額がマイナスの場合は金額を+にして請求基本の仕訳を反対にする
                        If rowOfSeikyuKanriList.Kingaku < 0 Then
                            ' A negative row is made positive: its sides are swapped,
                            ' JiKarikashiKbn is inverted and both amounts are multiplied by -1.
                            ' For example, -1000 with tax -100 becomes 1000 with tax 100.
                            SwapKariToKashi(rowOfSeikyuKanriList)
                            rowOfSeikyuKanriList.JiKarikashiKbn = Not rowOfSeikyuKanriList.JiKarikashiKbn
                            rowOfSeikyuKanriList.Kingaku *= -1
                            rowOfSeikyuKanriList.Shohizeigaku *= -1

                            ' AcceptChanges leaves the row Unchanged, so on a flipped row only the
                            ' marker reset below, if it happens, is recorded as a change.
                            rowOfSeikyuKanriList.AcceptChanges()
                        End If

                        '相殺仕訳の場合はid=0に戻す。
                        If rowOfSeikyuKanriList.KariKamokuNaibuID = -9999 Then
                            ' Only one side is reset. The debit side is checked first when both
                            ' columns carry the marker.
                            rowOfSeikyuKanriList.KariKamokuNaibuID = 0
                        ElseIf rowOfSeikyuKanriList.KashiKamokuNaibuID = -9999 Then
                            rowOfSeikyuKanriList.KashiKamokuNaibuID = 0
                        End If
                    End If
                Next
            End If
        Next
    End Sub
#End Region

#Region "仕訳情報設定メソッド"
    ''' <summary>
    ''' 仕訳情報の借方を借方へ設定するメソッド
    ''' </summary>
    ''' <param name="sourceRow">設定元行</param>
    ''' <param name="setRow">設定先行</param>
    ''' <remarks></remarks>
    Private Sub SetKariToKari(sourceRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, setRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' Copies all nineteen debit-side N-prefixed fields of sourceRow (IDs, codes, names and kbn
        ' flags) onto the same fields of setRow. sourceRow is not changed, and setRow's
        ' un-prefixed KariKamokuNaibuID and KashiKamokuNaibuID are left as they were.
        setRow.NKariKamokuNaibuID = sourceRow.NKariKamokuNaibuID
        setRow.NKariHojoNaibuID = sourceRow.NKariHojoNaibuID
        setRow.NKariBumonNaibuID = sourceRow.NKariBumonNaibuID
        setRow.NKariInputKbn = sourceRow.NKariInputKbn
        setRow.NKariZeiritsuKbn = sourceRow.NKariZeiritsuKbn
        setRow.NKariKazeiKbn = sourceRow.NKariKazeiKbn
        setRow.NKariSeikyuKbn = sourceRow.NKariSeikyuKbn
        setRow.NKariKamokuCode = sourceRow.NKariKamokuCode
        setRow.NKariHojoCode = sourceRow.NKariHojoCode
        setRow.NKariBumonCode = sourceRow.NKariBumonCode
        setRow.NKariKamokuName = sourceRow.NKariKamokuName
        setRow.NKariHojoName = sourceRow.NKariHojoName
        setRow.NKariHojoShiyoKbn = sourceRow.NKariHojoShiyoKbn
        setRow.NKariSpaceHojoShiyoKbn = sourceRow.NKariSpaceHojoShiyoKbn
        setRow.NKariBumonShiyoKbn = sourceRow.NKariBumonShiyoKbn
        setRow.NKariProjectShiyoKbn = sourceRow.NKariProjectShiyoKbn
        setRow.NKariInputKbnName = sourceRow.NKariInputKbnName
        setRow.NKariZeiritsuKbnName = sourceRow.NKariZeiritsuKbnName
        setRow.NKariSeikyuKbnName = sourceRow.NKariSeikyuKbnName
    End Sub

    ''' <summary>
    ''' 仕訳情報の貸方を貸方へ設定するメソッド
    ''' </summary>
    ''' <param name="sourceRow">設定元行</param>
    ''' <param name="setRow">設定先行</param>
    ''' <remarks></remarks>
    Private Sub SetKashiToKashi(sourceRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, setRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' Mirrors SetKariToKari on the credit side: the nineteen N-prefixed credit fields go from
        ' sourceRow to setRow, and the un-prefixed kamoku IDs are left untouched.
        setRow.NKashiKamokuNaibuID = sourceRow.NKashiKamokuNaibuID
        setRow.NKashiHojoNaibuID = sourceRow.NKashiHojoNaibuID
        setRow.NKashiBumonNaibuID = sourceRow.NKashiBumonNaibuID
        setRow.NKashiInputKbn = sourceRow.NKashiInputKbn
        setRow.NKashiZeiritsuKbn = sourceRow.NKashiZeiritsuKbn
        setRow.NKashiKazeiKbn = sourceRow.NKashiKazeiKbn
        setRow.NKashiSeikyuKbn = sourceRow.NKashiSeikyuKbn
        setRow.NKashiKamokuCode = sourceRow.NKashiKamokuCode
        setRow.NKashiHojoCode = sourceRow.NKashiHojoCode
        setRow.NKashiBumonCode = sourceRow.NKashiBumonCode
        setRow.NKashiKamokuName = sourceRow.NKashiKamokuName
        setRow.NKashiHojoName = sourceRow.NKashiHojoName
        setRow.NKashiHojoShiyoKbn = sourceRow.NKashiHojoShiyoKbn
        setRow.NKashiSpaceHojoShiyoKbn = sourceRow.NKashiSpaceHojoShiyoKbn
        setRow.NKashiBumonShiyoKbn = sourceRow.NKashiBumonShiyoKbn
        setRow.NKashiProjectShiyoKbn = sourceRow.NKashiProjectShiyoKbn
        setRow.NKashiInputKbnName = sourceRow.NKashiInputKbnName
        setRow.NKashiZeiritsuKbnName = sourceRow.NKashiZeiritsuKbnName
        setRow.NKashiSeikyuKbnName = sourceRow.NKashiSeikyuKbnName
    End Sub

    ''' <summary>
    ''' 仕訳情報の貸方を借方へ設定するメソッド
    ''' </summary>
    ''' <param name="sourceRow">設定元行</param>
    ''' <param name="setRow">設定先行</param>
    ''' <remarks></remarks>
    Private Sub SetKashiToKari(sourceRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow, setRow As CZaiShiwakeListInputControlUseData.C_ZaiShiwakeListInputControlUseRow)
        ' Crosses sides: each credit field of sourceRow is written into the matching debit field
        ' of setRow, and setRow's own credit side stays as it was. The negative branches use it
        ' when the current row's debit carries the -9999 marker.
        setRow.NKariKamokuNaibuID = sourceRow.NKashiKamokuNaibuID
        setRow.NKariHojoNaibuID = sourceRow.NKashiHojoNaibuID
        setRow.NKariBumonNaibuID = sourceRow.NKashiBumonNaibuID
        setRow.NKariInputKbn = sourceRow.NKashiInputKbn
        setRow.NKariZeiritsuKbn = sourceRow.NKashiZeiritsuKbn
        setRow.NKariKazeiKbn = sourceRow.NKashiKazeiKbn
        setRow.NKariSeikyuKbn = sourceRow.NKashiSeikyuKbn
        setRow.NKariKamokuCode = sourceRow.NKashiKamokuCode
        setRow.NKariHojoCode = sourceRow.NKashiHojoCode
        setRow.NKariBumonCode = sourceRow.NKashiBumonCode
        setRow.NKariKamokuName = sourceRow.NKashiKamokuName
        setRow.NKariHojoName = sourceRow.NKashiHojoName
        setRow.NKariHojoShiyoKbn = sourceRow.NKashiHojoShiyoKbn
        setRow.NKariSpaceHojoShiyoKbn = sourceRow.NKashiSpaceHojoShiyoKbn
        setRow.NKariBumonShiyoKbn = sourceRow.NKashiBumonShiyoKbn
        setRow.NKariProjectShiyoKbn = sourceRow.NKashiProjectShiyoKbn
        setRow.NKariInputKbnName = sourceRow.NKashiInputKbnName
        setRow.NKariZeiritsuKbnName = sourceRow.NKashiZeiritsuKbnName
        setRow.NKariSeikyuKbnName = sourceRow.NKashiSeikyuKbnName
    End Sub

#End Region


End Class
