' Rolls period data forward inside the typed DataSets carried by a ZaiTransferLogicData. Each
' method edits one table in place and returns the same container it received. Balance and annual
' rows carry a period code KiKbn from "0" to "3". The normal rollover removes "3" and moves every
' other code up by one, while the budget table only replaces "1" with "0". The balance table also
' has a branch that slides monthly amounts by zure months between neighbouring periods, and the
' flag table carries its three Yoku flags into flags 1 to 3. The balance, budget and flag methods
' commit with AcceptChanges, but the annual method leaves its changes pending.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Partial Public Class ZaiTransferLogic
    Inherits Jalnorex.Ixvorio.Framework.BusinessLogic.BusinessLogicBase

    '--------------------------------------------------------------------------------------------------
    'データセット　ZaiBumonHojoKamokuZandaka（部門補助科目残高）テーブル更新
    '--------------------------------------------------------------------------------------------------
    Private Function UpdateZaiBumonHojoKamokuZandaka(ByVal flgJigyonendoHantei As Boolean,
                                                     ByVal zure As Integer, ByVal dataTransfer As ZaiTransferLogicData) As ZaiTransferLogicData
        ' data is the balance DataSet inside dataTransfer, so every edit below lands in the
        ' caller's container. flgJigyonendoHantei chooses between a plain code shift and the
        ' month-sliding branch, and zure is read only in the latter.
        Dim data As ZaiBumonHojoKamokuZandakaData = dataTransfer.ZaiBumonHojoKamokuZandaka
        Dim rowDels As DataRow()
        Dim cnt As Integer

        ' The four steps must run from the highest code down. "3" rows are removed first so the
        ' old "2" rows can take that code. Each Select runs after the previous shift, so a row
        ' just renamed to "2" is not picked up again and pushed on to "3". Remove takes rows out
        ' of the table at once rather than marking them deleted.
        If flgJigyonendoHantei = False Then
            '通常の会計期更新
            rowDels =
                data.M_ZaiBumonHojoKamokuZandaka.Select(
                    String.Format("KiKbn={0}", "3"))
            For cnt = 0 To rowDels.Length - 1
                data.M_ZaiBumonHojoKamokuZandaka.RemoveM_ZaiBumonHojoKamokuZandakaRow(
                    CType(rowDels(cnt), ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow))
            Next

            rowDels =
                data.M_ZaiBumonHojoKamokuZandaka.Select(
                    String.Format("KiKbn={0}", "2"))
            For cnt = 0 To rowDels.Length - 1
                CType(rowDels(cnt), ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow).KiKbn = "3"
            Next

            rowDels =
                data.M_ZaiBumonHojoKamokuZandaka.Select(
                    String.Format("KiKbn={0}", "1"))
            For cnt = 0 To rowDels.Length - 1
                CType(rowDels(cnt), ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow).KiKbn = "2"
            Next
            rowDels =
                data.M_ZaiBumonHojoKamokuZandaka.Select(
                    String.Format("KiKbn={0}", "0"))
            For cnt = 0 To rowDels.Length - 1
                CType(rowDels(cnt), ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow).KiKbn = "1"
            Next


        Else
            '事業年度判定の会計期更新
            Dim row As ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow
            Dim rowOri As ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow
            Dim rowFind As DataRow()
            Dim sqlEx As String


            '1月から（3月決算：10月から）
            '（補助科目単位に開始月、終了月を求める）
            '------------------------------------------------------------------------------
            '年度の前半のデータを（後半から加算して）作成

            '期区分０以外の原簿データを『後ろの期区分から』ソート
            rowFind =
                data.M_ZaiBumonHojoKamokuZandaka.Select(
                    String.Format("KiKbn<>{0}", "0"),
                    "BumonNaibuID, KamokuNaibuID, HojoNaibuID, KiKbn Desc")
            ' Sorting by KiKbn descending within each key handles a key's "3" row before its "2"
            ' row, and "2" before "1". Each row's own months are therefore shifted before the next
            ' lower-code row writes its first zure months into that row's tail, so the appended
            ' months are not shifted a second time. Reassigning rowFind inside the loop does not
            ' change the array this For Each walks, and rows added below are not visited.
            For Each rowOri In rowFind

                ' Month 13 is folded into month 12 for every nonzero period, in both the plain and
                ' the KessanNashi columns. For example, month 12 = 500 and month 13 = 40 leave 540
                ' in month 12.
                rowOri.KarikataHasseiGaku12KessanNashi =
                    rowOri.KarikataHasseiGaku12KessanNashi + rowOri.KarikataHasseiGaku13KessanNashi
                rowOri.KashikataHasseiGaku12KessanNashi =
                    rowOri.KashikataHasseiGaku12KessanNashi + rowOri.KashikataHasseiGaku13KessanNashi
                rowOri.KarikataHasseiGaku12 = rowOri.KarikataHasseiGaku12 + rowOri.KarikataHasseiGaku13
                rowOri.KashikataHasseiGaku12 = rowOri.KashikataHasseiGaku12 + rowOri.KashikataHasseiGaku13

                '期区分「2」以上は13月をクリア
                If "2" <= rowOri.KiKbn Then
                    ' KiKbn is a one-character string, so the string comparison above matches
                    ' codes "2" and "3". Their month-13 values already sit in month 12 and are set
                    ' to null, while a "1" row keeps its month 13.
                    rowOri.SetKarikataHasseiGaku13KessanNashiNull()
                    rowOri.SetKashikataHasseiGaku13KessanNashiNull()
                    rowOri.SetKarikataHasseiGaku13Null()
                    rowOri.SetKashikataHasseiGaku13Null()
                End If

                ' Every code but "3" passes its first zure months to the row one code higher with
                ' the same three keys. When that row is missing, it is created with only its key
                ' columns and code set. A "3" row has no higher period to feed.
                If rowOri.KiKbn <> "3" Then
                    '期区分3以外なら次の区分に最新月を加える
                    sqlEx =
                        String.Format(
                            "BumonNaibuID={0} AND KamokuNaibuId={1} AND HojoNaibuID={2} AND KiKbn='{3}'",
                            rowOri.BumonNaibuID, rowOri.KamokuNaibuID, rowOri.HojoNaibuID, CInt(rowOri.KiKbn) + 1)
                    rowFind = data.M_ZaiBumonHojoKamokuZandaka.Select(sqlEx)
                    If rowFind.Length = 0 Then
                        '該当がない場合には新規作成して追加する
                        row = data.M_ZaiBumonHojoKamokuZandaka.NewM_ZaiBumonHojoKamokuZandakaRow()
                        row.JimushoID = rowOri.JimushoID

                        row.NaibuID = rowOri.NaibuID
                        row.BumonNaibuID = rowOri.BumonNaibuID
                        row.KamokuNaibuID = rowOri.KamokuNaibuID
                        row.HojoNaibuID = rowOri.HojoNaibuID
                        row.KiKbn = CStr(CInt(rowOri.KiKbn) + 1)
                        data.M_ZaiBumonHojoKamokuZandaka.AddM_ZaiBumonHojoKamokuZandakaRow(row)
                    Else
                        row = CType(rowFind(0), ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow)
                    End If

                    ' With zure = 3, months 1, 2 and 3 of rowOri become months 10, 11 and 12 of
                    ' the higher-code row. The column names built here stay within months 1 to 12
                    ' only while zure lies between 0 and 12, and zure = 0 copies nothing.
                    For cnt = 1 To zure
                        row(String.Format("KarikataHasseiGaku{0}", 12 - zure + cnt)) = rowOri(String.Format("KarikataHasseiGaku{0}", cnt))
                        row(String.Format("KashikataHasseiGaku{0}", 12 - zure + cnt)) = rowOri(String.Format("KashikataHasseiGaku{0}", cnt))
                        row(String.Format("KarikataHasseiGaku{0}KessanNashi", 12 - zure + cnt)) = rowOri(String.Format("KarikataHasseiGaku{0}KessanNashi", cnt))
                        row(String.Format("KashikataHasseiGaku{0}KessanNashi", 12 - zure + cnt)) = rowOri(String.Format("KashikataHasseiGaku{0}KessanNashi", cnt))
                    Next

                End If

                '前半のデータを更新
                For cnt = 1 To 12 - zure
                    ' Slides this row's own months forward by zure. With zure = 3, month 1 takes
                    ' month 4 and month 9 takes month 12. Months 10 to 12 keep their old values
                    ' until a lower-code row fills them, the block below clears them, or the code
                    ' "0" step replaces the row.
                    rowOri(String.Format("KarikataHasseiGaku{0}", cnt)) = rowOri(String.Format("KarikataHasseiGaku{0}", cnt + zure))
                    rowOri(String.Format("KashikataHasseiGaku{0}", cnt)) = rowOri(String.Format("KashikataHasseiGaku{0}", cnt + zure))
                    rowOri(String.Format("KarikataHasseiGaku{0}KessanNashi", cnt)) = rowOri(String.Format("KarikataHasseiGaku{0}KessanNashi", cnt + zure))
                    rowOri(String.Format("KashikataHasseiGaku{0}KessanNashi", cnt)) = rowOri(String.Format("KashikataHasseiGaku{0}KessanNashi", cnt + zure))
                Next

                ' For "2" and "3" rows with no lower-code row for the same key, nothing will ever
                ' be written into months 13 - zure to 12. Those months are set to null rather than
                ' keeping their pre-shift values; with zure = 3, months 10 to 12 are cleared.
                If "2" <= rowOri.KiKbn Then
                    '前の期区分がない場合は後半の月をクリア
                    sqlEx =
                        String.Format(
                            "BumonNaibuID={0} AND KamokuNaibuID={1} AND HojoNaibuID={2} AND KiKbn='{3}'",
                            rowOri("BumonNaibuID"), rowOri("KamokuNaibuID"), rowOri("HojoNaibuID"), CInt(rowOri.KiKbn) - 1)
                    rowFind = data.M_ZaiBumonHojoKamokuZandaka.Select(sqlEx)
                    If rowFind.Length = 0 Then
                        For cnt = 13 - zure To 12
                            rowOri(String.Format("KarikataHasseiGaku{0}", cnt)) = DBNull.Value
                            rowOri(String.Format("KashikataHasseiGaku{0}", cnt)) = DBNull.Value
                            rowOri(String.Format("KarikataHasseiGaku{0}KessanNashi", cnt)) = DBNull.Value
                            rowOri(String.Format("KashikataHasseiGaku{0}KessanNashi", cnt)) = DBNull.Value
                        Next
                    End If
                End If
            Next

            '期区分０の原簿データを『期区分１』に移す（すでに存在したら更新、なかったら追加）
            rowFind =
                data.M_ZaiBumonHojoKamokuZandaka.Select(
                    String.Format("KiKbn={0}", "0"),
                    "BumonNaibuID, KamokuNaibuID, HojoNaibuID")
            ' Copies months 1 to 13 of each code "0" row into the code "1" row with the same keys,
            ' creating that row if it is missing. Any values the loop above left in the "1" row
            ' are overwritten. The "0" row stays in the table with code "0" and all four month
            ' sets nulled.
            For Each rowOri In rowFind
                Dim rowOriBumon As ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow
                rowOriBumon = CType(rowOri, ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow)
                rowFind =
                    data.M_ZaiBumonHojoKamokuZandaka.Select(
                        String.Format(
                            "KiKbn={0} AND KamokuNaibuID={1} AND BumonNaibuID={2} AND HojoNaibuID={3}", "1",
                            rowOriBumon.KamokuNaibuID, rowOriBumon.BumonNaibuID,
                            rowOriBumon.HojoNaibuID))
                If rowFind.Length = 0 Then
                    row = data.M_ZaiBumonHojoKamokuZandaka.NewM_ZaiBumonHojoKamokuZandakaRow()
                    row.JimushoID = rowOriBumon.JimushoID
                    row.NaibuID = rowOriBumon.NaibuID
                    row.KamokuNaibuID = rowOriBumon.KamokuNaibuID
                    row.BumonNaibuID = rowOriBumon.BumonNaibuID
                    row.HojoNaibuID = rowOriBumon.HojoNaibuID
                    row.KiKbn = "1"
                    data.M_ZaiBumonHojoKamokuZandaka.AddM_ZaiBumonHojoKamokuZandakaRow(row)
                Else
                    row = CType(rowFind(0), ZaiBumonHojoKamokuZandakaData.M_ZaiBumonHojoKamokuZandakaRow)
                End If

                For cnt = 1 To 13
                    row(String.Format("KarikataHasseiGaku{0}", cnt)) = rowOriBumon(String.Format("KarikataHasseiGaku{0}", cnt))
                    row(String.Format("KashikataHasseiGaku{0}", cnt)) = rowOriBumon(String.Format("KashikataHasseiGaku{0}", cnt))
                    row(String.Format("KarikataHasseiGaku{0}KessanNashi", cnt)) = rowOriBumon(String.Format("KarikataHasseiGaku{0}KessanNashi", cnt))
                    row(String.Format("KashikataHasseiGaku{0}KessanNashi", cnt)) = rowOriBumon(String.Format("KashikataHasseiGaku{0}KessanNashi", cnt))
                Next

                For cnt = 1 To 13
                    rowOriBumon(String.Format("KarikataHasseiGaku{0}", cnt)) = DBNull.Value
                    rowOriBumon(String.Format("KashikataHasseiGaku{0}", cnt)) = DBNull.Value
                    rowOriBumon(String.Format("KarikataHasseiGaku{0}KessanNashi", cnt)) = DBNull.Value
                    rowOriBumon(String.Format("KashikataHasseiGaku{0}KessanNashi", cnt)) = DBNull.Value
                Next
            Next
        End If

        ' Commits every change in the balance DataSet, so added rows become Unchanged and no
        ' earlier values remain for RejectChanges.
        data.AcceptChanges()

        Return dataTransfer

    End Function


    '--------------------------------------------------------------------------------------------------
    'データセット　ZaiBumonHojoNenIkkatsu（部門補助年度一括科目残高）テーブル更新
    '--------------------------------------------------------------------------------------------------
    Private Function UpdateZaiBumonHojoNenIkkatsu(ByVal dataTransfer As ZaiTransferLogicData) _
        As ZaiTransferLogicData
        ' Applies the same descending code shift as the normal balance rollover, to the annual
        ' table. "3" rows are removed, then "2", "1" and "0" each move up one code, highest first
        ' so that no row moves twice. No AcceptChanges is called here, so the renamed rows stay
        ' Modified.
        Dim rowDels As DataRow()
        Dim data As ZaiBumonHojoNenIkkatsuData.M_ZaiBumonHojoNenIkkatsuRow
        Dim cnt As Integer

        '通常の会計期更新
        rowDels =
            dataTransfer.ZaiBumonHojoNenIkkatsu.M_ZaiBumonHojoNenIkkatsu.Select(
                String.Format("KiKbn = {0}", "3"))
        For cnt = 0 To rowDels.Length - 1
            data = CType(rowDels(cnt), ZaiBumonHojoNenIkkatsuData.M_ZaiBumonHojoNenIkkatsuRow)
            dataTransfer.ZaiBumonHojoNenIkkatsu.M_ZaiBumonHojoNenIkkatsu.RemoveM_ZaiBumonHojoNenIkkatsuRow(data)
        Next
        rowDels =
            dataTransfer.ZaiBumonHojoNenIkkatsu.M_ZaiBumonHojoNenIkkatsu.Select(
                String.Format("KiKbn = {0}", "2"))
        For cnt = 0 To rowDels.Length - 1
            data = CType(rowDels(cnt), ZaiBumonHojoNenIkkatsuData.M_ZaiBumonHojoNenIkkatsuRow)
            data.KiKbn = "3"
        Next
        rowDels =
            dataTransfer.ZaiBumonHojoNenIkkatsu.M_ZaiBumonHojoNenIkkatsu.Select(
                String.Format("KiKbn = {0}", "1"))
        For cnt = 0 To rowDels.Length - 1
            data = CType(rowDels(cnt), ZaiBumonHojoNenIkkatsuData.M_ZaiBumonHojoNenIkkatsuRow)
            data.KiKbn = "2"
        Next
        rowDels =
            dataTransfer.ZaiBumonHojoNenIkkatsu.M_ZaiBumonHojoNenIkkatsu.Select(
                String.Format("KiKbn = {0}", "0"))
        For cnt = 0 To rowDels.Length - 1
            data = CType(rowDels(cnt), ZaiBumonHojoNenIkkatsuData.M_ZaiBumonHojoNenIkkatsuRow)
            data.KiKbn = "1"
        Next

        Return dataTransfer
    End Function

    '--------------------------------------------------------------------------------------------------
    'データセット　ZaiBumonYosan（部門予算）テーブル更新
    '--------------------------------------------------------------------------------------------------
    Private Function UpdateZaiBumonYosan(ByVal transferData As ZaiTransferLogicData) _
        As ZaiTransferLogicData

        ' Only two codes are handled here: rows coded "1" are deleted and rows coded "0" take code
        ' "1". KikubunExpression is a format string that receives the code value.
        Dim data As ZaiBumonYosanData = transferData.ZaiBumonYosan

        Try

            ' An empty budget table returns at once with nothing changed.
            If data.M_ZaiBumonYosan.Rows.Count <= 0 Then
                Return transferData
            End If

            '「1」を削除
            For Each rowOld As DataRow In data.M_ZaiBumonYosan.Select(String.Format(KikubunExpression, "1"))
                rowOld.Delete()
            Next
            ' Committing the deletions before renaming means the old "1" rows leave the table
            ' entirely before any "0" row takes their code, and the later RejectChanges cannot
            ' bring them back.
            data.M_ZaiBumonYosan.AcceptChanges()

            '「0」を「1」に更新
            For Each rowOld As ZaiBumonYosanData.M_ZaiBumonYosanRow In data.M_ZaiBumonYosan.Select(
                String.Format(KikubunExpression, "0"))
                rowOld.KiKbn = "1"
            Next
            data.M_ZaiBumonYosan.AcceptChanges()
        Catch ex As Exception
            ' RejectChanges undoes only what changed since the last AcceptChanges. A failure while
            ' renaming restores the "0" codes, but deletions already committed above stay deleted,
            ' and the exception is then rethrown unchanged.
            data.M_ZaiBumonYosan.RejectChanges()
            Throw
        End Try

        Return transferData
    End Function

    Private Function UpdateZaiShiwakeKakuteiTsuki(ByVal transferData As ZaiTransferLogicData) As ZaiTransferLogicData

        Dim row As ZaiShiwakeKakuteiTsukiData.M_ZaiShiwakeKakuteiTsukiRow

        ' Only the first row of the table is read, so an empty table makes this indexer throw
        ' before any flag is touched.
        row = transferData.ZaiShiwakeKakuteiTsuki.M_ZaiShiwakeKakuteiTsuki(0)

        ' Carries the three Yoku flags into flags 1 to 3, clears flags 4 to 13, and only then
        ' clears the Yoku flags. The order matters because reading Yoku1 to Yoku3 after they were
        ' set to False would copy False. The Komonsaki set below follows the same steps.
        row.KakuteiTsukiKbn1 = row.KakuteiTsukiKbnYoku1
        row.KakuteiTsukiKbn2 = row.KakuteiTsukiKbnYoku2
        row.KakuteiTsukiKbn3 = row.KakuteiTsukiKbnYoku3
        row.KakuteiTsukiKbn4 = False
        row.KakuteiTsukiKbn5 = False
        row.KakuteiTsukiKbn6 = False
        row.KakuteiTsukiKbn7 = False
        row.KakuteiTsukiKbn8 = False
        row.KakuteiTsukiKbn9 = False
        row.KakuteiTsukiKbn10 = False
        row.KakuteiTsukiKbn11 = False
        row.KakuteiTsukiKbn12 = False
        row.KakuteiTsukiKbn13 = False
        row.KakuteiTsukiKbnYoku1 = False
        row.KakuteiTsukiKbnYoku2 = False
        row.KakuteiTsukiKbnYoku3 = False
        row.KomonsakiKakuteiTsukiKbn1 = row.KomonsakiKakuteiTsukiKbnYoku1
        row.KomonsakiKakuteiTsukiKbn2 = row.KomonsakiKakuteiTsukiKbnYoku2
        row.KomonsakiKakuteiTsukiKbn3 = row.KomonsakiKakuteiTsukiKbnYoku3
        row.KomonsakiKakuteiTsukiKbn4 = False
        row.KomonsakiKakuteiTsukiKbn5 = False
        row.KomonsakiKakuteiTsukiKbn6 = False
        row.KomonsakiKakuteiTsukiKbn7 = False
        row.KomonsakiKakuteiTsukiKbn8 = False
        row.KomonsakiKakuteiTsukiKbn9 = False
        row.KomonsakiKakuteiTsukiKbn10 = False
        row.KomonsakiKakuteiTsukiKbn11 = False
        row.KomonsakiKakuteiTsukiKbn12 = False
        row.KomonsakiKakuteiTsukiKbn13 = False
        row.KomonsakiKakuteiTsukiKbnYoku1 = False
        row.KomonsakiKakuteiTsukiKbnYoku2 = False
        row.KomonsakiKakuteiTsukiKbnYoku3 = False


        ' Commits the whole flag DataSet, leaving the edited row Unchanged.
        transferData.ZaiShiwakeKakuteiTsuki.AcceptChanges()

        Return transferData
    End Function

End Class
