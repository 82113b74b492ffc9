' Moves period-slotted accounting rows forward by one period during year-end closing. The rows are
' keyed by a KiKbn slot from 0 to 5 and sit in the account-level yearly table, the sub-account
' yearly table and the sub-account balance table. In the two yearly tables, and in the balance
' table when the flag is False, rows in slot 5 are removed and every other row is relabelled one
' slot higher, highest slot first. When the flag is True, the balance table keeps its KiKbn
' values. Instead, monthly amounts slide earlier by zure months, slot 0's amounts move into slot
' 1, and opening balances are recomputed from lookups made against the old-year context. Each
' function edits the passed ZaiTransferLogicData in place and returns that same object.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiKamokuNenIkkatsuData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoZandakaData
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiHojoNenIkkatsuData
Imports Jalnorex.Ixvorio.Framework.BusinessLogic
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiTransferLogic
    Inherits BusinessLogicBase

#Region "決算仕訳場所処理"
#Region "減債基金（年度一括）データ振替"
    ''' <summary>
    ''' [年度一括データの更新]
    ''' </summary>
    ''' <param name="dataTransfer"></param>
    ''' <returns></returns>
    ''' <remarks>
    ''' </remarks>
    Private Function UpdateZaiKamokuNenIkkatsu(ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData

        Dim RowCount As Integer

        Dim nenIkkatsuRow As M_ZaiKamokuNenIkkatsuRow
        Dim dRow() As DataRow

        ' 資金区分 5
        dRow = dataTransfer.ZaiKamokuNenIkkatsu.M_ZaiKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "5"))
        ' Slot 5 rows are removed first, so the rows relabelled into slot 5 next are the only ones
        ' there. Select returns an array snapshot, so removing rows while looping over it skips
        ' none.
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiKamokuNenIkkatsuData.M_ZaiKamokuNenIkkatsuRow)
            dataTransfer.ZaiKamokuNenIkkatsu.M_ZaiKamokuNenIkkatsu.RemoveM_ZaiKamokuNenIkkatsuRow(nenIkkatsuRow)
        Next
        ' 資金区分 4から5へ
        dRow = dataTransfer.ZaiKamokuNenIkkatsu.M_ZaiKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "4"))
        ' Slots are moved from the highest down. Each Select runs before the slot below it is
        ' relabelled, so a row just moved from 3 to 4 is never picked up by a later query. In
        ' ascending order, a slot-0 row would be pushed all the way to 5.
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiKamokuNenIkkatsuData.M_ZaiKamokuNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "5"
        Next
        ' 資金区分 3から4へ
        dRow = dataTransfer.ZaiKamokuNenIkkatsu.M_ZaiKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "3"))
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiKamokuNenIkkatsuData.M_ZaiKamokuNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "4"
        Next
        ' 資金区分 2から3へ
        dRow = dataTransfer.ZaiKamokuNenIkkatsu.M_ZaiKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "2"))
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiKamokuNenIkkatsuData.M_ZaiKamokuNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "3"
        Next
        ' 資金区分 1から2へ
        dRow = dataTransfer.ZaiKamokuNenIkkatsu.M_ZaiKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "1"))
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiKamokuNenIkkatsuData.M_ZaiKamokuNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "2"
        Next
        ' 資金区分 0から1へ
        dRow = dataTransfer.ZaiKamokuNenIkkatsu.M_ZaiKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "0"))
        ' After this pass no row holds slot 0. On an empty table every loop simply runs zero
        ' times.
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiKamokuNenIkkatsuData.M_ZaiKamokuNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "1"
        Next

        ' The relabelled rows keep their Modified row state, because nothing here calls
        ' AcceptChanges.
        Return dataTransfer
    End Function

#End Region

#Region "補助（年度一括）データ振替"

    ''' <summary>
    ''' [補助残高データの更新]
    ''' </summary>
    ''' <param name="oldContext">旧年度コンテキスト</param>
    ''' <param name="dataGoekiZandaka">科目合計残高情報(資金繰り(総括)の目のみの場合)</param>
    ''' <param name="flgJigyonendoHantei">資金繰り表事業年度によるフラグ(True:事業年度、False:当年度)</param>
    ''' <param name="zure">旧年度と新年度での月のずれ</param>
    ''' <param name="dataTransfer">振替処理データセット</param>
    ''' <returns>振替処理データセット</returns>
    ''' <remarks></remarks>
    Private Function UpdateZaiHojoZandaka(ByVal oldContext As UserContextData, _
                                         ByVal dataGoekiZandaka As CZaiGokeiKamokuZandakaData, _
                                         ByVal flgJigyonendoHantei As Boolean, _
                                         ByVal zure As Integer, _
                                         ByVal dataTransfer As ZaiTransferLogicData) _
                                         As ZaiTransferLogicData
        ' Alias for the sub-account balance dataset inside dataTransfer. Edits through it land in
        ' the same tables that AcceptChanges is called on at the end.
        Dim dataZaiHojoZandaka As ZaiHojoZandakaData = dataTransfer.ZaiHojoZandaka
        Dim RowCount As Integer
        Dim dRow() As DataRow
        Dim filterExpression As String
        Dim logic As ZaiFw2ZandakaLogic
        Dim aryDataKamokuZandaka() As CZaiKamokuZandakaData
        Dim aryDataGokeiKamokuZandaka() As CZaiGokeiKamokuZandakaData
        ' Internal IDs of the carried-forward surplus account and of the current-period net total,
        ' both resolved against the old-year context. Together they single out the one row whose
        ' opening balance gets the total added.
        Dim intKurikoshiRiekiJoyokinNaibuID As Integer
        Dim intTokiJunsonekiNaibuID As Integer

        Dim zaiHojoZandakaRow As M_ZaiHojoZandakaRow
        Dim parentRow As M_ZaiHojoZandakaRow
        Dim dRowZero() As DataRow
        Dim zaiHojoZandakaZeroRow As M_ZaiHojoZandakaRow
        Dim dRowZero2() As DataRow


        ' False takes the plain relabel path used for the yearly tables and ignores oldContext,
        ' dataGoekiZandaka and zure. True keeps every KiKbn value and moves amounts between rows
        ' instead.
        If Not flgJigyonendoHantei Then
            ' 資金区分5の行を見つけて削除する。
            dRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(String.Format("KiKbn={0}", "5"))
            ' Removal comes before the relabels below for the same reason as in the yearly tables:
            ' slot 5 must be empty before slot 4 moves into it.
            For RowCount = 0 To dRow.Length - 1
                dataZaiHojoZandaka.M_ZaiHojoZandaka.RemoveM_ZaiHojoZandakaRow(DirectCast(dRow(RowCount), M_ZaiHojoZandakaRow))
            Next
            ' 資金区分4の行を見つけて資金区分5に変える。
            dRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(String.Format("KiKbn={0}", "4"))
            For RowCount = 0 To dRow.Length - 1
                DirectCast(dRow(RowCount), M_ZaiHojoZandakaRow).KiKbn = "5"
            Next
            ' 資金区分3の行を見つけて資金区分4に変える。
            dRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(String.Format("KiKbn={0}", "3"))
            For RowCount = 0 To dRow.Length - 1
                DirectCast(dRow(RowCount), M_ZaiHojoZandakaRow).KiKbn = "4"
            Next
            ' 資金区分2の行を見つけて資金区分3に変える。
            dRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(String.Format("KiKbn={0}", "2"))
            For RowCount = 0 To dRow.Length - 1
                DirectCast(dRow(RowCount), M_ZaiHojoZandakaRow).KiKbn = "3"
            Next
            ' 資金区分1の行を見つけて資金区分2に変える。
            dRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(String.Format("KiKbn={0}", "1"))
            For RowCount = 0 To dRow.Length - 1
                DirectCast(dRow(RowCount), M_ZaiHojoZandakaRow).KiKbn = "2"
            Next
            ' 資金区分0の行を見つけて資金区分1に変える。
            dRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(String.Format("KiKbn={0}", "0"))
            For RowCount = 0 To dRow.Length - 1
                DirectCast(dRow(RowCount), M_ZaiHojoZandakaRow).KiKbn = "1"
            Next
        Else
            '内部ID取得
            intKurikoshiRiekiJoyokinNaibuID = GetKamokuNaibuID(oldContext, "KurikoshiRiekiJoyokin")
            intTokiJunsonekiNaibuID = GetGokeiNaibuID(oldContext, "TokiJunsoneki")
            logic = New ZaiFw2ZandakaLogic

            '科目残高情報取得
            ReDim aryDataKamokuZandaka(5)
            ' ReDim(5) gives elements 0 to 5, so both arrays are indexed by KiKbn. A row's own
            ' slot, via CInt(KiKbn), later selects the balance data for that same slot.
            aryDataKamokuZandaka(5) = logic.GetHojoZandakaInfo(oldContext, 5, Nothing, Nothing, 0)
            aryDataKamokuZandaka(4) = logic.GetHojoZandakaInfo(oldContext, 4, Nothing, Nothing, 0)
            aryDataKamokuZandaka(3) = logic.GetHojoZandakaInfo(oldContext, 3, Nothing, Nothing, 0)
            aryDataKamokuZandaka(2) = logic.GetHojoZandakaInfo(oldContext, 2, Nothing, Nothing, 0)
            aryDataKamokuZandaka(1) = logic.GetHojoZandakaInfo(oldContext, 1, Nothing, Nothing, 0)
            aryDataKamokuZandaka(0) = logic.GetHojoZandakaInfo(oldContext, 0, Nothing, Nothing, 0)

            '合計科目残高情報取得
            ReDim aryDataGokeiKamokuZandaka(5)
            aryDataGokeiKamokuZandaka(5) = logic.GetGokeiKamokuZandakaInfo(oldContext, 5)
            aryDataGokeiKamokuZandaka(4) = logic.GetGokeiKamokuZandakaInfo(oldContext, 4)
            aryDataGokeiKamokuZandaka(3) = logic.GetGokeiKamokuZandakaInfo(oldContext, 3)
            aryDataGokeiKamokuZandaka(2) = logic.GetGokeiKamokuZandakaInfo(oldContext, 2)
            ' Slot 1 of the totals array is the caller's object rather than a fresh lookup. This
            ' is why it is later set to Nothing without Dispose.
            aryDataGokeiKamokuZandaka(1) = dataGoekiZandaka
            aryDataGokeiKamokuZandaka(0) = logic.GetGokeiKamokuZandakaInfo(oldContext, 0)

            logic = Nothing

            '↓補助残高の0以外を処理する
            dRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(String.Format("KiKbn<>{0}", "0"), "KamokuNaibuID,HojoNaibuID,KiKbn Desc")
            ' Rows are ordered by account, sub-account, then KiKbn descending, so within one key
            ' the higher slot is handled first. Its months are therefore already shifted before
            ' the next-lower slot writes its leading months into this row's tail. Rows added
            ' inside this loop are not in the snapshot.
            For Each child As DataRow In dRow

                ' Month 13 is folded into month 12 for debit and credit and for both the
                ' with-closing and without-closing columns. For example, 100 in month 12 plus 20
                ' in month 13 leaves 120 in month 12.
                DirectCast(child, M_ZaiHojoZandakaRow).KarikataHasseiGaku12KessanNashi += DirectCast(child, M_ZaiHojoZandakaRow).KarikataHasseiGaku13KessanNashi

                DirectCast(child, M_ZaiHojoZandakaRow).KashikataHasseiGaku12KessanNashi += DirectCast(child, M_ZaiHojoZandakaRow).KashikataHasseiGaku13KessanNashi

                DirectCast(child, M_ZaiHojoZandakaRow).KarikataHasseiGaku12 += DirectCast(child, M_ZaiHojoZandakaRow).KarikataHasseiGaku13

                DirectCast(child, M_ZaiHojoZandakaRow).KashikataHasseiGaku12 += DirectCast(child, M_ZaiHojoZandakaRow).KashikataHasseiGaku13

                ' KiKbn is compared as a string; with single-digit slots this means slots 2 to 5.
                ' Those slots get their month-13 columns cleared, while slot 1 keeps them.
                If DirectCast(child, M_ZaiHojoZandakaRow).KiKbn >= "2" Then
                    DirectCast(child, M_ZaiHojoZandakaRow).SetKarikataHasseiGaku13KessanNashiNull()
                    DirectCast(child, M_ZaiHojoZandakaRow).SetKashikataHasseiGaku13KessanNashiNull()
                    DirectCast(child, M_ZaiHojoZandakaRow).SetKarikataHasseiGaku13Null()
                    DirectCast(child, M_ZaiHojoZandakaRow).SetKashikataHasseiGaku13Null()
                End If

                '期首残高はもっているが決算ボタン押下前の状態であるためNullに設定
                DirectCast(child, M_ZaiHojoZandakaRow).SetKishuZandakaNull()

                ' Slot 5 has no higher slot to receive its leading months, so for it those months
                ' are simply overwritten by the shift below.
                If DirectCast(child, M_ZaiHojoZandakaRow).KiKbn <> "5" Then

                    ' Looks for the next-higher slot with the same account and sub-account. If
                    ' none exists, a row holding only the keys is added so the carried months have
                    ' a target.
                    filterExpression = String.Format("KiKbn='{0}' AND KamokuNaibuId={1} AND HojoNaibuID={2}", CInt(child("KiKbn")) + 1, child("KamokuNaibuID"), child("HojoNaibuID"))
                    dRowZero = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(filterExpression)
                    If dRowZero.Length = 0 Then
                        zaiHojoZandakaRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.NewM_ZaiHojoZandakaRow
                        '親しか作成しない。子は期末残高以外に必要な残高データが存在しないため
                        zaiHojoZandakaRow.JimushoID = DirectCast(child, M_ZaiHojoZandakaRow).JimushoID
                        zaiHojoZandakaRow.NaibuID = DirectCast(child, M_ZaiHojoZandakaRow).NaibuID
                        zaiHojoZandakaRow.KamokuNaibuID = DirectCast(child, M_ZaiHojoZandakaRow).KamokuNaibuID
                        zaiHojoZandakaRow.HojoNaibuID = DirectCast(child, M_ZaiHojoZandakaRow).HojoNaibuID
                        ' The new slot is the child's plus one, stored back as a string; for
                        ' example, "3" becomes "4".
                        zaiHojoZandakaRow.KiKbn = CStr(CInt(DirectCast(child, M_ZaiHojoZandakaRow).KiKbn) + 1)
                        dataZaiHojoZandaka.M_ZaiHojoZandaka.AddM_ZaiHojoZandakaRow(zaiHojoZandakaRow)
                    Else
                        zaiHojoZandakaRow = DirectCast(dRowZero(0), M_ZaiHojoZandakaRow)
                    End If

                    'ずらし処理
                    For i As Integer = 1 To zure
                        ' Copies this row's months 1 to zure into the next slot's last zure
                        ' months, before this row is itself shifted. With zure 3, months 1, 2 and
                        ' 3 land in months 10, 11 and 12. With zure 0 nothing is copied; with zure
                        ' 12 all twelve months move.
                        DirectCast(zaiHojoZandakaRow, DataRow).Item(String.Format("KarikataHasseiGaku{0}", 12 - zure + i)) = DirectCast(child, DataRow).Item(String.Format("KarikataHasseiGaku{0}", i))
                        DirectCast(zaiHojoZandakaRow, DataRow).Item(String.Format("KashikataHasseiGaku{0}", 12 - zure + i)) = DirectCast(child, DataRow).Item(String.Format("KashikataHasseiGaku{0}", i))
                        DirectCast(zaiHojoZandakaRow, DataRow).Item(String.Format("KarikataHasseiGaku{0}KessanNashi", 12 - zure + i)) = DirectCast(child, DataRow).Item(String.Format("KarikataHasseiGaku{0}KessanNashi", i))
                        DirectCast(zaiHojoZandakaRow, DataRow).Item(String.Format("KashikataHasseiGaku{0}KessanNashi", 12 - zure + i)) = DirectCast(child, DataRow).Item(String.Format("KashikataHasseiGaku{0}KessanNashi", i))
                    Next
                End If
                ' Slides the row's own months earlier by zure. With zure 3, month 1 takes month 4
                ' and month 9 takes month 12. Ascending i is required because each read comes from
                ' a later month that has not yet been overwritten. Months 13-zure to 12 keep their
                ' old values until they are cleared or refilled below.
                For i As Integer = 1 To 12 - zure
                    DirectCast(child, DataRow).Item(String.Format("KarikataHasseiGaku{0}", i)) = DirectCast(child, DataRow).Item(String.Format("KarikataHasseiGaku{0}", i + zure))
                    DirectCast(child, DataRow).Item(String.Format("KashikataHasseiGaku{0}", i)) = DirectCast(child, DataRow).Item(String.Format("KashikataHasseiGaku{0}", i + zure))
                    DirectCast(child, DataRow).Item(String.Format("KarikataHasseiGaku{0}KessanNashi", i)) = DirectCast(child, DataRow).Item(String.Format("KarikataHasseiGaku{0}KessanNashi", i + zure))
                    DirectCast(child, DataRow).Item(String.Format("KashikataHasseiGaku{0}KessanNashi", i)) = DirectCast(child, DataRow).Item(String.Format("KashikataHasseiGaku{0}KessanNashi", i + zure))
                Next

                If DirectCast(child, M_ZaiHojoZandakaRow).KiKbn >= "2" Then

                    ' Checks for the slot one below this row's key. If none exists, nothing will
                    ' refill this row's last zure months, so they become DBNull (months 10 to 12
                    ' when zure is 3). If one exists, it comes later in this loop and overwrites
                    ' them.
                    filterExpression = String.Format("KamokuNaibuID={0} AND HojoNaibuID={1} AND KiKbn='{2}'", DirectCast(child, M_ZaiHojoZandakaRow).KamokuNaibuID, DirectCast(child, M_ZaiHojoZandakaRow).HojoNaibuID, CInt(DirectCast(child, M_ZaiHojoZandakaRow).KiKbn) - 1)
                    dRowZero2 = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(filterExpression)
                    If (dRowZero2.Length = 0) Then
                        For i As Integer = 13 - zure To 12
                            DirectCast(child, DataRow).Item(String.Format("KarikataHasseiGaku{0}", i)) = DBNull.Value
                            DirectCast(child, DataRow).Item(String.Format("KashikataHasseiGaku{0}", i)) = DBNull.Value
                            DirectCast(child, DataRow).Item(String.Format("KarikataHasseiGaku{0}KessanNashi", i)) = DBNull.Value
                            DirectCast(child, DataRow).Item(String.Format("KashikataHasseiGaku{0}KessanNashi", i)) = DBNull.Value
                        Next
                    End If
                End If

                ' Opening balances are recomputed only for accounts whose BS/PL class is "B"; all
                ' other rows keep the null set just above. Each lookup uses the array slot equal
                ' to this row's KiKbn, plus the month offset zure.
                If GetBSPLKbn(dataTransfer.ZaiKanjoKamoku, DirectCast(child, M_ZaiHojoZandakaRow).KamokuNaibuID) = "B" Then
                    '前期繰越金の場合、「当期純剰余金」を「前期繰越金」に加算する
                    If DirectCast(child, M_ZaiHojoZandakaRow).KamokuNaibuID = intKurikoshiRiekiJoyokinNaibuID AndAlso DirectCast(child, M_ZaiHojoZandakaRow).HojoNaibuID = 0 Then
                        ' The surplus account's main row (HojoNaibuID 0) gets its own looked-up
                        ' balance plus the net total from the totals data, each passed through
                        ' NullReplace.NDec before adding. For example, 500 plus 80 gives 580.
                        DirectCast(child, M_ZaiHojoZandakaRow).KishuZandaka = _
                            NullReplace.NDec(GetZandaka(aryDataKamokuZandaka(CInt(DirectCast(child, M_ZaiHojoZandakaRow).KiKbn)), intKurikoshiRiekiJoyokinNaibuID, 0, zure)) + _
                            NullReplace.NDec(GetZandaka(aryDataGokeiKamokuZandaka(CInt(DirectCast(child, M_ZaiHojoZandakaRow).KiKbn)), intTokiJunsonekiNaibuID, zure))
                    Else
                        ' Every other balance-sheet row takes the looked-up balance for its own
                        ' account and sub-account, written through NKishuZandaka.
                        DirectCast(child, M_ZaiHojoZandakaRow).NKishuZandaka = _
                                GetZandaka(aryDataKamokuZandaka(CInt(DirectCast(child, M_ZaiHojoZandakaRow).KiKbn)), DirectCast(child, M_ZaiHojoZandakaRow).KamokuNaibuID, DirectCast(child, M_ZaiHojoZandakaRow).HojoNaibuID, zure)
                    End If
                End If
            Next
            '↑ここまで補助残高テーブルの0以外

            '↓ここから補助残高テーブルの0
            'zaiHojoZandakaを0だけレコード取得
            dRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(String.Format("KiKbn={0}", "0"), "KamokuNaibuID")
            ' Second pass: each slot-0 row hands its data to slot 1 of the same key. The first
            ' pass only creates slots 2 to 5, so a missing slot-1 row is added here with just its
            ' keys.
            For Each parent As DataRow In dRow
                parentRow = DirectCast(parent, M_ZaiHojoZandakaRow)
                dRowZero = dataZaiHojoZandaka.M_ZaiHojoZandaka.Select(String.Format("KiKbn={0} AND KamokuNaibuID={1} AND HojoNaibuID={2}", "1", parentRow.KamokuNaibuID, parentRow.HojoNaibuID))
                'selfなしならZeroを作る
                If dRowZero.Length = 0 Then
                    zaiHojoZandakaZeroRow = dataZaiHojoZandaka.M_ZaiHojoZandaka.NewM_ZaiHojoZandakaRow
                    'Zeroを作る
                    zaiHojoZandakaZeroRow.JimushoID = parentRow.JimushoID
                    zaiHojoZandakaZeroRow.NaibuID = parentRow.NaibuID
                    zaiHojoZandakaZeroRow.KamokuNaibuID = parentRow.KamokuNaibuID
                    zaiHojoZandakaZeroRow.HojoNaibuID = parentRow.HojoNaibuID
                    zaiHojoZandakaZeroRow.KiKbn = "1"
                    dataZaiHojoZandaka.M_ZaiHojoZandaka.AddM_ZaiHojoZandakaRow(zaiHojoZandakaZeroRow)
                Else
                    zaiHojoZandakaZeroRow = DirectCast(dRowZero(0), M_ZaiHojoZandakaRow)
                End If
                ' The opening balance and months 1 to 13 of all four amount columns are copied
                ' as-is. This overwrites whatever the first pass left in an existing slot-1 row,
                ' including the months it carried up into slot 2's tail.
                zaiHojoZandakaZeroRow.NKishuZandaka = parentRow.NKishuZandaka
                For i As Integer = 1 To 13
                    zaiHojoZandakaZeroRow.Item(String.Format("KarikataHasseiGaku{0}", i)) = parentRow.Item(String.Format("KarikataHasseiGaku{0}", i))
                    zaiHojoZandakaZeroRow.Item(String.Format("KashikataHasseiGaku{0}", i)) = parentRow.Item(String.Format("KashikataHasseiGaku{0}", i))
                    zaiHojoZandakaZeroRow.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", i)) = parentRow.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", i))
                    zaiHojoZandakaZeroRow.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", i)) = parentRow.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", i))
                Next
                '0upを初期化
                parentRow.NKishuZandaka = DBNull.Value
                ' The slot-0 row is kept but emptied: its opening balance and all 13 months of
                ' every amount column become DBNull.
                For i As Integer = 1 To 13
                    parentRow.Item(String.Format("KarikataHasseiGaku{0}", i)) = DBNull.Value
                    parentRow.Item(String.Format("KashikataHasseiGaku{0}", i)) = DBNull.Value
                    parentRow.Item(String.Format("KarikataHasseiGaku{0}KessanNashi", i)) = DBNull.Value
                    parentRow.Item(String.Format("KashikataHasseiGaku{0}KessanNashi", i)) = DBNull.Value
                Next
            Next
            ' Every lookup result fetched above is disposed here. Slot 1 of the totals array is
            ' only cleared further down, because it belongs to the caller.
            aryDataKamokuZandaka(5).Dispose()
            aryDataKamokuZandaka(5) = Nothing

            aryDataKamokuZandaka(4).Dispose()
            aryDataKamokuZandaka(4) = Nothing
            aryDataKamokuZandaka(3).Dispose()
            aryDataKamokuZandaka(3) = Nothing
            aryDataKamokuZandaka(2).Dispose()
            aryDataKamokuZandaka(2) = Nothing
            aryDataKamokuZandaka(1).Dispose()
            aryDataKamokuZandaka(1) = Nothing
            aryDataKamokuZandaka(0).Dispose()
            aryDataKamokuZandaka(0) = Nothing

            aryDataGokeiKamokuZandaka(5).Dispose()
            aryDataGokeiKamokuZandaka(5) = Nothing
            aryDataGokeiKamokuZandaka(4).Dispose()
            aryDataGokeiKamokuZandaka(4) = Nothing
            aryDataGokeiKamokuZandaka(3).Dispose()
            aryDataGokeiKamokuZandaka(3) = Nothing
            aryDataGokeiKamokuZandaka(2).Dispose()
            aryDataGokeiKamokuZandaka(2) = Nothing
            aryDataGokeiKamokuZandaka(0).Dispose()
            aryDataGokeiKamokuZandaka(0) = Nothing
            aryDataGokeiKamokuZandaka(1) = Nothing

        End If
        ' Runs on both paths. Every added or modified row in the balance dataset becomes
        ' Unchanged, so later code cannot tell these edits apart from loaded data by RowState.
        dataTransfer.ZaiHojoZandaka.AcceptChanges()
        Return dataTransfer

    End Function

    ''' <summary>
    ''' [補助（年度一括）データの更新]
    ''' </summary>
    ''' <param name="dataTransfer"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function UpdateZaiHojoNenIkkatsu(ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData

        Dim RowCount As Integer
        Dim nenIkkatsuRow As M_ZaiHojoNenIkkatsuRow
        Dim dRow() As DataRow

        ' 資金区分 5
        dRow = dataTransfer.ZaiHojoNenIkkatsu.M_ZaiHojoNenIkkatsu.Select(String.Format("KiKbn = {0}", "5"))
        ' Same relabel as the account-level yearly table: slot 5 is removed first, then slots move
        ' 4 to 5 down through 0 to 1, highest first so no row moves twice.
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiHojoNenIkkatsuData.M_ZaiHojoNenIkkatsuRow)
            dataTransfer.ZaiHojoNenIkkatsu.M_ZaiHojoNenIkkatsu.RemoveM_ZaiHojoNenIkkatsuRow(nenIkkatsuRow)
        Next
        ' 資金区分 4から5へ
        dRow = dataTransfer.ZaiHojoNenIkkatsu.M_ZaiHojoNenIkkatsu.Select(String.Format("KiKbn = {0}", "4"))
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiHojoNenIkkatsuData.M_ZaiHojoNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "5"
        Next
        ' 資金区分 3から4へ
        dRow = dataTransfer.ZaiHojoNenIkkatsu.M_ZaiHojoNenIkkatsu.Select(String.Format("KiKbn = {0}", "3"))
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiHojoNenIkkatsuData.M_ZaiHojoNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "4"
        Next
        ' 資金区分 2から3へ
        dRow = dataTransfer.ZaiHojoNenIkkatsu.M_ZaiHojoNenIkkatsu.Select(String.Format("KiKbn = {0}", "2"))
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiHojoNenIkkatsuData.M_ZaiHojoNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "3"
        Next
        ' 資金区分 1から2へ
        dRow = dataTransfer.ZaiHojoNenIkkatsu.M_ZaiHojoNenIkkatsu.Select(String.Format("KiKbn = {0}", "1"))
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiHojoNenIkkatsuData.M_ZaiHojoNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "2"
        Next
        ' 資金区分 0から1へ
        dRow = dataTransfer.ZaiHojoNenIkkatsu.M_ZaiHojoNenIkkatsu.Select(String.Format("KiKbn = {0}", "0"))
        For RowCount = 0 To dRow.Length - 1
            nenIkkatsuRow = DirectCast(dRow(RowCount), ZaiHojoNenIkkatsuData.M_ZaiHojoNenIkkatsuRow)
            nenIkkatsuRow.KiKbn = "1"
        Next
        ' No AcceptChanges is called here, unlike the balance table, so the relabelled rows stay
        ' Modified for whatever saves them.
        Return dataTransfer
    End Function

#End Region
#End Region


End Class
