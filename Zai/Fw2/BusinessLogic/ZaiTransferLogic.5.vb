' Rolls the working financial data in a ZaiTransferLogicData forward by one period, by editing the
' typed tables it holds in place and returning the same container. Each table's rows carry a
' period code KiKbn, and the basic move is always the same: the oldest code is dropped and each
' remaining code moves up by one, 0 becoming 1. For the two tables that hold monthly amounts,
' passing flgJigyonendoHantei as True also slides the month columns forward by zure months. The
' months pushed off the front of a row are carried into the tail of the row one code higher for
' the same key. Each method touches only its own table and shares nothing with the others except
' the container passed in.
Imports Jalnorex.Ixvorio.Framework.DataAccess.Framework2005Database
Imports Jalnorex.Ixvorio.Framework.BusinessLogic


Partial Public Class ZaiTransferLogic
    Inherits BusinessLogicBase


#Region "データ更新"

    ''' <summary>
    ''' 財務：財政移行（財政・資金）
    ''' </summary>
    Private Function UpdateZaiYosan(ByVal dataTransfer As Zai.Fw2.Data.ZaiTransferLogicData) As Zai.Fw2.Data.ZaiTransferLogicData

        ' Only codes 0 and 1 are touched: rows coded 1 are dropped and rows coded 0 take their
        ' place, while rows with any other code are left as they are.
        With dataTransfer.ZaiYosan

            Dim Rows As DataRow()
            Dim i As Integer

            '仮貸借区分＝財政（1）を、削除する
            Rows = .M_ZaiYosan.Select(String.Format("KiKbn={0}", "1"))
            ' The removal must come before the recoding below; in the other order the rows just
            ' recoded from 0 to 1 would match this filter and be deleted too. Rows is a snapshot
            ' array, so removing table rows while looping over it skips nothing.
            For i = 0 To Rows.Length - 1
                .M_ZaiYosan.RemoveM_ZaiYosanRow(CType(Rows(i), Zai.Fw.Data.ZaiYosanData.M_ZaiYosanRow))
            Next

            '仮貸借区分＝資金（0）を、仮貸借区分＝財政（1）に置き換える
            Rows = .M_ZaiYosan.Select(String.Format("KiKbn={0}", "0"))
            For i = 0 To Rows.Length - 1
                CType(Rows(i), Zai.Fw.Data.ZaiYosanData.M_ZaiYosanRow).KiKbn = "1"
            Next

            'フラッグ初期化
            dataTransfer.ZaiYosan.AcceptChanges()

        End With

        ' AcceptChanges has already committed the removals and recodes, so the rows come back
        ' marked Unchanged in the same container the caller passed in.
        Return dataTransfer

    End Function

    ''' <summary>
    ''' 財務：勘定科目別残高
    ''' </summary>
    Private Function UpdateZaiBumonKamokuZandaka(ByVal flgJigyonendoHantei As Boolean, ByVal zure As Integer, ByVal dataTransfer As Zai.Fw2.Data.ZaiTransferLogicData) As Zai.Fw2.Data.ZaiTransferLogicData

        ' With flgJigyonendoHantei False only the codes roll: 3 is removed, then 2→3, 1→2, 0→1.
        ' With True the monthly amounts also slide by zure months per department and account. The
        ' code-1 rows are removed after their first months are carried into the code-2 row, and
        ' the code-0 rows then become code 1.
        With dataTransfer.ZaiBumonKamokuZandaka

            Dim Rows As DataRow()
            Dim newRow As Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow
            Dim oldRows As DataRow()
            Dim strFilter As String
            Dim oldRow As Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow
            Dim sameRows As DataRow()
            Dim sameRow As Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow
            Dim i, j As Integer

            If flgJigyonendoHantei = False Then

                '「記区分」=「3」のレコードを削除
                Rows = .M_ZaiBumonKamokuZandaka.Select(String.Format("KiKbn={0}", "3"))
                ' The passes run from the highest code down so that each row moves exactly once;
                ' running 0→1 before 1→2 would push the same rows on to 2 and then 3.
                For i = 0 To Rows.Length - 1
                    .M_ZaiBumonKamokuZandaka.RemoveM_ZaiBumonKamokuZandakaRow(CType(Rows(i), Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow))
                Next

                '「記区分」=「2」のレコードを変更「記区分」=「3」
                Rows = .M_ZaiBumonKamokuZandaka.Select(String.Format("KiKbn={0}", "2"))
                For i = 0 To Rows.Length - 1
                    CType(Rows(i), Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow).KiKbn = "3"
                Next

                '「記区分」=「1」のレコードを変更「記区分」=「2」
                Rows = .M_ZaiBumonKamokuZandaka.Select(String.Format("KiKbn={0}", "1"))
                For i = 0 To Rows.Length - 1
                    CType(Rows(i), Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow).KiKbn = "2"
                Next

                '「記区分」=「0」のレコードを変更「記区分」=「1」
                Rows = .M_ZaiBumonKamokuZandaka.Select(String.Format("KiKbn={0}", "0"))
                For i = 0 To Rows.Length - 1
                    CType(Rows(i), Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow).KiKbn = "1"
                Next

            Else

                '「記区分」<>「0」のレコードを処理
                Rows = .M_ZaiBumonKamokuZandaka.Select(String.Format("KiKbn<>{0}", "0"), "BumonNaibuID,KamokuNaibuID,KiKbn Desc")
                ' Rows are sorted by key and then code descending, so for each department/account
                ' pair the code-3 row is handled before 2, and 2 before 1. This lets a row be
                ' shifted before the lower-coded row writes into its tail; the other way round,
                ' the shift would drag the copied values forward. Rows added inside this loop are
                ' not in the snapshot and are not visited.
                For Each row As DataRow In Rows
                    oldRow = CType(row, Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow)

                    '新残高区分「12」にに加算してたレコードを「記区分」によって、それぞれ「12」、「13」の項目に分割する
                    With oldRow
                        ' Column 13 is folded into column 12 for every visited row; rows coded 2
                        ' and 3 then have their 13 columns set to null, while a code-1 row keeps
                        ' its 13 values.
                        .KarikataHasseiGaku12KessanNashi += .KarikataHasseiGaku13KessanNashi
                        .KashikataHasseiGaku12KessanNashi += .KashikataHasseiGaku13KessanNashi
                        .KarikataHasseiGaku12 += .KarikataHasseiGaku13
                        .KashikataHasseiGaku12 += .KashikataHasseiGaku13

                        ' KiKbn is compared as a string, which agrees with numeric order for the
                        ' single-digit codes 0 to 3 handled here.
                        If "2" <= .KiKbn Then
                            .SetKarikataHasseiGaku13KessanNashiNull()
                            .SetKashikataHasseiGaku13KessanNashiNull()
                            .SetKarikataHasseiGaku13Null()
                            .SetKashikataHasseiGaku13Null()
                        End If
                    End With

                    '「記区分」=「3」を除く
                    If "3" <> oldRow.KiKbn Then
                        '「記区分」<>「3」の場合、全てのレコードが対処：
                        '   移行済みの場合、何もすることがない
                        '   移行してない場合、次の年度のレコードが存在であれば、それを参照、
                        '   今の場合、新しいレコードを生成してください。
                        strFilter = String.Format("BumonNaibuID={0} AND KamokuNaibuId={1} AND KiKbn='{2}'", oldRow.BumonNaibuID, oldRow.KamokuNaibuID, CInt(oldRow.KiKbn) + 1)
                        ' Looks for the row one code higher with the same department and account;
                        ' CInt turns the text code into a number, so a row coded '1' looks for
                        ' code 2.
                        sameRows = .M_ZaiBumonKamokuZandaka.Select(strFilter)
                        If 0 = sameRows.Length Then
                            ' When no such row exists, a new one is added with only the key fields
                            ' and the next code set; the copy below fills its tail months.
                            newRow = .M_ZaiBumonKamokuZandaka.NewM_ZaiBumonKamokuZandakaRow()
                            newRow.JimushoID = oldRow.JimushoID
                            newRow.NaibuID = oldRow.NaibuID
                            newRow.BumonNaibuID = oldRow.BumonNaibuID
                            newRow.KamokuNaibuID = oldRow.KamokuNaibuID
                            newRow.KiKbn = CStr(CInt(oldRow.KiKbn) + 1)
                            .M_ZaiBumonKamokuZandaka.AddM_ZaiBumonKamokuZandakaRow(newRow)
                        Else
                            ' If several rows match, only the first one receives the carried
                            ' months.
                            newRow = CType(sameRows(0), Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow)
                        End If

                        ' Copies this row's months 1..zure into months 13-zure..12 of the
                        ' higher-coded row, before the shift below overwrites them. With zure=3,
                        ' months 1, 2 and 3 land in 10, 11 and 12. With zure=0 nothing is copied,
                        ' and a zure between 0 and 12 keeps the column numbers it builds within
                        ' 1..12.
                        For j = 1 To zure
                            newRow(String.Format("KarikataHasseiGaku{0}", 12 - zure + j)) = oldRow(String.Format("KarikataHasseiGaku{0}", j))
                            newRow(String.Format("KashikataHasseiGaku{0}", 12 - zure + j)) = oldRow(String.Format("KashikataHasseiGaku{0}", j))
                            newRow(String.Format("KarikataHasseiGaku{0}KessanNashi", 12 - zure + j)) = oldRow(String.Format("KarikataHasseiGaku{0}KessanNashi", j))
                            newRow(String.Format("KashikataHasseiGaku{0}KessanNashi", 12 - zure + j)) = oldRow(String.Format("KashikataHasseiGaku{0}KessanNashi", j))
                        Next
                    End If

                    'すべてのレコードの延期金額をシフトする
                    '以下各行のレコードを前の月に前つめする。
                    For j = 1 To 12 - zure
                        ' Slides the months forward in place, so month j takes month j+zure. With
                        ' zure=3, month 1 takes month 4 and month 9 takes month 12. Months 10..12
                        ' still hold their old values until a lower-coded row writes into them or
                        ' the null step below clears them. Because j ascends, each source month is
                        ' read before it is overwritten.
                        oldRow(String.Format("KarikataHasseiGaku{0}", j)) = oldRow(String.Format("KarikataHasseiGaku{0}", j + zure))
                        oldRow(String.Format("KashikataHasseiGaku{0}", j)) = oldRow(String.Format("KashikataHasseiGaku{0}", j + zure))
                        oldRow(String.Format("KarikataHasseiGaku{0}KessanNashi", j)) = oldRow(String.Format("KarikataHasseiGaku{0}KessanNashi", j + zure))
                        oldRow(String.Format("KashikataHasseiGaku{0}KessanNashi", j)) = oldRow(String.Format("KashikataHasseiGaku{0}KessanNashi", j + zure))
                    Next

                    '確定額or暫定額がない場合、NULLを設定
                    If "2" <= oldRow.KiKbn Then
                        ' If no row one code lower exists for this key, nothing will fill the tail
                        ' months 13-zure..12, so they are nulled rather than keeping the stale
                        ' values left by the shift. The Select searches the whole table, so the
                        ' check does not depend on the processing order.
                        strFilter = String.Format("BumonNaibuID={0} AND KamokuNaibuID={1} AND KiKbn='{2}'", oldRow("BumonNaibuID"), oldRow("KamokuNaibuID"), CInt(oldRow.KiKbn) - 1)
                        If 0 = .M_ZaiBumonKamokuZandaka.Select(strFilter).Length Then
                            For j = 13 - zure To 12
                                oldRow(String.Format("KarikataHasseiGaku{0}", j)) = DBNull.Value
                                oldRow(String.Format("KashikataHasseiGaku{0}", j)) = DBNull.Value
                                oldRow(String.Format("KarikataHasseiGaku{0}KessanNashi", j)) = DBNull.Value
                                oldRow(String.Format("KashikataHasseiGaku{0}KessanNashi", j)) = DBNull.Value
                            Next
                        End If
                    End If

                    ' A code-1 row is dropped only after its first months have been carried into
                    ' the code-2 row. Removing it is fine here because the loop walks the snapshot
                    ' array, not the table's Rows.
                    If oldRow.KiKbn = "1" Then
                        .M_ZaiBumonKamokuZandaka.RemoveM_ZaiBumonKamokuZandakaRow(oldRow)
                    End If
                Next

                '「記区分」=「0」のレコードを変更「記区分」=「1」
                oldRows = .M_ZaiBumonKamokuZandaka.Select(String.Format("KiKbn={0}", "0"), "BumonNaibuID,KamokuNaibuID")
                ' This runs after the loop because code-0 rows were excluded above. They take the
                ' place of the removed code-1 rows without being shifted or carried.
                For Each row As DataRow In oldRows
                    sameRow = CType(row, Zai.Fw.Data.ZaiBumonKamokuZandakaData.M_ZaiBumonKamokuZandakaRow)
                    sameRow.KiKbn = "1"
                Next
            End If
            'フラッグ初期化
            dataTransfer.ZaiBumonKamokuZandaka.AcceptChanges()

        End With

        ' AcceptChanges ran in both modes, so every row comes back marked Unchanged.
        Return dataTransfer

    End Function

    ''' <summary>
    ''' 財務：部門配賦発生
    ''' </summary>
    Private Function UpdateZaiBumonHaifuHassei(ByVal flgJigyonendoHantei As Boolean, ByVal zure As Integer, ByVal dataTransfer As Zai.Fw2.Data.ZaiTransferLogicData) As Zai.Fw2.Data.ZaiTransferLogicData

        ' This is the same rollover as the balance table, keyed also by KyotsuhiBumonNaibuID, with
        ' one amount per month plus its KessanNashi twin. In True mode it differs in two ways:
        ' code-1 rows are kept rather than removed, and code-0 rows are copied into the code-1 row
        ' instead of being recoded.
        With dataTransfer.ZaiBumonHaifuHassei

            Dim Rows As DataRow()
            Dim newRow As Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow
            Dim oldRows As DataRow()
            Dim strFilter As String
            Dim oldRow As Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow
            Dim sameRows As DataRow()
            Dim sameRows2 As DataRow()
            Dim sameRow As Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow
            Dim sameRow2 As Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow
            Dim i, j As Integer

            If flgJigyonendoHantei = False Then

                '「記区分」=「3」のレコードを削除
                Rows = .M_ZaiBumonHaifuHassei.Select(String.Format("KiKbn={0}", "3"))
                ' Highest code first, so that no row is recoded twice.
                For i = 0 To Rows.Length - 1
                    .M_ZaiBumonHaifuHassei.RemoveM_ZaiBumonHaifuHasseiRow(CType(Rows(i), Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow))
                Next

                '「記区分」=「2」のレコードを変更「記区分」=「3」
                Rows = .M_ZaiBumonHaifuHassei.Select(String.Format("KiKbn={0}", "2"))
                For i = 0 To Rows.Length - 1
                    CType(Rows(i), Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow).KiKbn = "3"
                Next

                '「記区分」=「1」のレコードを変更「記区分」=「2」
                Rows = .M_ZaiBumonHaifuHassei.Select(String.Format("KiKbn={0}", "1"))
                For i = 0 To Rows.Length - 1
                    CType(Rows(i), Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow).KiKbn = "2"
                Next

                '「記区分」=「0」のレコードを変更「記区分」=「1」
                Rows = .M_ZaiBumonHaifuHassei.Select(String.Format("KiKbn={0}", "0"))
                For i = 0 To Rows.Length - 1
                    CType(Rows(i), Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow).KiKbn = "1"
                Next

            Else

                '「記区分」<>「0」のレコードを処理
                Rows = .M_ZaiBumonHaifuHassei.Select(String.Format("KiKbn<>{0}", "0"), "KyotsuhiBumonNaibuID,BumonNaibuID, KamokuNaibuID, KiKbn Desc")
                ' The key order puts KyotsuhiBumonNaibuID first, then the code descending, so each
                ' key's higher-coded row is shifted before the next lower row writes into its
                ' tail.
                For Each row As DataRow In Rows
                    oldRow = CType(row, Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow)

                    '新残高区分「12」にに加算してたレコードを「記区分」によって、それぞれ「12」、「13」の項目に分割する
                    With oldRow
                        ' Month 13 is added into month 12. Codes 2 and 3 then lose their month-13
                        ' values, while code 1 keeps them until the code-0 copy below overwrites
                        ' all thirteen months.
                        .HaifuHasseiGaku12KessanNashi = .HaifuHasseiGaku12KessanNashi + .HaifuHasseiGaku13KessanNashi
                        .HaifuHasseiGaku12 = .HaifuHasseiGaku12 + .HaifuHasseiGaku13
                        If "2" <= .KiKbn Then
                            .SetHaifuHasseiGaku13KessanNashiNull()
                            .SetHaifuHasseiGaku13Null()
                        End If
                    End With

                    '「記区分」=「3」を除く
                    If "3" <> oldRow.KiKbn Then

                        '「記区分」<>「3」の場合、全てのレコードが対処：
                        '   移行済みの場合、何もすることがない
                        '   移行してない場合、次の年度のレコードが存在であれば、それを参照、
                        '   今の場合、新しいレコードを生成してください。
                        strFilter = String.Format("KyotsuhiBumonNaibuID = {0} AND BumonNaibuID={1} AND KamokuNaibuId={2} AND KiKbn='{3}'", oldRow.KyotsuhiBumonNaibuID, oldRow.BumonNaibuID, oldRow.KamokuNaibuID, CInt(oldRow.KiKbn) + 1)
                        ' Matches on all three key IDs plus the next code; if no row is found, one
                        ' is added carrying just those keys and that code.
                        sameRows = .M_ZaiBumonHaifuHassei.Select(strFilter)
                        If 0 = sameRows.Length Then
                            newRow = .M_ZaiBumonHaifuHassei.NewM_ZaiBumonHaifuHasseiRow()
                            newRow.JimushoID = oldRow.JimushoID
                            newRow.NaibuID = oldRow.NaibuID
                            newRow.KyotsuhiBumonNaibuID = oldRow.KyotsuhiBumonNaibuID
                            newRow.BumonNaibuID = oldRow.BumonNaibuID
                            newRow.KamokuNaibuID = oldRow.KamokuNaibuID
                            newRow.KiKbn = CStr(CInt(oldRow.KiKbn) + 1)
                            .M_ZaiBumonHaifuHassei.AddM_ZaiBumonHaifuHasseiRow(newRow)
                        Else
                            newRow = CType(sameRows(0), Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow)
                        End If

                        ' Carries months 1..zure into 13-zure..12 of the higher-coded row before
                        ' the shift overwrites them; with zure=2, months 1 and 2 go to 11 and 12.
                        For j = 1 To zure
                            newRow(String.Format("HaifuHasseiGaku{0}", 12 - zure + j)) = oldRow(String.Format("HaifuHasseiGaku{0}", j))
                            newRow(String.Format("HaifuHasseiGaku{0}KessanNashi", 12 - zure + j)) = oldRow(String.Format("HaifuHasseiGaku{0}KessanNashi", j))

                        Next

                    End If

                    'すべてのレコードの延期金額をシフトする
                    '以下各行のレコードを前の月に前つめする。
                    For j = 1 To 12 - zure
                        ' Month j takes month j+zure; the tail months keep their old values until
                        ' the next lower-coded row fills them or they are nulled below.
                        oldRow(String.Format("HaifuHasseiGaku{0}", j)) = oldRow(String.Format("HaifuHasseiGaku{0}", j + zure))
                        oldRow(String.Format("HaifuHasseiGaku{0}KessanNashi", j)) = oldRow(String.Format("HaifuHasseiGaku{0}KessanNashi", j + zure))
                    Next

                    '確定額or暫定額がない場合、NULLを設定
                    If "2" <= oldRow.KiKbn Then
                        strFilter = String.Format("KyotsuhiBumonNaibuID={0} AND BumonNaibuID={1} AND KamokuNaibuID={2} AND KiKbn='{3}'", oldRow("KyotsuhiBumonNaibuID"), oldRow("BumonNaibuID"), oldRow("KamokuNaibuID"), CInt(oldRow.KiKbn) - 1)
                        ' The tail is nulled only when no lower-coded row exists to fill it.
                        If 0 = .M_ZaiBumonHaifuHassei.Select(strFilter).Length Then
                            For j = 13 - zure To 12
                                oldRow(String.Format("HaifuHasseiGaku{0}", j)) = DBNull.Value
                                oldRow(String.Format("HaifuHasseiGaku{0}KessanNashi", j)) = DBNull.Value
                            Next
                        End If
                    End If
                Next

                '「記区分」=「0」のレコードを変更「記区分」=「1」
                oldRows = .M_ZaiBumonHaifuHassei.Select(String.Format("KiKbn={0}", "0"), "KyotsuhiBumonNaibuID,BumonNaibuID, KamokuNaibuID")
                ' After the loop, each code-0 row's amounts move into the code-1 row with the same
                ' key. That code-1 row is the one just shifted above, so its shifted months and
                ' any kept month 13 are overwritten in full. If no such row exists, one is
                ' created.
                For Each row As DataRow In oldRows
                    sameRow = CType(row, Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow)

                    sameRows2 = .M_ZaiBumonHaifuHassei.Select(String.Format("KiKbn={0} AND KamokuNaibuID={1} AND BumonNaibuID={2} AND KyotsuhiBumonNaibuID={3}", "1", sameRow.KamokuNaibuID, sameRow.BumonNaibuID, sameRow.KyotsuhiBumonNaibuID))
                    If 0 = sameRows2.Length Then
                        sameRow2 = .M_ZaiBumonHaifuHassei.NewM_ZaiBumonHaifuHasseiRow()
                        sameRow2.JimushoID = sameRow.JimushoID
                        sameRow2.NaibuID = sameRow.NaibuID
                        sameRow2.KyotsuhiBumonNaibuID = sameRow.KyotsuhiBumonNaibuID
                        sameRow2.BumonNaibuID = sameRow.BumonNaibuID
                        sameRow2.KamokuNaibuID = sameRow.KamokuNaibuID
                        sameRow2.KiKbn = "1"
                        .M_ZaiBumonHaifuHassei.AddM_ZaiBumonHaifuHasseiRow(sameRow2)
                    Else
                        sameRow2 = CType(sameRows2(0), Zai.Fw.Data.ZaiBumonHaifuHasseiData.M_ZaiBumonHaifuHasseiRow)
                    End If

                    ' All thirteen months are copied here, including month 13, unlike the shifts
                    ' above, which cover only months 1..12.
                    For j = 1 To 13
                        sameRow2(String.Format("HaifuHasseiGaku{0}", j)) = sameRow(String.Format("HaifuHasseiGaku{0}", j))
                        sameRow2(String.Format("HaifuHasseiGaku{0}KessanNashi", j)) = sameRow(String.Format("HaifuHasseiGaku{0}KessanNashi", j))
                    Next

                    ' The code-0 row stays, still coded 0, with every amount set to null. So each
                    ' key that had a code-0 row ends with an empty code-0 row and its former
                    ' amounts under code 1.
                    For j = 1 To 13
                        sameRow(String.Format("HaifuHasseiGaku{0}", j)) = DBNull.Value
                        sameRow(String.Format("HaifuHasseiGaku{0}KessanNashi", j)) = DBNull.Value
                    Next
                Next
            End If
            'フラッグ初期化
            dataTransfer.ZaiBumonHaifuHassei.AcceptChanges()

        End With

        Return dataTransfer

    End Function

    ''' <summary>
    ''' 財務：勘定科目別年度一括
    ''' </summary>
    Private Function UpdateZaiBumonKamokuNenIkkatsu(ByVal dataTransfer As Zai.Fw2.Data.ZaiTransferLogicData) As Zai.Fw2.Data.ZaiTransferLogicData

        '「記区分」=「3」のレコードを削除
        Dim rows As DataRow() = dataTransfer.ZaiBumonKamokuNenIkkatsu.M_ZaiBumonKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "3"))
        ' This is the code rollover only, with no month shifting and no mode flag: code 3 is
        ' removed and codes 2, 1 and 0 move up by one.
        Dim row As Zai.Fw.Data.ZaiBumonKamokuNenIkkatsuData.M_ZaiBumonKamokuNenIkkatsuRow
        Dim i As Integer

        For i = 0 To rows.Length - 1
            row = CType(rows(i), Zai.Fw.Data.ZaiBumonKamokuNenIkkatsuData.M_ZaiBumonKamokuNenIkkatsuRow)
            dataTransfer.ZaiBumonKamokuNenIkkatsu.M_ZaiBumonKamokuNenIkkatsu.RemoveM_ZaiBumonKamokuNenIkkatsuRow(row)
        Next

        '「記区分」=「2」のレコードを変更「記区分」=「3」
        rows = dataTransfer.ZaiBumonKamokuNenIkkatsu.M_ZaiBumonKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "2"))
        ' The passes run from 3 down to 0 so that every row is recoded at most once.
        For i = 0 To rows.Length - 1
            row = CType(rows(i), Zai.Fw.Data.ZaiBumonKamokuNenIkkatsuData.M_ZaiBumonKamokuNenIkkatsuRow)
            row.KiKbn = "3"
        Next

        '「記区分」=「1」のレコードを変更「記区分」=「2」
        rows = dataTransfer.ZaiBumonKamokuNenIkkatsu.M_ZaiBumonKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "1"))
        For i = 0 To rows.Length - 1
            row = CType(rows(i), Zai.Fw.Data.ZaiBumonKamokuNenIkkatsuData.M_ZaiBumonKamokuNenIkkatsuRow)
            row.KiKbn = "2"
        Next

        '「記区分」=「0」のレコードを変更「記区分」=「1」
        rows = dataTransfer.ZaiBumonKamokuNenIkkatsu.M_ZaiBumonKamokuNenIkkatsu.Select(String.Format("KiKbn = {0}", "0"))
        For i = 0 To rows.Length - 1
            row = CType(rows(i), Zai.Fw.Data.ZaiBumonKamokuNenIkkatsuData.M_ZaiBumonKamokuNenIkkatsuRow)
            row.KiKbn = "1"
        Next

        ' Unlike the other three methods, this one does not call AcceptChanges, so the recoded
        ' rows are returned still marked as Modified.
        Return dataTransfer

    End Function

#End Region

End Class
