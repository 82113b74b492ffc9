' Rolls the period-keyed tables of a ZaiTransferLogicData forward so that data carries over into a
' new year. Each private updater edits one typed table in place and returns the same transferData
' object. The ZenshaNinzu and ShikinGuri updaters have two modes, chosen by a Boolean flag. With
' the flag False they renumber KiKbn upward, drop the oldest period and clone the newest. With the
' flag True they shift the month columns left by zure months and write the shifted-out months into
' the tail of the row one KiKbn higher. The other updaters renumber periods, move current amounts
' into previous-period or opening-balance fields, and clear settings.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Library

Partial Public Class ZaiTransferLogic
    Inherits BusinessLogicBase

#Region "Updaterメソッド"
    ''' <summary>
    ''' With the flag False, periods 1 to 4 become 2 to 5 and old period 5 is dropped. Period 1 is
    ''' cloned into a new period 2, and the original is then flattened to its Tsuki13 value in
    ''' months 1 to 12. With the flag True, every row's months shift left by zure and the leading
    ''' months feed the row one KiKbn higher. Each period-1 row is then rebuilt as a flat copy of
    ''' the period-2 row's Tsuki13.
    ''' </summary>
    Private Function UpdateZaiZenshaNinzu(ByVal transferData As Zai.Fw2.Data.ZaiTransferLogicData _
                                          , ByVal flgJigyonendoHantei As Boolean _
                                          , ByVal zure As Integer) As Zai.Fw2.Data.ZaiTransferLogicData

        With transferData.ZaiZenshaNinzu
            If Not flgJigyonendoHantei Then

                '期区分「5」が存在する場合、削除する
                Dim dr As Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow
                ' Rows are removed from the table outright rather than marked deleted, so the
                ' Select calls that follow no longer see them.
                Dim drs() As DataRow = .M_ZaiZenshaNinzu.Select(String.Format("KiKbn={0}", "5"))
                For r As Integer = 0 To drs.Length - 1
                    .M_ZaiZenshaNinzu.RemoveM_ZaiZenshaNinzuRow(DirectCast(drs(r), Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow))
                Next

                '期区分「4」が存在する場合、期区分「5」に変更する
                drs = .M_ZaiZenshaNinzu.Select(String.Format("KiKbn={0}", "4"))
                ' Renumbering runs from the highest period down. Going upward would catch a row
                ' just moved from 3 to 4 in the 4-to-5 pass and push it two periods.
                For r As Integer = 0 To drs.Length - 1
                    dr = DirectCast(drs(r), Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow)
                    dr.KiKbn = "5"
                Next

                '期区分「3」が存在する場合、期区分「4」に変更する
                drs = .M_ZaiZenshaNinzu.Select(String.Format("KiKbn={0}", "3"))
                For r As Integer = 0 To drs.Length - 1
                    dr = DirectCast(drs(r), Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow)
                    dr.KiKbn = "4"
                Next

                '期区分「2」が存在する場合、期区分「3」に変更する
                drs = .M_ZaiZenshaNinzu.Select(String.Format("KiKbn={0}", "2"))
                For r As Integer = 0 To drs.Length - 1
                    dr = DirectCast(drs(r), Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow)
                    dr.KiKbn = "3"
                Next

                '期区分「1」が存在する場合、期区分を複製し、期区分「2」として追加する
                drs = .M_ZaiZenshaNinzu.Select(String.Format("KiKbn={0}", "1"))
                For r As Integer = 0 To drs.Length - 1
                    Dim drNew As Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow
                    drNew = .M_ZaiZenshaNinzu.NewM_ZaiZenshaNinzuRow
                    ' The clone takes every value, the original monthly figures included, before
                    ' the loop below flattens the source row, so the new period 2 keeps the
                    ' month-by-month values.
                    drNew.ItemArray = drs(r).ItemArray
                    drNew.KiKbn = "2"
                    .M_ZaiZenshaNinzu.AddM_ZaiZenshaNinzuRow(drNew)
                Next

                ' drs still holds the period-1 rows selected above, not the clones, so only the
                ' originals have Tsuki1 to Tsuki12 replaced by their own Tsuki13.
                For r As Integer = 0 To drs.Length - 1
                    For m As Integer = 1 To 12
                        drs(r).Item(String.Format("Tsuki{0}", m)) = NullReplace.NDec(drs(r).Item("Tsuki13"))
                    Next
                Next
            Else

                ' The rows are sorted by SetteiKbn and then KiKbn descending, so within one
                ' SetteiKbn a higher period is shifted before the next lower one writes into its
                ' tail. In the reverse order those tail values would be shifted away again. The
                ' array is fixed here, so rows added later in the loop are never shifted
                ' themselves.
                Dim drKbns As DataRow() = .M_ZaiZenshaNinzu.Select("", "SetteiKbn, KiKbn Desc")

                '前年度の実績と予定を複製する場合
                For Each dr As DataRow In drKbns

                    ' Tsuki13 is zeroed here and only set again from Tsuki12 after every row has
                    ' been shifted, in the second loop below.
                    Dim targetDr As Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow = dr

                    '13月目は0にする
                    targetDr.Tsuki13 = Decimal.Zero

                    '期区分「5」でなければする
                    If targetDr.KiKbn <> "5" Then

                        'ずれる前の期(区分+1)の行を検索する
                        Dim filter As String = String.Format("SetteiKbn='{0}' AND KiKbn='{1}'" _
                                                             , targetDr.SetteiKbn _
                                                             , CInt(targetDr.KiKbn) + 1 _
                                                             )
                        ' The target period is built as CInt(KiKbn) + 1, so a KiKbn of "3" looks
                        ' for the row with the same SetteiKbn and KiKbn '4'. Period 5 skips this
                        ' lookup because it has no higher period to feed.
                        Dim dataRows() As DataRow = .M_ZaiZenshaNinzu.Select(filter)

                        Dim masterTargetDr As Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow
                        '前の期の行が存在しない場合
                        If dataRows.Length = 0 Then

                            ' A missing higher-period row is created with all thirteen months zero
                            ' so that it can receive the shifted-out months. It is not in drKbns,
                            ' so it is not shifted in this pass.
                            masterTargetDr = .M_ZaiZenshaNinzu.NewM_ZaiZenshaNinzuRow
                            masterTargetDr.JimushoID = targetDr.JimushoID
                            masterTargetDr.NaibuID = targetDr.NaibuID
                            masterTargetDr.KiKbn = CStr(CInt(targetDr.KiKbn) + 1)
                            masterTargetDr.SetteiKbn = targetDr.SetteiKbn

                            For m As Integer = 1 To 13
                                masterTargetDr(String.Format("Tsuki{0}", m)) = 0
                            Next

                            .M_ZaiZenshaNinzu.AddM_ZaiZenshaNinzuRow(masterTargetDr)
                        Else
                            '前の期の行が存在する場合
                            masterTargetDr = DirectCast(dataRows(0), Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow)
                        End If

                        ' Copies the first zure months to the end of the higher-period row. With
                        ' zure = 3, Tsuki1 to Tsuki3 land in Tsuki10 to Tsuki12. With zure = 0 the
                        ' loop body never runs.
                        For tsuki As Integer = 1 To zure
                            masterTargetDr(String.Format("Tsuki{0}", 12 - zure + tsuki)) = NullReplace.NDec(targetDr(String.Format("Tsuki{0}", tsuki)))
                        Next
                    End If

                    ' Shifts the row left in place, in ascending order, so each source month is
                    ' read before it is overwritten. With zure = 3, Tsuki4 to Tsuki12 move to
                    ' Tsuki1 to Tsuki9. Tsuki10 to Tsuki12 keep their old values until a lower
                    ' period fills them or they are zeroed below.
                    For tsuki As Integer = 1 To 12 - zure
                        targetDr(String.Format("Tsuki{0}", tsuki)) = NullReplace.NDec(targetDr(String.Format("Tsuki{0}", tsuki + zure)))
                    Next

                    '前の期が存在すること
                    If "2" <= targetDr.KiKbn Then
                        'ずれた後の期の行を検索する
                        Dim filter As String = String.Format("SetteiKbn='{0}' AND KiKbn='{1}'" _
                                                             , targetDr.SetteiKbn _
                                                             , CInt(targetDr.KiKbn) - 1 _
                                                             )
                        ' This block is reached only when KiKbn is "2" or more by text comparison,
                        ' which follows numeric order only for single-digit values. A period-1 row
                        ' skips it, so its tail keeps the unshifted values.
                        Dim dataRows() As DataRow = .M_ZaiZenshaNinzu.Select(filter)

                        'ずれた後の期が存在しない場合
                        If 0 = dataRows.Length Then

                            'ずれた分だけゼロを詰める
                            For m As Integer = 13 - zure To 12
                                ' With no lower period to fill this row's tail, the last zure
                                ' months are zeroed; zure = 3 clears Tsuki10 to Tsuki12.
                                targetDr(String.Format("Tsuki{0}", m)) = 0
                            Next
                        End If
                    End If
                Next

                For Each dr As DataRow In drKbns
                    Dim targetDr As Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow = dr
                    ' This runs after all shifting, so Tsuki13 takes the final Tsuki12. Rows
                    ' created during the shift are not in drKbns and keep Tsuki13 = 0.
                    targetDr.Tsuki13 = targetDr.Tsuki12
                Next

                '-----期区分「2」であること
                drKbns = .M_ZaiZenshaNinzu.Select(String.Format("KiKbn={0}", "2"))
                ' This fresh Select also returns the period-2 rows that were created during the
                ' shift as higher-period targets of period-1 rows.
                For Each drTargetMaster As DataRow In drKbns

                    '期区分「1」の行を検索する
                    Dim filter As String = String.Format("{0} AND {1}={2}" _
                                                         , String.Format("KiKbn={0}", "1") _
                                                         , "SetteiKbn", drTargetMaster.Item("SetteiKbn") _
                                                         )
                    ' A period-2 row with no period-1 row for the same SetteiKbn gets a new
                    ' period-1 row, as in the cash-flow table.
                    Dim drKariJikko() As DataRow = .M_ZaiZenshaNinzu.Select(filter)
                    If 0 = drKariJikko.Length Then
                        Dim srcDr As Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow = DirectCast(drTargetMaster, Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow)
                        Dim newDr As Zai.Fw.Data.ZaiZenshaNinzuData.M_ZaiZenshaNinzuRow = .M_ZaiZenshaNinzu.NewM_ZaiZenshaNinzuRow
                        newDr.JimushoID = srcDr.JimushoID
                        newDr.NaibuID = srcDr.NaibuID
                        newDr.KiKbn = "1"
                        newDr.SetteiKbn = srcDr.SetteiKbn
                        For m As Integer = 1 To 13
                            newDr(String.Format("Tsuki{0}", m)) = 0
                        Next
                        .M_ZaiZenshaNinzu.AddM_ZaiZenshaNinzuRow(newDr)
                        drKariJikko = New DataRow() {newDr}
                    End If

                    ' The period-1 row becomes flat. All thirteen months take the period-2 row's
                    ' Tsuki13, which after the pass above equals that row's shifted Tsuki12; for
                    ' example, 25 in every month.
                    For tsuki As Integer = 1 To 13
                        drKariJikko(0)(String.Format("Tsuki{0}", tsuki)) = NullReplace.NDec(drTargetMaster.Item("Tsuki13"))
                    Next
                Next
            End If

        End With

        ' Commits every added, changed and removed row in the ZaiZenshaNinzu dataset, whichever
        ' branch ran, so no row changes stay pending.
        transferData.ZaiZenshaNinzu.AcceptChanges()

        Return transferData

    End Function

    ''' <summary>
    ''' Shifts M_ZaiKoteihiHiritsu up one period: period 5 is deleted and periods 1 to 4 become 2 to
    ''' 5. The pre-shift period-1 rows, taken from a snapshot, are then merged back. An empty table
    ''' is returned untouched.
    ''' </summary>
    Private Function UpdateZaiKoteihiHiritsu(ByVal transferData As Zai.Fw2.Data.ZaiTransferLogicData) As Zai.Fw2.Data.ZaiTransferLogicData

        Dim Zai_M_KiKbn As Zai.Fw.Data.ZaiKoteihiHiritsuData.M_ZaiKoteihiHiritsuDataTable = transferData.ZaiKoteihiHiritsu.M_ZaiKoteihiHiritsu

        If Zai_M_KiKbn.Rows.Count <= 0 Then
            Return transferData
        End If

        ' The snapshot is taken before any change. Once the live period-1 rows have been
        ' renumbered to 2, it is the only source of their original values.
        Dim zaiKoteiData As Zai.Fw.Data.ZaiKoteihiHiritsuData = DirectCast(transferData.ZaiKoteihiHiritsu.Copy(), Zai.Fw.Data.ZaiKoteihiHiritsuData)

        Try
            Dim dr As DataRow
            '期区分「5」の行を削除する
            For Each dr In Zai_M_KiKbn.Select(String.Format(KikubunExpression, "5"))
                ' Delete only marks the rows. The AcceptChanges that follows removes them, so they
                ' are not renumbered in the loop below.
                dr.Delete()
            Next
            Zai_M_KiKbn.AcceptChanges()

            '期区分「4」以前の行を1つずらす
            For i As Integer = 5 To 2 Step -1
                ' Counting down moves period i-1 to i only after the rows at i have already moved
                ' on; counting up would carry a row through several periods. KikubunExpression is
                ' a format string filled with the period value.
                For Each drSet As DataRow In Zai_M_KiKbn.Select(String.Format(KikubunExpression, i - 1))
                    drSet("KiKbn") = i.ToString
                Next
                ' Accepting after every pass fixes each renumbering step, so a later failure can
                ' only be rolled back to this point.
                Zai_M_KiKbn.AcceptChanges()
            Next

            ' Merges the snapshot's period-1 rows into the live dataset. Merge matches incoming
            ' rows to existing ones by the table's primary key, so whether a row is added or
            ' overwritten depends on that key.
            transferData.ZaiKoteihiHiritsu.Merge(DirectCast(zaiKoteiData.M_ZaiKoteihiHiritsu.Select(String.Format(KikubunExpression, "1")), Zai.Fw.Data.ZaiKoteihiHiritsuData.M_ZaiKoteihiHiritsuRow()))

            Zai_M_KiKbn.AcceptChanges()

        Catch ex As Exception
            ' RejectChanges undoes only the edits made since the last AcceptChanges. Passes
            ' already accepted above stay in place when the exception is rethrown.
            Zai_M_KiKbn.RejectChanges()
            Throw
        End Try

        Return transferData

    End Function
    ''' <summary>
    ''' Works on M_ZaiShikinGuri, whose periods run from 0 to 2. With the flag False, period 2 is
    ''' dropped, period 1 becomes 2 and period 0 is cloned into a new period 1. With the flag True,
    ''' periods other than 0 fold month 13 into month 12 and shift by zure, filling gaps with
    ''' DBNull. Each period-0 row's thirteen months are then moved into the period-1 row and
    ''' cleared.
    ''' </summary>
    Private Function UpdateZaiShikinGuri(ByVal transferData As Zai.Fw2.Data.ZaiTransferLogicData _
                                         , ByVal flgJigyonendoHantei As Boolean _
                                         , ByVal zure As Integer) As Zai.Fw2.Data.ZaiTransferLogicData
        With transferData.ZaiShikinGuri

            If Not flgJigyonendoHantei Then

                '期区分「2」が存在する場合、削除する()
                Dim dr As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow
                ' Rows are removed outright, so the renumbering below cannot select them.
                Dim drs() As DataRow = .M_ZaiShikinGuri.Select(String.Format("KiKbn={0}", "2"))
                For r As Integer = 0 To drs.Length - 1
                    .M_ZaiShikinGuri.RemoveM_ZaiShikinGuriRow(DirectCast(drs(r), Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow))
                Next

                '期区分「1」が存在する場合、期区分+1に変更する()
                drs = .M_ZaiShikinGuri.Select(String.Format("KiKbn={0}", "1"))
                For r As Integer = 0 To drs.Length - 1
                    dr = DirectCast(drs(r), Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow)
                    dr.KiKbn = "2"
                Next
                ' Commits the removal and renumbering before the period-0 clones are added, so the
                ' clones start out as newly added rows.
                .M_ZaiShikinGuri.AcceptChanges()

                '期区分「0」が存在する場合、期区分を複製し、期区分「1」（予）として追加する()
                drs = .M_ZaiShikinGuri.Select(String.Format("KiKbn={0}", "0"))
                For r As Integer = 0 To drs.Length - 1
                    Dim drNew As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow
                    drNew = .M_ZaiShikinGuri.NewM_ZaiShikinGuriRow
                    ' The clone copies every column from the period-0 row, monthly amounts
                    ' included, and leaves the source row unchanged.
                    drNew.ItemArray = drs(r).ItemArray
                    drNew.KiKbn = "1"
                    .M_ZaiShikinGuri.AddM_ZaiShikinGuriRow(drNew)
                Next

            Else
                '前年度の実績と予定を複製する場合

                Dim drKikbn0s() As DataRow = .M_ZaiShikinGuri.Select(String.Format("KiKbn<>{0}", "0"), "ShikinGuriCode,KiKbn Desc")

                ' Period 0 is excluded here and handled after this loop. The ShikinGuriCode, KiKbn
                ' Desc order shifts a higher period before the next lower one writes into its
                ' tail.
                For Each dr As DataRow In drKikbn0s

                    Dim targetDr As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow = dr

                    '13月目は、12月目と合算する
                    With targetDr
                        ' Month 13 is added into month 12 before the shift, so the combined value
                        ' moves with month 12; for example, 100 + 20 gives 120.
                        .ShikinGuriJisseki12 += targetDr.ShikinGuriJisseki13
                        .ShikinGuriJisseki12KessanNashi += targetDr.ShikinGuriJisseki13KessanNashi
                    End With

                    ' By text comparison, month 13 is cleared after folding for period 2 and
                    ' above, while period 1 keeps it.
                    If "2" <= targetDr.KiKbn Then
                        targetDr.SetShikinGuriJisseki13Null()
                        targetDr.SetShikinGuriJisseki13KessanNashiNull()
                    End If

                    '期区分「2」であればしない
                    If targetDr.KiKbn <> "2" Then

                        'ずれる前の期(区分+1)の行を検索する
                        Dim filter As String = String.Format("ShikinGuriCode='{0}' AND KiKbn='{1}'" _
                                                             , targetDr.ShikinGuriCode _
                                                             , CInt(targetDr.KiKbn) + 1 _
                                                             )
                        ' Period 2 skips this block, so only lower periods push their leading
                        ' months into the row one KiKbn higher.
                        Dim dataRows() As DataRow = .M_ZaiShikinGuri.Select(filter)

                        Dim masterTargetDr As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow

                        '前の期の行が存在しない場合
                        If dataRows.Length = 0 Then

                            ' The new row gets only its key columns. Its monthly columns stay
                            ' unset except for the tail written just below.
                            masterTargetDr = .M_ZaiShikinGuri.NewM_ZaiShikinGuriRow
                            masterTargetDr.JimushoID = targetDr.JimushoID
                            masterTargetDr.NaibuID = targetDr.NaibuID
                            masterTargetDr.ShikinGuriCode = targetDr.ShikinGuriCode
                            masterTargetDr.KiKbn = CStr(CInt(targetDr.KiKbn) + 1)

                            .M_ZaiShikinGuri.AddM_ZaiShikinGuriRow(masterTargetDr)
                        Else
                            '前の期の行が存在する場合
                            masterTargetDr = DirectCast(dataRows(0), Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow)
                        End If

                        ' Copies the raw values, nulls included, for both the amount and its
                        ' KessanNashi column; zure = 2 puts months 1 and 2 into months 11 and 12.
                        For r As Integer = 1 To zure
                            masterTargetDr(String.Format("ShikinGuriJisseki{0}", 12 - zure + r)) = targetDr(String.Format("ShikinGuriJisseki{0}", r))
                            masterTargetDr(String.Format("ShikinGuriJisseki{0}KessanNashi", 12 - zure + r)) = targetDr(String.Format("ShikinGuriJisseki{0}KessanNashi", r))
                        Next
                    End If

                    ' Shifts left in place in ascending order, so every source month is read
                    ' before it is overwritten.
                    For m As Integer = 1 To 12 - zure
                        targetDr(String.Format("ShikinGuriJisseki{0}", m)) = targetDr(String.Format("ShikinGuriJisseki{0}", m + zure))
                        targetDr(String.Format("ShikinGuriJisseki{0}KessanNashi", m)) = targetDr(String.Format("ShikinGuriJisseki{0}KessanNashi", m + zure))
                    Next

                    '前の期が存在すること
                    If "1" <= targetDr.KiKbn Then
                        'ずれた後の期の行を検索する
                        Dim filter As String = String.Format("ShikinGuriCode='{0}' AND KiKbn='{1}'" _
                                                             , targetDr.ShikinGuriCode _
                                                             , CInt(targetDr.KiKbn) - 1 _
                                                             )
                        ' Looks for the row one KiKbn lower that would have written into this
                        ' row's tail.
                        Dim dataRows() As DataRow = .M_ZaiShikinGuri.Select(filter)

                        'ずれた後の期が存在しない場合
                        If 0 = dataRows.Length Then

                            ' With no lower period to fill the tail, the last zure months of both
                            ' columns become DBNull instead of zero.
                            For m As Integer = 13 - zure To 12
                                targetDr(String.Format("ShikinGuriJisseki{0}", m)) = DBNull.Value
                                targetDr(String.Format("ShikinGuriJisseki{0}KessanNashi", m)) = DBNull.Value
                            Next
                        End If
                    End If

                Next

                '実績の場合は仮実績のデータを引き継ぐ
                Dim drJikko() As DataRow = .M_ZaiShikinGuri.Select(String.Format("KiKbn={0}", "0"), "ShikinGuriCode, KiKbn Desc")


                ' This runs after the shift, so each period-1 row has already passed its first
                ' zure months to period 2 before it is overwritten here.
                For Each jikkoData As DataRow In drJikko

                    Dim tDr As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow = jikkoData


                    Dim drKariSimulation() As DataRow = .M_ZaiShikinGuri.Select(String.Format("{0} AND {1}={2}" _
                                                                                                       , String.Format("KiKbn={0}", "1") _
                                                                                                       , "ShikinGuriCode", tDr.ShikinGuriCode _
                                                                                                       ))
                    ' A missing period-1 row is created with key columns only, to receive the
                    ' period-0 values.
                    If 0 = drKariSimulation.Length Then
                        Dim newTDr As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow = .M_ZaiShikinGuri.NewM_ZaiShikinGuriRow
                        newTDr.JimushoID = tDr.JimushoID
                        newTDr.NaibuID = tDr.NaibuID
                        newTDr.KiKbn = "1"
                        newTDr.ShikinGuriCode = tDr.ShikinGuriCode

                        .M_ZaiShikinGuri.AddM_ZaiShikinGuriRow(newTDr)
                        drKariSimulation = New Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow() {newTDr}
                    End If

                    Dim targetDr As Zai.Fw.Data.ZaiShikinGuriData.M_ZaiShikinGuriRow = drKariSimulation(0)

                    ' All thirteen months are copied unshifted, because period-0 rows were
                    ' excluded from the shift.
                    For m As Integer = 1 To 13
                        targetDr(String.Format("ShikinGuriJisseki{0}", m)) = tDr(String.Format("ShikinGuriJisseki{0}", m))
                        targetDr(String.Format("ShikinGuriJisseki{0}KessanNashi", m)) = tDr(String.Format("ShikinGuriJisseki{0}KessanNashi", m))
                    Next

                    ' Clearing after the copy leaves the period-0 months empty. Swapping the two
                    ' loops would copy only nulls.
                    For m As Integer = 1 To 13
                        tDr(String.Format("ShikinGuriJisseki{0}", m)) = DBNull.Value
                        tDr(String.Format("ShikinGuriJisseki{0}KessanNashi", m)) = DBNull.Value
                    Next

                Next

            End If

        End With

        ' Commits all changes in the ZaiShikinGuri dataset from either branch.
        transferData.ZaiShikinGuri.AcceptChanges()

        Return transferData

    End Function
    ''' <summary>
    ''' Resets each M_ZaiKessansho row for the new year. Both era fields get the era number of
    ''' newContext.Komonsaki.ToJigyoNendo, dates and output settings are cleared, and the current
    ''' KyakuchuKanjo amounts become previous-period amounts. No AcceptChanges is called here, so
    ''' the edited rows stay in a changed state for the caller.
    ''' </summary>
    Private Function UpdateZaiKessansho(ByVal dataTransfer As Zai.Fw2.Data.ZaiTransferLogicData _
                                        , ByVal newContext As UserContextData) As Zai.Fw2.Data.ZaiTransferLogicData

        Dim setteiDateKessansho As New DateUtil
        ' The era is computed once and then shared by every row and both GengoKbn columns.
        Dim setteiDate As JapaneseEra = setteiDateKessansho.ToJapaneseEra(newContext.Komonsaki.ToJigyoNendo)
        Dim gengoKbn1 As Integer = setteiDate.EraNumber

        For Each dstDrRow As Zai.Fw.Data.ZaiKessanshoData.M_ZaiKessanshoRow In dataTransfer.ZaiKessansho.M_ZaiKessansho.Rows

            dstDrRow.GengoKbn1 = gengoKbn1.ToString
            dstDrRow.SetYakuinKessanYear1Null()
            dstDrRow.SetYakuinKessanMonth1Null()
            dstDrRow.SetYakuinKessanDay1Null()

            dstDrRow.GengoKbn2 = gengoKbn1.ToString
            dstDrRow.SetYakuinKessanYear2Null()
            dstDrRow.SetYakuinKessanMonth2Null()
            dstDrRow.SetYakuinKessanDay2Null()

            ' Each amount is copied to its Zenki column before it is set null; doing it the other
            ' way round would lose the value.
            dstDrRow.KyakuchuKanjoZenkiKingaku1 = dstDrRow.KyakuchuKanjoKingaku1
            dstDrRow.SetKyakuchuKanjoKingaku1Null()

            dstDrRow.KyakuchuKanjoZenkiKingaku2 = dstDrRow.KyakuchuKanjoKingaku2
            dstDrRow.SetKyakuchuKanjoKingaku2Null()
            dstDrRow.KyakuchuKanjoZenkiKingaku3 = dstDrRow.KyakuchuKanjoKingaku3
            dstDrRow.SetKyakuchuKanjoKingaku3Null()

            dstDrRow.KyakuchuKanjoZenkiKingaku4 = dstDrRow.KyakuchuKanjoKingaku4
            dstDrRow.SetKyakuchuKanjoKingaku4Null()

            '当年・前年はいったん更新しない

            dstDrRow.KabunushiShihonInyoKaijoKbn = False
            ' KessanKbn, the output month range and the quarter are cleared, alongside the
            ' KabunushiShihonInyoKaijoKbn flag reset to False above.
            dstDrRow.SetKessanKbnNull()
            dstDrRow.SetFromOutputTsukisuNull()
            dstDrRow.SetToOutputTsukisuNull()
            dstDrRow.SetQuarterKbnNull()
        Next

        Return dataTransfer

    End Function
    ''' <summary>
    ''' Carries the closing row of M_ZaiKessanshoKabunushi into the opening row. Each amount column
    ''' of the '当期末残高' row is copied to the '当期首残高' row and then zeroed. An empty table is returned
    ''' unchanged; otherwise exactly one row of each must exist.
    ''' </summary>
    Private Function UpdateZaiKessanshoKabunushiShihonHendoKeisansho(ByVal transferData As Zai.Fw2.Data.ZaiTransferLogicData) As Zai.Fw2.Data.ZaiTransferLogicData

        If transferData.ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi.Rows.Count = 0 Then
            Return transferData
        End If

        With transferData.ZaiKessanshoKabunushi.M_ZaiKessanshoKabunushi

            '当期首残高の行を検索します
            Dim drShokikan As DataRow() = .Select("LineItemName = '当期首残高'")
            Dim drMatsuzankakin As DataRow() = .Select("LineItemName = '当期末残高'")
            ' Zero or several matches both throw, naming transferData as the bad argument, before
            ' any value is touched.
            If drShokikan.Length <> 1 Then
                Throw New ArgumentException("当期首残高が存在しません", NameOf(transferData))
            End If
            If drMatsuzankakin.Length <> 1 Then
                Throw New ArgumentException("当期末残高が存在しません", NameOf(transferData))
            End If

            Try
                Dim drShokikan2 As Zai.Fw.Data.ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow = drShokikan(0)
                Dim drMatsuzankakin2 As Zai.Fw.Data.ZaiKessanshoKabunushiData.M_ZaiKessanshoKabunushiRow = drMatsuzankakin(0)

                ' Every pair copies first and zeroes second; for example, a Shihonkin of 1,000 in
                ' the closing row gives 1,000 in the opening row and 0 in the closing row.
                drShokikan2.Shihonkin = drMatsuzankakin2.Shihonkin
                drMatsuzankakin2.Shihonkin = Decimal.Zero
                drShokikan2.ShihonJunbikin = drMatsuzankakin2.ShihonJunbikin
                drMatsuzankakin2.ShihonJunbikin = Decimal.Zero
                drShokikan2.SonotaShihonjoyokin = drMatsuzankakin2.SonotaShihonjoyokin
                drMatsuzankakin2.SonotaShihonjoyokin = Decimal.Zero
                drShokikan2.ShihonjoyokinGokei = drMatsuzankakin2.ShihonjoyokinGokei
                drMatsuzankakin2.ShihonjoyokinGokei = Decimal.Zero
                drShokikan2.RiekiJunbikin = drMatsuzankakin2.RiekiJunbikin
                drMatsuzankakin2.RiekiJunbikin = Decimal.Zero
                drShokikan2.Tsumitatekin1 = drMatsuzankakin2.Tsumitatekin1
                drMatsuzankakin2.Tsumitatekin1 = Decimal.Zero
                drShokikan2.Tsumitatekin2 = drMatsuzankakin2.Tsumitatekin2
                drMatsuzankakin2.Tsumitatekin2 = Decimal.Zero
                drShokikan2.KurinobeRiekiJoyokin = drMatsuzankakin2.KurinobeRiekiJoyokin
                drMatsuzankakin2.KurinobeRiekiJoyokin = Decimal.Zero
                drShokikan2.RiekiJoyokinGokei = drMatsuzankakin2.RiekiJoyokinGokei
                drMatsuzankakin2.RiekiJoyokinGokei = Decimal.Zero
                drShokikan2.JikoKabusiki = drMatsuzankakin2.JikoKabusiki
                drMatsuzankakin2.JikoKabusiki = Decimal.Zero
                drShokikan2.KabunushiShihonGokei = drMatsuzankakin2.KabunushiShihonGokei
                drMatsuzankakin2.KabunushiShihonGokei = Decimal.Zero
                drShokikan2.SonotaYukashokenHyokasagakukin = drMatsuzankakin2.SonotaYukashokenHyokasagakukin
                drMatsuzankakin2.SonotaYukashokenHyokasagakukin = Decimal.Zero
                drShokikan2.KurinobeHedgeSonneki = drMatsuzankakin2.KurinobeHedgeSonneki
                drMatsuzankakin2.KurinobeHedgeSonneki = Decimal.Zero
                drShokikan2.HyokaKansanSagakutoGokei = drMatsuzankakin2.HyokaKansanSagakutoGokei
                drMatsuzankakin2.HyokaKansanSagakutoGokei = Decimal.Zero
                drShokikan2.ShinkabuYoyakuken = drMatsuzankakin2.ShinkabuYoyakuken
                drMatsuzankakin2.ShinkabuYoyakuken = Decimal.Zero
                drShokikan2.JunShisanGokei = drMatsuzankakin2.JunShisanGokei
                drMatsuzankakin2.JunShisanGokei = Decimal.Zero

                ' Commits the moved balances so that a caller's later RejectChanges cannot restore
                ' the old closing values.
                .AcceptChanges()


            Catch ex As Exception
                ' On any failure the partial moves are rolled back to the table's last accepted
                ' state, and the exception is rethrown.
                .RejectChanges()
                Throw
            End Try
        End With

        Return transferData

    End Function
    ''' <summary>
    ''' Renumbers M_ZaiKessanshoRiekikinShobun: period-3 rows are removed, then periods 1 and 2
    ''' become 2 and 3. No new period-1 row is added, so after the call no row has KiKbn 1. An empty
    ''' table is returned unchanged.
    ''' </summary>
    Private Function UpdateZaiKessanshoRiekikinShobun(ByVal transferData As Zai.Fw2.Data.ZaiTransferLogicData) As Zai.Fw2.Data.ZaiTransferLogicData

        If transferData.ZaiKessanshoRiekikinShobun.M_ZaiKessanshoRiekikinShobun.Rows.Count = 0 Then
            Return transferData
        End If

        Dim modrs() As DataRow = transferData.ZaiKessanshoRiekikinShobun.M_ZaiKessanshoRiekikinShobun.Select("KiKbn='3'")
        For mI As Integer = 0 To modrs.Length - 1
            Dim mDr As Zai.Fw.Data.ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = DirectCast(modrs(mI), Zai.Fw.Data.ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow)
            transferData.ZaiKessanshoRiekikinShobun.M_ZaiKessanshoRiekikinShobun.RemoveM_ZaiKessanshoRiekikinShobunRow(mDr)
        Next

        ' The selection is taken once into a fixed array, so a row renumbered from 1 to 2 is not
        ' picked up and moved again.
        Dim drs() As DataRow = transferData.ZaiKessanshoRiekikinShobun.M_ZaiKessanshoRiekikinShobun.Select("KiKbn in('1','2')", "KiKbn desc")
        For i_drs As Integer = 0 To drs.Length - 1
            Dim dr As Zai.Fw.Data.ZaiKessanshoRiekikinShobunData.M_ZaiKessanshoRiekikinShobunRow = drs(i_drs)

            ' Converts the text period through NullReplace.NInt, adds one and stores the result
            ' back as text; for example, '2' becomes '3'.
            dr.KiKbn = (NullReplace.NInt(dr.KiKbn) + 1).ToString

        Next

        ' Commits the removals and renumbering for the whole ZaiKessanshoRiekikinShobun dataset.
        transferData.ZaiKessanshoRiekikinShobun.AcceptChanges()

        Return transferData

    End Function

#End Region

End Class
