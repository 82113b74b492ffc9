' Keeps the rows of the sheet shtSearchPattern in step with the rows of the M_ZaiShiwakeErrCheck
' table for this form. The code can move a row's contents down one place, copy a row from the one
' above, toggle its JikkoKbn flag, or fill it from the row held by m_PatternSetteiHolder. Sheet
' rows and table rows are linked only through SerialNumber: sheet row index r maps to the table
' row whose SerialNumber is r + 1, found by a linear scan in SearchFromIndex or SearchToIndex. The
' move, copy and toggle methods edit table rows in place and rely on SerialNumber values matching
' sheet positions. Every method except HolderDataInsert catches its own exceptions and shows them
' through UIUtil.ShowErrorMessage instead of passing them on.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine

Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Util
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kc.UI.ServiceGateway.Local

Imports Jalnorex.Ixvorio.Sh.UI.ServiceGateway.Master
Imports Jalnorex.Ixvorio.Sh.Data


Partial Public Class frmZaiKcShiwakeErrorCheckShiji
    Inherits frmZaiFwFormBase

#Region "メンバー定義"

#End Region

#Region "メソッド"
    ''' <summary>
    ''' シートの中で、自分の位置を一行動かす
    ''' </summary>
    ''' <param name="activePositionRow">行index</param>
    ''' <remarks></remarks>
    Private Sub ChangeDownTradeData(ByVal activePositionRow As Integer)
        ' Swaps the contents of the table row for the active sheet row with the row for the next
        ' sheet row down. Each table row keeps its own SerialNumber, so the data moves one line
        ' down in sheet order. Example: activePositionRow 2 gives the row with SerialNumber 3
        ' (replaceDataRow) and the row with SerialNumber 4 (emptyDataRow). Afterwards serial 4
        ' holds what serial 3 held, and serial 3 holds what serial 4 held. No table row is added
        ' or removed.
        Try
            Dim emptyDataRow As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
            Dim replaceDataRow As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
            Dim fromIndex As Integer = 0
            Dim toIndex As Integer = 0
            '一連番号を複写する変数宣言
            Dim beforeFromNumber As Integer = -1
            Dim beforeToNumber As Integer = -1

            ' The source is found by serial activePositionRow + 1; SearchFromIndex adds the 1
            ' itself.
            fromIndex = SearchFromIndex(activePositionRow)
            ' The target is found by the exact serial activePositionRow + 2, which belongs to the
            ' next sheet row down. If no row has that serial, for example on the last line, the
            ' search returns index 0, so the first table row takes part in the swap.
            toIndex = SearchToIndex(activePositionRow + 2)
            replaceDataRow = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(fromIndex)
            ' Both are references to rows inside the table, so the assignments below change the
            ' table directly.
            emptyDataRow = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(toIndex)

            ' tempDataRow is created from the table but never added to it. It only holds the
            ' target's values while the target is overwritten.
            Dim tempDataRow As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow = CType(m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.NewM_ZaiShiwakeErrCheckRow(), ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow)
            '行位置を入れ替えるローロセス
            tempDataRow.JimushoID = emptyDataRow.JimushoID
            tempDataRow.NaibuID = emptyDataRow.NaibuID
            tempDataRow.SerialNumber = emptyDataRow.SerialNumber
            tempDataRow.JikkoKbn = emptyDataRow.JikkoKbn
            tempDataRow.SearchPatternName = emptyDataRow.SearchPatternName
            tempDataRow.KariKamokuNaibuIDFrom = emptyDataRow.KariKamokuNaibuIDFrom
            tempDataRow.KariHojoNaibuIDFrom = emptyDataRow.KariHojoNaibuIDFrom
            tempDataRow.KariKamokuNaibuIDTo = emptyDataRow.KariKamokuNaibuIDTo
            tempDataRow.KariHojoNaibuIDTo = emptyDataRow.KariHojoNaibuIDTo
            tempDataRow.KariRonriKbn = emptyDataRow.KariRonriKbn
            tempDataRow.KashiKamokuNaibuIDFrom = emptyDataRow.KashiKamokuNaibuIDFrom
            tempDataRow.KashiHojoNaibuIDFrom = emptyDataRow.KashiHojoNaibuIDFrom
            tempDataRow.KashiKamokuNaibuIDTo = emptyDataRow.KashiKamokuNaibuIDTo
            tempDataRow.KashiHojoNaibuIDTo = emptyDataRow.KashiHojoNaibuIDTo
            tempDataRow.KessanShiwakeKbn = emptyDataRow.KessanShiwakeKbn
            tempDataRow.DenpyoNumberFrom = emptyDataRow.DenpyoNumberFrom
            tempDataRow.DenpyoNumberTo = emptyDataRow.DenpyoNumberTo
            tempDataRow.NKingakuFrom = emptyDataRow.NKingakuFrom
            tempDataRow.NKingakuTo = emptyDataRow.NKingakuTo
            tempDataRow.Tekiyo1 = emptyDataRow.Tekiyo1
            tempDataRow.Tekiyo2 = emptyDataRow.Tekiyo2
            tempDataRow.Tekiyo3 = emptyDataRow.Tekiyo3
            tempDataRow.TekiyoRonriKbn = emptyDataRow.TekiyoRonriKbn
            tempDataRow.BumonKariKashiKbn = emptyDataRow.BumonKariKashiKbn
            tempDataRow.BumonNaibuIDFrom = emptyDataRow.BumonNaibuIDFrom
            tempDataRow.BumonNaibuIDTo = emptyDataRow.BumonNaibuIDTo
            tempDataRow.InputKariKashiKbn = emptyDataRow.InputKariKashiKbn
            tempDataRow.InputMatchKbn = emptyDataRow.InputMatchKbn
            tempDataRow.NInputKbn = emptyDataRow.NInputKbn
            tempDataRow.ZeiritsuKariKashiKbn = emptyDataRow.ZeiritsuKariKashiKbn
            tempDataRow.ZeiritsuMatchKbn = emptyDataRow.ZeiritsuMatchKbn
            tempDataRow.ZeiritsuKbn = emptyDataRow.ZeiritsuKbn
            tempDataRow.KazeiKariKashiKbn = emptyDataRow.KazeiKariKashiKbn
            tempDataRow.KazeiMatchKbn = emptyDataRow.KazeiMatchKbn
            tempDataRow.KazeiKbnFrom = emptyDataRow.KazeiKbnFrom
            tempDataRow.KazeiKbnTo = emptyDataRow.KazeiKbnTo
            tempDataRow.SeikyuKariKashiKbn = emptyDataRow.SeikyuKariKashiKbn
            tempDataRow.SeikyuMatchKbn = emptyDataRow.SeikyuMatchKbn
            tempDataRow.NSeikyuKbn = emptyDataRow.NSeikyuKbn
            tempDataRow.ZeikomiSanmanKbn = emptyDataRow.ZeikomiSanmanKbn
            tempDataRow.KakuninMarkNaibuID = emptyDataRow.KakuninMarkNaibuID
            tempDataRow.NFusenColorKbn = emptyDataRow.NFusenColorKbn
            tempDataRow.FusenText = emptyDataRow.FusenText
            tempDataRow.NaibuTorihikiKbn = emptyDataRow.NaibuTorihikiKbn
            tempDataRow.DeleteKbn = emptyDataRow.DeleteKbn
            tempDataRow.SortNumber = emptyDataRow.SortNumber

            ' beforeFromNumber is written back to replaceDataRow unchanged. beforeToNumber
            ' restores emptyDataRow after its serial is parked at -1, so neither row's serial
            ' changes overall.
            beforeFromNumber = replaceDataRow.SerialNumber
            beforeToNumber = emptyDataRow.SerialNumber

            '行位置を入れ替える(emptyDataなう）
            emptyDataRow.JimushoID = replaceDataRow.JimushoID
            ' Second step: the target takes the source's values, including JimushoID and NaibuID.
            ' tempDataRow already holds everything overwritten here.
            emptyDataRow.NaibuID = replaceDataRow.NaibuID
            ' The target's serial stays at -1 while its other fields are replaced. It gets its
            ' original serial back only as the last step of the swap.
            emptyDataRow.SerialNumber = -1
            emptyDataRow.JikkoKbn = replaceDataRow.JikkoKbn
            emptyDataRow.SearchPatternName = replaceDataRow.SearchPatternName
            emptyDataRow.KariKamokuNaibuIDFrom = replaceDataRow.KariKamokuNaibuIDFrom
            emptyDataRow.KariHojoNaibuIDFrom = replaceDataRow.KariHojoNaibuIDFrom
            emptyDataRow.KariKamokuNaibuIDTo = replaceDataRow.KariKamokuNaibuIDTo
            emptyDataRow.KariHojoNaibuIDTo = replaceDataRow.KariHojoNaibuIDTo
            emptyDataRow.KariRonriKbn = replaceDataRow.KariRonriKbn
            emptyDataRow.KashiKamokuNaibuIDFrom = replaceDataRow.KashiKamokuNaibuIDFrom
            emptyDataRow.KashiHojoNaibuIDFrom = replaceDataRow.KashiHojoNaibuIDFrom
            emptyDataRow.KashiKamokuNaibuIDTo = replaceDataRow.KashiKamokuNaibuIDTo
            emptyDataRow.KashiHojoNaibuIDTo = replaceDataRow.KashiHojoNaibuIDTo
            emptyDataRow.KessanShiwakeKbn = replaceDataRow.KessanShiwakeKbn
            emptyDataRow.DenpyoNumberFrom = replaceDataRow.DenpyoNumberFrom
            emptyDataRow.DenpyoNumberTo = replaceDataRow.DenpyoNumberTo
            emptyDataRow.NKingakuFrom = replaceDataRow.NKingakuFrom
            emptyDataRow.NKingakuTo = replaceDataRow.NKingakuTo
            emptyDataRow.Tekiyo1 = replaceDataRow.Tekiyo1
            emptyDataRow.Tekiyo2 = replaceDataRow.Tekiyo2
            emptyDataRow.Tekiyo3 = replaceDataRow.Tekiyo3
            emptyDataRow.TekiyoRonriKbn = replaceDataRow.TekiyoRonriKbn
            emptyDataRow.BumonKariKashiKbn = replaceDataRow.BumonKariKashiKbn
            emptyDataRow.BumonNaibuIDFrom = replaceDataRow.BumonNaibuIDFrom
            emptyDataRow.BumonNaibuIDTo = replaceDataRow.BumonNaibuIDTo
            emptyDataRow.InputKariKashiKbn = replaceDataRow.InputKariKashiKbn
            emptyDataRow.InputMatchKbn = replaceDataRow.InputMatchKbn
            emptyDataRow.NInputKbn = replaceDataRow.NInputKbn
            emptyDataRow.ZeiritsuKariKashiKbn = replaceDataRow.ZeiritsuKariKashiKbn
            emptyDataRow.ZeiritsuMatchKbn = replaceDataRow.ZeiritsuMatchKbn
            emptyDataRow.ZeiritsuKbn = replaceDataRow.ZeiritsuKbn
            emptyDataRow.KazeiKariKashiKbn = replaceDataRow.KazeiKariKashiKbn
            emptyDataRow.KazeiMatchKbn = replaceDataRow.KazeiMatchKbn
            emptyDataRow.KazeiKbnFrom = replaceDataRow.KazeiKbnFrom
            emptyDataRow.KazeiKbnTo = replaceDataRow.KazeiKbnTo
            emptyDataRow.SeikyuKariKashiKbn = replaceDataRow.SeikyuKariKashiKbn
            emptyDataRow.SeikyuMatchKbn = replaceDataRow.SeikyuMatchKbn
            emptyDataRow.NSeikyuKbn = replaceDataRow.NSeikyuKbn
            emptyDataRow.ZeikomiSanmanKbn = replaceDataRow.ZeikomiSanmanKbn
            emptyDataRow.KakuninMarkNaibuID = replaceDataRow.KakuninMarkNaibuID
            emptyDataRow.NFusenColorKbn = replaceDataRow.NFusenColorKbn
            emptyDataRow.FusenText = replaceDataRow.FusenText
            emptyDataRow.NaibuTorihikiKbn = replaceDataRow.NaibuTorihikiKbn
            emptyDataRow.DeleteKbn = replaceDataRow.DeleteKbn
            emptyDataRow.SortNumber = replaceDataRow.SortNumber

            '行位置を入れ替える(emptyDataがダミーの今
            replaceDataRow.JimushoID = tempDataRow.JimushoID
            ' Third step: the source row takes the target's old values from tempDataRow, which
            ' completes the exchange.
            replaceDataRow.NaibuID = tempDataRow.NaibuID
            ' The source keeps its own serial rather than the target's, so sheet position stays
            ' tied to SerialNumber.
            replaceDataRow.SerialNumber = beforeFromNumber
            replaceDataRow.JikkoKbn = tempDataRow.JikkoKbn
            replaceDataRow.SearchPatternName = tempDataRow.SearchPatternName
            replaceDataRow.KariKamokuNaibuIDFrom = tempDataRow.KariKamokuNaibuIDFrom
            replaceDataRow.KariHojoNaibuIDFrom = tempDataRow.KariHojoNaibuIDFrom
            replaceDataRow.KariKamokuNaibuIDTo = tempDataRow.KariKamokuNaibuIDTo
            replaceDataRow.KariHojoNaibuIDTo = tempDataRow.KariHojoNaibuIDTo
            replaceDataRow.KariRonriKbn = tempDataRow.KariRonriKbn
            replaceDataRow.KashiKamokuNaibuIDFrom = tempDataRow.KashiKamokuNaibuIDFrom
            replaceDataRow.KashiHojoNaibuIDFrom = tempDataRow.KashiHojoNaibuIDFrom
            replaceDataRow.KashiKamokuNaibuIDTo = tempDataRow.KashiKamokuNaibuIDTo
            replaceDataRow.KashiHojoNaibuIDTo = tempDataRow.KashiHojoNaibuIDTo
            replaceDataRow.KessanShiwakeKbn = tempDataRow.KessanShiwakeKbn
            replaceDataRow.DenpyoNumberFrom = tempDataRow.DenpyoNumberFrom
            replaceDataRow.DenpyoNumberTo = tempDataRow.DenpyoNumberTo
            replaceDataRow.NKingakuFrom = tempDataRow.NKingakuFrom
            replaceDataRow.NKingakuTo = tempDataRow.NKingakuTo
            replaceDataRow.Tekiyo1 = tempDataRow.Tekiyo1
            replaceDataRow.Tekiyo2 = tempDataRow.Tekiyo2
            replaceDataRow.Tekiyo3 = tempDataRow.Tekiyo3
            replaceDataRow.TekiyoRonriKbn = tempDataRow.TekiyoRonriKbn
            replaceDataRow.BumonKariKashiKbn = tempDataRow.BumonKariKashiKbn
            replaceDataRow.BumonNaibuIDFrom = tempDataRow.BumonNaibuIDFrom
            replaceDataRow.BumonNaibuIDTo = tempDataRow.BumonNaibuIDTo
            replaceDataRow.InputKariKashiKbn = tempDataRow.InputKariKashiKbn
            replaceDataRow.InputMatchKbn = tempDataRow.InputMatchKbn
            replaceDataRow.NInputKbn = tempDataRow.NInputKbn
            replaceDataRow.ZeiritsuKariKashiKbn = tempDataRow.ZeiritsuKariKashiKbn
            replaceDataRow.ZeiritsuMatchKbn = tempDataRow.ZeiritsuMatchKbn
            replaceDataRow.ZeiritsuKbn = tempDataRow.ZeiritsuKbn
            replaceDataRow.KazeiKariKashiKbn = tempDataRow.KazeiKariKashiKbn
            replaceDataRow.KazeiMatchKbn = tempDataRow.KazeiMatchKbn
            replaceDataRow.KazeiKbnFrom = tempDataRow.KazeiKbnFrom
            replaceDataRow.KazeiKbnTo = tempDataRow.KazeiKbnTo
            replaceDataRow.SeikyuKariKashiKbn = tempDataRow.SeikyuKariKashiKbn
            replaceDataRow.SeikyuMatchKbn = tempDataRow.SeikyuMatchKbn
            replaceDataRow.NSeikyuKbn = tempDataRow.NSeikyuKbn
            replaceDataRow.ZeikomiSanmanKbn = tempDataRow.ZeikomiSanmanKbn
            replaceDataRow.KakuninMarkNaibuID = tempDataRow.KakuninMarkNaibuID
            replaceDataRow.NFusenColorKbn = tempDataRow.NFusenColorKbn
            replaceDataRow.FusenText = tempDataRow.FusenText
            replaceDataRow.NaibuTorihikiKbn = tempDataRow.NaibuTorihikiKbn
            replaceDataRow.DeleteKbn = tempDataRow.DeleteKbn
            replaceDataRow.SortNumber = tempDataRow.SortNumber

            'ダミーの一連番号を最後に書き込む
            emptyDataRow.SerialNumber = beforeToNumber

        Catch ex As Exception
            ' Assignments made before an exception stay in place. The error is shown and the
            ' method returns without rethrowing.
            UIUtil.ShowErrorMessage("自分の位置と下隣のデータを入れ替える処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートの中で、自分の位置を１行を上隣の内容を複写する
    ''' </summary>
    ''' <param name="activePositionRow">行index</param>
    ''' <remarks></remarks>
    Private Sub CopyData(ByVal activePositionRow As Integer)
        ' Fills the active sheet row from the row above it. When column 1 of the active row is
        ' empty, a new table row is appended as a full copy of the row above with the next serial.
        ' Otherwise the existing table row for the active line is overwritten field by field.
        ' Example: activePositionRow 3 reads the row with SerialNumber 3 and writes to, or
        ' creates, SerialNumber 4.
        Try
            ' Because of the trailing Or, the test is true whenever column 1 of the active row is
            ' empty, whether or not it is the last line. The last-line part only decides the
            ' AddLine call further down. And and Or here evaluate every operand.
            If ((shtSearchPattern.Rows.Count - 1 = activePositionRow) And shtSearchPattern.Item(1, activePositionRow).Text.Equals(String.Empty)) Or shtSearchPattern.Item(1, activePositionRow).Text.Equals(String.Empty) Then
                Dim preDataRow As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
                Dim tempDateRow As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
                Dim toIndex As Integer = 0
                ' SearchToIndex gets the sheet index itself, which as a serial points at the row
                ' one line above, because sheet row r - 1 has serial r. For activePositionRow 0
                ' there is no row above, and if no row has serial 0, index 0 is used.
                toIndex = SearchToIndex(activePositionRow)

                ' preDataRow is only read in this branch and is left unchanged.
                preDataRow = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(toIndex)

                tempDateRow = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.NewM_ZaiShiwakeErrCheckRow()

                tempDateRow.JimushoID = preDataRow.JimushoID
                tempDateRow.NaibuID = preDataRow.NaibuID
                ' The serial is the source's plus one, that is activePositionRow + 1, the serial
                ' the active sheet row maps to.
                tempDateRow.SerialNumber = preDataRow.SerialNumber + 1
                tempDateRow.JikkoKbn = preDataRow.JikkoKbn
                tempDateRow.SearchPatternName = preDataRow.SearchPatternName
                tempDateRow.KariKamokuNaibuIDFrom = preDataRow.KariKamokuNaibuIDFrom
                tempDateRow.KariHojoNaibuIDFrom = preDataRow.KariHojoNaibuIDFrom
                tempDateRow.KariKamokuNaibuIDTo = preDataRow.KariKamokuNaibuIDTo
                tempDateRow.KariHojoNaibuIDTo = preDataRow.KariHojoNaibuIDTo
                tempDateRow.KariRonriKbn = preDataRow.KariRonriKbn
                tempDateRow.KashiKamokuNaibuIDFrom = preDataRow.KashiKamokuNaibuIDFrom
                tempDateRow.KashiHojoNaibuIDFrom = preDataRow.KashiHojoNaibuIDFrom
                tempDateRow.KashiKamokuNaibuIDTo = preDataRow.KashiKamokuNaibuIDTo
                tempDateRow.KashiHojoNaibuIDTo = preDataRow.KashiHojoNaibuIDTo
                tempDateRow.KessanShiwakeKbn = preDataRow.KessanShiwakeKbn
                tempDateRow.DenpyoNumberFrom = preDataRow.DenpyoNumberFrom
                tempDateRow.DenpyoNumberTo = preDataRow.DenpyoNumberTo
                tempDateRow.NKingakuFrom = preDataRow.NKingakuFrom
                tempDateRow.NKingakuTo = preDataRow.NKingakuTo
                tempDateRow.Tekiyo1 = preDataRow.Tekiyo1
                tempDateRow.Tekiyo2 = preDataRow.Tekiyo2
                tempDateRow.Tekiyo3 = preDataRow.Tekiyo3
                tempDateRow.TekiyoRonriKbn = preDataRow.TekiyoRonriKbn
                tempDateRow.BumonKariKashiKbn = preDataRow.BumonKariKashiKbn
                tempDateRow.BumonNaibuIDFrom = preDataRow.BumonNaibuIDFrom
                tempDateRow.BumonNaibuIDTo = preDataRow.BumonNaibuIDTo
                tempDateRow.InputKariKashiKbn = preDataRow.InputKariKashiKbn
                tempDateRow.InputMatchKbn = preDataRow.InputMatchKbn
                tempDateRow.NInputKbn = preDataRow.NInputKbn
                tempDateRow.ZeiritsuKariKashiKbn = preDataRow.ZeiritsuKariKashiKbn
                tempDateRow.ZeiritsuMatchKbn = preDataRow.ZeiritsuMatchKbn
                tempDateRow.ZeiritsuKbn = preDataRow.ZeiritsuKbn
                tempDateRow.KazeiKariKashiKbn = preDataRow.KazeiKariKashiKbn
                tempDateRow.KazeiMatchKbn = preDataRow.KazeiMatchKbn
                tempDateRow.KazeiKbnFrom = preDataRow.KazeiKbnFrom
                tempDateRow.KazeiKbnTo = preDataRow.KazeiKbnTo
                tempDateRow.SeikyuKariKashiKbn = preDataRow.SeikyuKariKashiKbn
                tempDateRow.SeikyuMatchKbn = preDataRow.SeikyuMatchKbn
                tempDateRow.NSeikyuKbn = preDataRow.NSeikyuKbn
                tempDateRow.ZeikomiSanmanKbn = preDataRow.ZeikomiSanmanKbn
                tempDateRow.KakuninMarkNaibuID = preDataRow.KakuninMarkNaibuID
                tempDateRow.NFusenColorKbn = preDataRow.NFusenColorKbn
                tempDateRow.FusenText = preDataRow.FusenText
                tempDateRow.NaibuTorihikiKbn = preDataRow.NaibuTorihikiKbn
                tempDateRow.DeleteKbn = preDataRow.DeleteKbn
                tempDateRow.SortNumber = preDataRow.SortNumber

                ' Once added, the row can be found by SearchFromIndex for this sheet row. Its
                ' JimushoID and NaibuID equal those of the row above.
                m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.AddM_ZaiShiwakeErrCheckRow(tempDateRow)

                ' Only when the active line was the empty last line of the sheet is a blank line
                ' appended below it. An empty line higher up gets the table row but no new sheet
                ' line.
                If (((shtSearchPattern.Rows.Count - 1 = activePositionRow) And (shtSearchPattern.Item(1, activePositionRow).Text.Equals(String.Empty)))) Then
                    shtSearchPattern.Controller.AddLine()
                End If
            Else
                Dim replaceDataRow As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
                Dim beforeDataRow As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow
                Dim toIndex As Integer = 0
                ' As in the other branch, this serial lookup yields the row one line above.
                ' SearchFromIndex then yields the active row's own table row.
                toIndex = SearchToIndex(activePositionRow)

                '複写元のデータ
                replaceDataRow = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(toIndex)
                '変更対象データ
                beforeDataRow = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(SearchFromIndex(activePositionRow))

                ' JimushoID, NaibuID and SerialNumber are not copied, so the target row keeps its
                ' identity and its place in sheet order. Every other field takes the value from
                ' the row above.
                beforeDataRow.JikkoKbn = replaceDataRow.JikkoKbn
                beforeDataRow.SearchPatternName = replaceDataRow.SearchPatternName
                beforeDataRow.KariKamokuNaibuIDFrom = replaceDataRow.KariKamokuNaibuIDFrom
                beforeDataRow.KariHojoNaibuIDFrom = replaceDataRow.KariHojoNaibuIDFrom
                beforeDataRow.KariKamokuNaibuIDTo = replaceDataRow.KariKamokuNaibuIDTo
                beforeDataRow.KariHojoNaibuIDTo = replaceDataRow.KariHojoNaibuIDTo
                beforeDataRow.KariRonriKbn = replaceDataRow.KariRonriKbn
                beforeDataRow.KashiKamokuNaibuIDFrom = replaceDataRow.KashiKamokuNaibuIDFrom
                beforeDataRow.KashiHojoNaibuIDFrom = replaceDataRow.KashiHojoNaibuIDFrom
                beforeDataRow.KashiKamokuNaibuIDTo = replaceDataRow.KashiKamokuNaibuIDTo
                beforeDataRow.KashiHojoNaibuIDTo = replaceDataRow.KashiHojoNaibuIDTo
                beforeDataRow.KessanShiwakeKbn = replaceDataRow.KessanShiwakeKbn
                beforeDataRow.DenpyoNumberFrom = replaceDataRow.DenpyoNumberFrom
                beforeDataRow.DenpyoNumberTo = replaceDataRow.DenpyoNumberTo
                beforeDataRow.NKingakuFrom = replaceDataRow.NKingakuFrom
                beforeDataRow.NKingakuTo = replaceDataRow.NKingakuTo
                beforeDataRow.Tekiyo1 = replaceDataRow.Tekiyo1
                beforeDataRow.Tekiyo2 = replaceDataRow.Tekiyo2
                beforeDataRow.Tekiyo3 = replaceDataRow.Tekiyo3
                beforeDataRow.TekiyoRonriKbn = replaceDataRow.TekiyoRonriKbn
                beforeDataRow.BumonKariKashiKbn = replaceDataRow.BumonKariKashiKbn
                beforeDataRow.BumonNaibuIDFrom = replaceDataRow.BumonNaibuIDFrom
                beforeDataRow.BumonNaibuIDTo = replaceDataRow.BumonNaibuIDTo
                beforeDataRow.InputKariKashiKbn = replaceDataRow.InputKariKashiKbn
                beforeDataRow.InputMatchKbn = replaceDataRow.InputMatchKbn
                beforeDataRow.NInputKbn = replaceDataRow.NInputKbn
                beforeDataRow.ZeiritsuKariKashiKbn = replaceDataRow.ZeiritsuKariKashiKbn
                beforeDataRow.ZeiritsuMatchKbn = replaceDataRow.ZeiritsuMatchKbn
                beforeDataRow.ZeiritsuKbn = replaceDataRow.ZeiritsuKbn
                beforeDataRow.KazeiKariKashiKbn = replaceDataRow.KazeiKariKashiKbn
                beforeDataRow.KazeiMatchKbn = replaceDataRow.KazeiMatchKbn
                beforeDataRow.KazeiKbnFrom = replaceDataRow.KazeiKbnFrom
                beforeDataRow.KazeiKbnTo = replaceDataRow.KazeiKbnTo
                beforeDataRow.SeikyuKariKashiKbn = replaceDataRow.SeikyuKariKashiKbn
                beforeDataRow.SeikyuMatchKbn = replaceDataRow.SeikyuMatchKbn
                beforeDataRow.NSeikyuKbn = replaceDataRow.NSeikyuKbn
                beforeDataRow.ZeikomiSanmanKbn = replaceDataRow.ZeikomiSanmanKbn
                beforeDataRow.KakuninMarkNaibuID = replaceDataRow.KakuninMarkNaibuID
                beforeDataRow.NFusenColorKbn = replaceDataRow.NFusenColorKbn
                beforeDataRow.FusenText = replaceDataRow.FusenText
                beforeDataRow.NaibuTorihikiKbn = replaceDataRow.NaibuTorihikiKbn
                beforeDataRow.DeleteKbn = replaceDataRow.DeleteKbn
                beforeDataRow.SortNumber = replaceDataRow.SortNumber
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("自分の位置と上隣のデータを複写する処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' 移動元の一連番号を元に移動元の行番号を検索する
    ''' </summary>
    ''' <param name="activePositionRow">行index</param>
    ''' <returns>行番号</returns>
    ''' <remarks></remarks>
    Private Function SearchFromIndex(ByVal activePositionRow As Integer) As Integer
        ' Maps a sheet row index to the index of its table row by scanning for SerialNumber =
        ' activePositionRow + 1 and stopping at the first match. Example: sheet row 0 finds the
        ' row with serial 1. If serials repeat, the lowest table index wins.
        Try
            Dim returnIndex As Integer = 0
            For k As Integer = 0 To m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Count - 1
                If activePositionRow + 1 = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(k).SerialNumber Then
                    returnIndex = k
                    Exit For
                End If
            Next
            ' If nothing matches, 0 is returned, which looks the same as a real match at index 0.
            Return returnIndex
        Catch ex As Exception
            ' After the message the function ends without a Return, so the caller receives the
            ' Integer default 0.
            UIUtil.ShowErrorMessage("移動元の一連番号を元に移動元の行番号を検索する処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' 移動先の一連番号を元に移動先の行番号を検索する
    ''' </summary>
    ''' <param name="activePositionRow">行index</param>
    ''' <returns>行index</returns>
    ''' <remarks></remarks>
    Private Function SearchToIndex(ByVal activePositionRow As Integer) As Integer
        ' Uses the same scan as SearchFromIndex but with no + 1: the argument is compared directly
        ' with SerialNumber. Callers pass activePositionRow to reach the row above, or
        ' activePositionRow + 2 to reach the row below.
        Try
            Dim returnIndex As Integer = 0
            For k As Integer = 0 To m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Count - 1
                If activePositionRow = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(k).SerialNumber Then
                    returnIndex = k
                    Exit For
                End If
            Next
            ' No match also yields 0 here. The Catch path gives 0 as well, because it falls off
            ' the end of the function.
            Return returnIndex
        Catch ex As Exception
            UIUtil.ShowErrorMessage("移動先の一連番号を元に移動先の行番号を検索する処理でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Function

    ''' <summary>
    ''' チェックボックスが変わっている時の処理
    ''' </summary>
    ''' <param name="activePositionRow">行index</param>
    ''' <remarks></remarks>
    Private Sub CheckBoxChange(ByVal activePositionRow As Integer)
        ' Flips JikkoKbn of the table row for the given sheet row between "1" and "0", and leaves
        ' any other value as it is. The row is found with the same + 1 serial rule as
        ' SearchFromIndex. If no serial matches, the row at index 0 is the one flipped. Only the
        ' table is changed here, not the sheet cell.
        Try
            Dim changeIndex As Integer = 0
            ' This loop repeats the SearchFromIndex scan inline, so the two must keep the same
            ' serial rule.
            For k As Integer = 0 To m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Count - 1
                If activePositionRow + 1 = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(k).SerialNumber Then
                    changeIndex = k
                    Exit For
                End If
            Next
            If m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(changeIndex).JikkoKbn.Equals("1") Then
                m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(changeIndex).JikkoKbn = "0"
            ElseIf m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(changeIndex).JikkoKbn.Equals("0") Then
                m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck(changeIndex).JikkoKbn = "1"
            End If
        Catch ex As Exception
            UIUtil.ShowErrorMessage("チェックボックス変更時にエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' シートにパターン名称をセットする
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub SetPatternName()
        ' Shows in the active sheet row the pattern held by m_PatternSetteiHolder. When m_AddFlag
        ' is set, the holder's row is first copied into the table. Then all pending changes in the
        ' table are accepted, and the sheet cells are filled or reset depending on whether the
        ' pattern name is empty.
        Try
            Dim activePositionRow As Integer
            Dim tempM_ZaiShiwakeErrCheck As ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheckRow

            '該当の行位置を取得する
            activePositionRow = shtSearchPattern.ActivePosition.Row
            'Holderに入っているはずのM_ZaiShiwakeErrCheckData
            tempM_ZaiShiwakeErrCheck = m_PatternSetteiHolder.ZaiShiwakeErrCheckDataRow
            ' Without m_AddFlag the table gets no new row, but the sheet is still refreshed from
            ' the holder's row below.
            If m_AddFlag = True Then
                Dim rowNumber As Integer = 0
                '行番号を取得する
                rowNumber = GetNumber()
                ' Both branches call HolderDataInsert, so the outcome does not depend on this
                ' comparison with GetNumber.
                If rowNumber < m_PatternSetteiHolder.ZaiShiwakeErrCheckDataRow.SerialNumber Then
                    '新規追加ならこちら
                    HolderDataInsert()
                Else
                    '元データ編集の時
                    HolderDataInsert()
                End If
            End If
            ' AcceptChanges marks every row in the table, including one just imported, as
            ' Unchanged and drops rows marked Deleted. Later RowState checks therefore see no
            ' pending edits.
            m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.AcceptChanges()
            ' tempM_ZaiShiwakeErrCheck was read from the holder before the import, so the sheet
            ' shows the holder's values rather than the imported copy.
            If Not tempM_ZaiShiwakeErrCheck.SearchPatternName.Equals(String.Empty) Then
                shtSearchPattern.Item(1, activePositionRow).Text = tempM_ZaiShiwakeErrCheck.SearchPatternName
                ' Column 0 carries the JikkoKbn value that CheckBoxChange toggles in the table,
                ' and column 1 shows the name. Both are enabled once a pattern exists.
                shtSearchPattern.Item(0, activePositionRow).Value = tempM_ZaiShiwakeErrCheck.JikkoKbn
                shtSearchPattern.Item(0, activePositionRow).Enabled = True
                shtSearchPattern.Item(1, activePositionRow).Enabled = True
                ' m_Cnt is set to the last table index, counting any row just imported.
                m_Cnt = m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck.Count - 1
            Else
                ' With no pattern name, column 0 is reset to "0" and locked, while column 1 is
                ' cleared but left editable so a name can still be entered.
                shtSearchPattern.Item(0, activePositionRow).Value = "0"
                shtSearchPattern.Item(0, activePositionRow).Enabled = False
                shtSearchPattern.Item(1, activePositionRow).Text = String.Empty
                shtSearchPattern.Item(1, activePositionRow).Enabled = True
            End If
        Catch ex As Exception
            ' Any assignment or import made before the failure stays in place, and the error is
            ' not rethrown.
            UIUtil.ShowErrorMessage("パターン名称が引き渡された時でエラーが発生しました。", ex, MessageBoxButtons.OK, MessageBoxIcon.Hand, False)
        End Try
    End Sub

    ''' <summary>
    ''' Holderのデーターを書式データセットに入れる
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HolderDataInsert()
        With m_ZaiShiwakeErrCheckData.M_ZaiShiwakeErrCheck
            ' Adds a copy of the holder's row to the table. ImportRow keeps the row's field values
            ' and RowState, and because it copies, later edits to the table row do not reach the
            ' holder's row. With no Try block here, an exception passes to SetPatternName, whose
            ' Catch shows it.
            .ImportRow(m_PatternSetteiHolder.ZaiShiwakeErrCheckDataRow)
        End With
    End Sub
#End Region

End Class
