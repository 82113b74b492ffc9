' Fills the Excel worksheets of a financial-statement report: the profit appropriation statement
' in two layouts, the officer list and the notes, and it deletes the sheets that are not to be
' output. Each Set method casts the report to EngineExcel, writes the header cells, and then walks
' its data rows with a row counter that advances one sheet row per record (the notes use up to
' three rows per record). Cell text goes through XlsCreator, while borders go through
' EngineExcel.LineSetting and SetUnderLien on the same report object. GetByte measures width as a
' Shift_JIS byte count, and that count decides between distributed and left or right alignment and
' where note lines wrap. ChangeGannen rewrites period strings, and fields such as m_OutputStyleRow
' and the m_*Flg flags are read here but never assigned.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports ExcelCreator
Imports Jalnorex.Ixvorio.Framework.Data


Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits Jalnorex.Ixvorio.Zai.Fw.Report.ZaiFwEditBase



#Region "'セット_複合差替   利益金処分計算書（貸借・損益）"
    ''' <summary>
    ''' Private Sub SetRiekikinShobun(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData, ByVal isHokoku As Boolean)
    ''' </summary>
    ''' <param name="report">レポート</param>
    ''' <param name="customInfo">情報データ</param>
    ''' <param name="isHokoku">複合フラグ</param>
    ''' <remarks>【複合差替】利益金処分計算書（貸借・損益）を書きこます</remarks>
    Private Sub SetRiekikinShobun(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData, ByVal isHokoku As Boolean)

        ' DirectCast throws InvalidCastException unless the report really is an EngineExcel; xls
        ' and m_report are two views of that one object, used for cell values and for border lines
        ' respectively.
        Dim xls As XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        Dim m_report As EngineExcel
        m_report = DirectCast(report, EngineExcel)

        ' isHokoku selects the sheet layout. The hokoku layout puts the period in E3/E4,
        ' left-aligned, and the other layout puts it in H3/H4, right-aligned. Both layouts put the
        ' client name in A3 from the first M_ZaiKessansho row.
        xls.Cell("A1").Value = customInfo.RiekikinShobunTitle
        xls.Cell("A1").Attr.PosHorz = ExcelCreator.xlPosHorz.Center
        If isHokoku Then
            xls.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            xls.Cell("A3").Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            ' Ji and Itaru are prefixed to the period strings after ChangeGannen; for example, "令和
            ' 1年4月1日" becomes "令和元年4月1日".
            xls.Cell("E3").Str = Ji + ChangeGannen(customInfo.FromNendo)
            xls.Cell("E3").Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            xls.Cell("E4").Str = Itaru + ChangeGannen(customInfo.ToNendo)
            xls.Cell("E4").Attr.PosHorz = ExcelCreator.xlPosHorz.Left
        Else
            xls.Cell("A3").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            xls.Cell("A3").Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            xls.Cell("H3").Str = Ji + ChangeGannen(customInfo.FromNendo)
            xls.Cell("H3").Attr.PosHorz = ExcelCreator.xlPosHorz.Right
            xls.Cell("H4").Str = Itaru + ChangeGannen(customInfo.ToNendo)
            xls.Cell("H4").Attr.PosHorz = ExcelCreator.xlPosHorz.Right
        End If

        ' Sets the first data row: 6 for the hokoku layout and 7 otherwise. Each record then takes
        ' the next row, so with 5 records the non-hokoku layout fills rows 7–11.
        Dim i As Integer
        If isHokoku Then
            i = 6
        Else
            i = 7
        End If

        'リストの作成
        Dim sCell As String = String.Empty
        Dim TiAccount As String = String.Empty
        Dim TiAmount As String
        Dim TdAccount As String = String.Empty
        Dim TdAmount As String
        'セルの指定
        If isHokoku Then
            ' The unit caption is formatted through TaniFormat into I4 in the hokoku layout, but
            ' written raw into H6 in the other layout.
            xls.Cell("I4").Str = String.Format(TaniFormat, customInfo.Tanni)
            xls.Cell("I4").Attr.PosHorz = ExcelCreator.xlPosHorz.Right
        Else
            xls.Cell("H6").Str = customInfo.Tanni
            xls.Cell("H6").Attr.PosHorz = ExcelCreator.xlPosHorz.Right
        End If
        If isHokoku Then
            TiAmount = "G"
            TdAmount = "I"
        Else
            TiAmount = "F"
            TdAmount = "H"
        End If

        '## 2011/06/27 ADD Start
        '行に罫線を引くのためRev2で修正
        For Each row As CZaiKessanshoRiekikinShobunData.C_ZaiKessanshoRiekikinShobunRow In _
            customInfo.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Rows
            '## 2011/06/27 ADD End

            '勘定科目の値をセルに書き込む
            If row.KomokuID = 1000 OrElse row.KomokuID = 6000 Then
                ' KomokuID 1000 and 6000 rows start in column B; every other item is indented to
                ' column C. sCell keeps the address that was used, so the alignment code below
                ' acts on the right cell.
                sCell = "B" + i.ToString
                xls.Cell(sCell).Str = row.LineItemName
                xls.Cell(sCell).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            Else
                sCell = "C" + i.ToString
                xls.Cell(sCell).Str = row.LineItemName
            End If
            ' For items 1001 and 5000, names of at most 16 Shift_JIS bytes (8 full-width
            ' characters) are distributed across the cell; longer names stay left-aligned so they
            ' are not squeezed.
            If row.KomokuID = 1001 OrElse row.KomokuID = 5000 Then
                If GetByte(row.LineItemName) <= 16 Then
                    xls.Cell(sCell).Attr.PosHorz = ExcelCreator.xlPosHorz.Dist1 '均等割付
                Else
                    xls.Cell(sCell).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
                End If
            Else
                xls.Cell(sCell).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            End If

            ' Builds the address from the column letter and the row, e.g. "F7" for the first row
            ' in the non-hokoku layout.
            TiAccount = TiAmount & i.ToString
            xls.Cell(TiAccount).Value = row.NKingaku1
            xls.Cell(TiAccount).Attr.PosHorz = ExcelCreator.xlPosHorz.Right

            TdAccount = TdAmount & i.ToString
            ' For items 1001 and 5000, a negative Kingaku2 is written as its absolute value, e.g.
            ' -1500 becomes 1500. Every other case writes NKingaku2.
            If row.KomokuID = 1001 OrElse row.KomokuID = 5000 Then
                If row.Kingaku2 < 0 Then
                    xls.Cell(TdAccount).Value = row.Kingaku2 * -1
                Else
                    xls.Cell(TdAccount).Value = row.NKingaku2
                End If
            Else
                xls.Cell(TdAccount).Value = row.NKingaku2
            End If

            xls.Cell(TdAccount).Attr.PosHorz = ExcelCreator.xlPosHorz.Right

            If isHokoku Then
                '## 2011/04/25 UPD Start
                '位置ズレFix 左と右の勘定科目の罫線来り入れ（複合差し替え）
                'rev12修正
                SetUnderLien(row.KasenKbnC, "G" & i, m_report, True)
                '中央の罫線（ver13の女罫線）無い場合ある場合
                SetUnderLien(row.KasenKbnR, "I" & i, m_report, True)
            Else
                SetUnderLien(row.KasenKbnL, "A" & i & ":" + "D" & i, m_report, False)
                SetUnderLien(row.KasenKbnC, "E" & i & ":" & "F" & i, m_report, False)
                SetUnderLien(row.KasenKbnR, "G" & i & ":" & "H" & i, m_report, False)

                'Rev1-2 横罫線追加 2013-8-26
                m_report.LineSetting("A" & i.ToString, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlThin, 8)
                m_report.LineSetting("D" & i.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlSingleDouble, 8)
                m_report.LineSetting("F" & i.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlSingleDouble, 8)
                m_report.LineSetting("H" & i.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlThin, 8)
            End If
            '## 2011/04/25 UPD End

            i = i + 1
        Next

        ' Renames the sheet only after all rows are written.
        xls.SheetName = "利益金処分計算書"
    End Sub


    ''' <summary>
    ''' Private Sub SetHikakuRiekikinShobun(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)
    ''' </summary>
    ''' <param name="report">レポート</param>
    ''' <param name="customInfo">情報データ</param>
    ''' <remarks>【複合差替】利益金処分計算書（比較損益）を書きこます</remarks>
    Private Sub SetHikakuRiekikinShobun(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)

        ' Same cast as in the other Set methods; it throws if the report is not an EngineExcel.
        Dim xls As XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        Dim m_report As EngineExcel
        m_report = DirectCast(report, EngineExcel)

        '書式設定
        xls.Cell("A1").Value = customInfo.RiekikinShobunTitle
        xls.Cell("A1").Attr.PosHorz = ExcelCreator.xlPosHorz.Center
        ' In this comparison layout the period sits at the far right in O3/O4, because the table
        ' spans columns A to O.
        xls.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
        xls.Cell("A3").Attr.PosHorz = ExcelCreator.xlPosHorz.Left
        xls.Cell("O3").Str = Ji + ChangeGannen(customInfo.FromNendo)
        xls.Cell("O3").Attr.PosHorz = ExcelCreator.xlPosHorz.Right
        xls.Cell("O4").Str = Itaru + ChangeGannen(customInfo.ToNendo)
        xls.Cell("O4").Attr.PosHorz = ExcelCreator.xlPosHorz.Right


        ' The unit is repeated above each of the three money columns: current period (G), prior
        ' period (J) and change (M).
        xls.Cell("G6").Str = customInfo.Tanni
        xls.Cell("G6").Attr.PosHorz = ExcelCreator.xlPosHorz.Right
        xls.Cell("J6").Str = customInfo.Tanni
        xls.Cell("J6").Attr.PosHorz = ExcelCreator.xlPosHorz.Right
        xls.Cell("M6").Str = customInfo.Tanni
        xls.Cell("M6").Attr.PosHorz = ExcelCreator.xlPosHorz.Right


        '## 2011/8/23 ADD Start シ-49
        If customInfo.KessanshoShiji.ZenkiOutputKingaku = 0 Then
            '前期
            xls.Cell("J5").Value = ZenkihiTitleZenKi
        ElseIf customInfo.KessanshoShiji.ZenkiOutputKingaku = 1 Then
            '前年同月
            xls.Cell("J5").Value = ZenkihiTitleZenNenDouGetu
        End If
        ' J5 gets the "prior period" title when ZenkiOutputKingaku is 0 and the "same month last
        ' year" title when it is 1. Any other value leaves J5 unwritten, but it is still centred.
        xls.Cell("J5").Attr.PosHorz = ExcelCreator.xlPosHorz.Center
        '## 2011/8/23 ADD End

        'リストの作成
        Dim i As Integer = 7
        ' Cell addresses are rebuilt for each record from the row counter, which starts at 7.
        Dim sCell As String = String.Empty
        Dim TaccountKingaku1 As String = String.Empty
        Dim TaccountZenkiKingaku As String = String.Empty
        Dim TdAccountZogengaku As String = String.Empty
        Dim TAccountHiritsu As String = String.Empty

        For Each row As CZaiKessanshoRiekikinShobunData.C_ZaiKessanshoRiekikinShobunRow In _
            customInfo.CZaiKessanshoRiekikinShobun.C_ZaiKessanshoRiekikinShobun.Rows

            '勘定科目の値をセルに書き込む
            If row.KomokuID = 1000 OrElse row.KomokuID = 6000 Then
                ' The distributed-alignment check is nested in the Else branch, so it only ever
                ' applies to the indented column-C names.
                sCell = "B" + i.ToString
                xls.Cell(sCell).Str = row.LineItemName
                xls.Cell(sCell).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            Else
                sCell = "C" + i.ToString
                xls.Cell(sCell).Str = row.LineItemName

                If row.KomokuID = 1001 OrElse row.KomokuID = 5000 Then
                    If GetByte(row.LineItemName) <= 16 Then
                        xls.Cell(sCell).Attr.PosHorz = ExcelCreator.xlPosHorz.Dist1 '均等割付
                    Else
                        xls.Cell(sCell).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
                    End If
                Else
                    xls.Cell(sCell).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
                End If
            End If

            'Rev1.9 2014/01/17
            '４番目と７番目は空白
            If True = (row.KomokuID = 4000 OrElse row.KomokuID = 7000) Then
                ' Rows for KomokuID 4000 and 7000 get their name only. The jump skips every amount
                ' cell and goes straight to the borders, and the second jump below also leaves out
                ' their inner column dividers.
                GoTo L_JUMP1
            End If

            '当年度
            TaccountKingaku1 = "G" & i.ToString
            ' Current-period amounts go in G and prior-period amounts go in J, on the same row.
            TaccountZenkiKingaku = "J" & i.ToString

            '## 2011/07/18 UPD Start
            'マイナス表示をカッコで出力されませんでした
            If (row.KomokuID = 1001 OrElse row.KomokuID = 5000) AndAlso row.Kingaku1 < 0 AndAlso row.ZenkiKingaku < 0 Then
                ' Both amounts are negated only when the item is 1001 or 5000 and both values are
                ' negative, e.g. -200 and -300 become 200 and 300. If only one value is negative
                ' (-200 and 300), both are written from the N-prefixed fields instead.
                xls.Cell(TaccountKingaku1).Value = row.Kingaku1 * -1
                xls.Cell(TaccountZenkiKingaku).Value = row.ZenkiKingaku * -1
                '## 2011/07/18 UPD End
            Else
                xls.Cell(TaccountKingaku1).Value = row.NKingaku1
                xls.Cell(TaccountZenkiKingaku).Value = row.NZenkiKingaku
            End If

            xls.Cell(TaccountKingaku1).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
            ' KoteiFormat is applied to the three money columns but not to the ratio in O.
            xls.Cell(TaccountKingaku1).Attr.Format = KoteiFormat
            xls.Cell(TaccountZenkiKingaku).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
            xls.Cell(TaccountZenkiKingaku).Attr.Format = KoteiFormat

            '増減額
            TdAccountZogengaku = "M" & i.ToString
            ' Column M holds the change against the prior period, taken as is from
            ' NZenkihiZogengaku.
            xls.Cell(TdAccountZogengaku).Value = row.NZenkihiZogengaku
            xls.Cell(TdAccountZogengaku).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
            xls.Cell(TdAccountZogengaku).Attr.Format = KoteiFormat

            '対前期比率
            TAccountHiritsu = "O" & i.ToString


            ' Column O holds the ratio against the prior period, with no number format set here.
            xls.Cell(TAccountHiritsu).Value = row.NZenkihi

            xls.Cell(TAccountHiritsu).Attr.PosHorz = ExcelCreator.xlPosHorz.Right

L_JUMP1:
            ' Every row, including the blank 4000/7000 rows, gets one underline across the full
            ' A:O width, driven by KasenKbnL alone.
            SetUnderLien(row.KasenKbnL, "A" & i & ":" + "O" & i, m_report, False)
            '横罫線追加
            m_report.LineSetting("A" & i.ToString, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlThin, 8)
            If True = (row.KomokuID = 4000 OrElse row.KomokuID = 7000) Then
                GoTo L_JUMP2
            End If
            ' The single-double dividers right of E, H, K and N separate the name, current, prior,
            ' change and ratio columns. Rows 4000/7000 never reach this point.
            m_report.LineSetting("E" & i.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlSingleDouble, 8)
            m_report.LineSetting("H" & i.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlSingleDouble, 8)
            m_report.LineSetting("K" & i.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlSingleDouble, 8)
            m_report.LineSetting("N" & i.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlSingleDouble, 8)
L_JUMP2:
            ' The thin right outer edge on O is drawn for every row, so the table frame stays
            ' closed across the blank rows.
            m_report.LineSetting("O" & i.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlThin, 8)
            i = i + 1
        Next

        ' Gives this sheet the same name as the sheet in the other layout.
        xls.SheetName = "利益金処分計算書"

    End Sub


#End Region


#Region "'セット_役員"

    ''' <summary>
    ''' Private Sub SetYakuin(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)
    ''' </summary>
    ''' <param name="report">レポート</param>
    ''' <param name="customInfo">情報データ</param>
    ''' <remarks>役員のセットする</remarks>
    Private Sub SetYakuin(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)

        ' Only XlsCreator is needed here, because this sheet draws no border lines.
        Dim xls As XlsCreator = DirectCast(report, EngineExcel).xlsCreator

        Dim yakushokuSelect As ZaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayakuRow()
        Dim yakushokuSelect2 As ZaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayakuRow()


        ' The fixed header cells are text 1 in A2, the first date in B5 and the client name in C7,
        ' all from the first row of M_ZaiKessansho.
        xls.Cell("A2").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).YakuinText1
        xls.Cell("A2").Attr.PosHorz = ExcelCreator.xlPosHorz.Left

        xls.Cell("B5").Str = ChangeGannen(customInfo.YakuinDate1)
        xls.Cell("B5").Attr.PosHorz = ExcelCreator.xlPosHorz.Left

        xls.Cell("C7").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).YakuinkomonsakiName
        xls.Cell("C7").Attr.PosHorz = ExcelCreator.xlPosHorz.Left

        ' The first group is the rows whose YakushokuKbn is '0'. DataTable.Select keeps the
        ' table's row order and returns an empty array when nothing matches.
        Dim yakushoku As String = "YakushokuKbn = '0'"
        yakushokuSelect = CType(customInfo.YakushokuDs.M_ZaiKessanshoYakuinKansayaku.Select(yakushoku), ZaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayakuRow())
        ' The counter is incremented before each write, so the first officer lands on row 9. With
        ' no officers, i stays at 8 and nothing is written.
        Dim i As Integer = 8
        For k As Integer = 0 To yakushokuSelect.Length - 1
            i = i + 1
            ' Row height is set through column A, which applies to the whole sheet row.
            xls.Cell("A" & i.ToString()).RowHeight = YakuinRowHeigh30
            ' Titles longer than 10 Shift_JIS bytes (more than five full-width characters) are
            ' right-aligned; shorter ones are distributed to fill the cell.
            If GetByte(yakushokuSelect(k).YakushokuName) > 10 Then
                xls.Cell("E" & i.ToString()).Str = yakushokuSelect(k).YakushokuName
                xls.Cell("E" & i.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
                xls.Cell("E" & i.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Top
            Else
                xls.Cell("E" & i.ToString()).Str = yakushokuSelect(k).YakushokuName
                xls.Cell("E" & i.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Dist1
                xls.Cell("E" & i.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Top
            End If
            xls.Cell("G" & i.ToString()).Str = yakushokuSelect(k).YakuinName
            xls.Cell("G" & i.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            xls.Cell("G" & i.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Top
        Next

        ' The following blocks are placed relative to the last officer row. For example, with
        ' three officers (rows 9–11), Text2 goes in row 13, Text3 in 14, the second date in 17,
        ' and the second group starts at row 19.
        i = i + 2
        xls.Cell("A" & i.ToString()).Str = customInfo.KessanshoDs.M_ZaiKessansho(0).YakuinText2
        xls.Cell("A" & i.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
        i = i + 1
        xls.Cell("A" & i.ToString()).Str = customInfo.KessanshoDs.M_ZaiKessansho(0).YakuinText3
        xls.Cell("A" & i.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Left

        i = i + 3

        xls.Cell("B" & i.ToString()).Str = ChangeGannen(customInfo.YakuinDate2)
        xls.Cell("B" & i.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Left

        ' The second group (YakushokuKbn '1') uses the same two-column layout as the first group.
        Dim yakushoku2 As String = "YakushokuKbn = '1'"
        yakushokuSelect2 = CType(customInfo.YakushokuDs.M_ZaiKessanshoYakuinKansayaku.Select(yakushoku2), ZaiKessanshoYakuinKansayakuData.M_ZaiKessanshoYakuinKansayakuRow())
        i = i + 1
        For j As Integer = 0 To yakushokuSelect2.Length - 1
            i = i + 1
            xls.Cell("A" & i.ToString()).RowHeight = YakuinRowHeigh30
            If GetByte(yakushokuSelect2(j).YakushokuName) > 10 Then
                xls.Cell("E" & i.ToString()).Str = yakushokuSelect2(j).YakushokuName
                xls.Cell("E" & i.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Right
                xls.Cell("E" & i.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Top
            Else
                xls.Cell("E" & i.ToString()).Str = yakushokuSelect2(j).YakushokuName
                xls.Cell("E" & i.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Dist1
                xls.Cell("E" & i.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Top
            End If
            xls.Cell("G" & i.ToString()).Str = yakushokuSelect2(j).YakuinName
            xls.Cell("G" & i.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            xls.Cell("G" & i.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Top
        Next

    End Sub
#End Region

#Region "'セット_注記"
    ''' <summary>
    ''' Private Sub SetCyuki(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)
    ''' </summary>
    ''' <param name="report">レポート</param>
    ''' <param name="customInfo">情報データ</param>
    ''' <remarks>注記のする</remarks>
    Private Sub SetCyuki(ByVal report As EngineBase, ByVal customInfo As ZaiKsKessanshoResultData)

        ' The notes sheet is written from ZaiKessanshoChukiDs, with one block per note record.
        Dim xls As XlsCreator = DirectCast(report, EngineExcel).xlsCreator

        ' Holds the line count of the current note after wrapping, and later sets that note's
        ' detail row height.
        Dim maxCyugi As Double = 1

        '事業年度
        '## 2011/10/02 ADD Start
        If m_OutputStyleRow.KessanJigyoNendoKbn = True Then
            ' The period (E1/E2) and the client name (A1) appear only when the matching
            ' m_OutputStyleRow flags are True.
            xls.Cell("E1").Str = Ji + ChangeGannen(customInfo.FromNendo)
            xls.Cell("E1").Attr.PosHorz = ExcelCreator.xlPosHorz.Right '右詰め
            xls.Cell("E2").Str = Itaru + ChangeGannen(customInfo.ToNendo)
            xls.Cell("E2").Attr.PosHorz = ExcelCreator.xlPosHorz.Right '右詰め
        End If

        If m_OutputStyleRow.KessanKomonsakiNameKbn = True Then
            '表紙名称
            xls.Cell("A1").Str = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            '##  左詰め
            xls.Cell("A1").Attr.PosHorz = ExcelCreator.xlPosHorz.Left
        End If

        ' B6 holds the general note text; the note blocks start on the row below it.
        xls.Cell("B6").Str = customInfo.Chuki
        '## 2011/06/16 左詰め
        xls.Cell("B6").Attr.PosHorz = ExcelCreator.xlPosHorz.Left

        ' The sentinel makes sure the first record always opens a heading. After that, a heading
        ' is written each time DaiKomokuID differs from the previous record, so the records must
        ' arrive grouped, or a heading is repeated.
        Dim DaikomokuID As Integer = -999999999
        Dim C_ZaiKessanshoChuki As CZaiKessanshoChukiData.C_ZaiKessanshoChukiDataTable = customInfo.ZaiKessanshoChukiDs.C_ZaiKessanshoChuki
        ' row1 is advanced before each write, so a record uses a heading row (only when the group
        ' changes), a sub-heading row and a detail row.
        Dim row1 As Integer = 6
        For R As Integer = 0 To C_ZaiKessanshoChuki.Count - 1
            '大見出し項目キー = 注記．大見出し項目_IDの場合
            If DaikomokuID <> C_ZaiKessanshoChuki(R).DaiKomokuID Then
                ' A heading row puts the numbering in A and the name in 【】 in B, at height 36 and
                ' font size FontSiz12.
                row1 = row1 + 1
                '	番号＋大見出し項目名を出力
                xls.Cell("A" & row1.ToString()).Str = C_ZaiKessanshoChuki(R).Numbering
                xls.Cell("A" & row1.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
                xls.Cell("A" & row1.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Bottom
                xls.Cell("B" & row1.ToString()).Str = "【" & C_ZaiKessanshoChuki(R).DaiKomokuName & "】"
                xls.Cell("B" & row1.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
                xls.Cell("B" & row1.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Bottom
                xls.Cell("A" & row1.ToString()).RowHeight = 36
                xls.Cell("B" & row1.ToString()).Attr.FontPoint = FontSiz12

            End If
            ' Remembers the group of this record so that the next record can detect a change.
            DaikomokuID = C_ZaiKessanshoChuki(R).DaiKomokuID

            ' The sub-heading row in C gets a fixed height of 36, bottom-aligned.
            row1 = row1 + 1
            '[C列]に「小見出し項目」を出力
            xls.Cell("C" & row1.ToString()).Str = C_ZaiKessanshoChuki(R).ShoKomokuName
            xls.Cell("C" & row1.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            xls.Cell("C" & row1.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Bottom
            '注記
            xls.Cell("C" & row1.ToString()).RowHeight = 36

            ' The detail text goes on the row after the sub-heading.
            row1 = row1 + 1

            Dim Key As String
            'PALRevBegin Rev1.1
            Dim rtf As New System.Windows.Forms.RichTextBox
            rtf.Rtf = C_ZaiKessanshoChuki(R).ChukiNaiyo
            ' Each output line may hold at most 80 Shift_JIS bytes, where full-width characters
            ' count as 2 and half-width characters as 1.
            Const PagewidthMaxLength As Integer = 80
            If rtf.Lines.Length > 0 Then
                Dim k As Integer = 0
                ' rtf.Lines is read again on every pass, so a line created by a split is itself
                ' checked and split again when it is still too wide.
                Do
                    'Rev1.5 全角円マーク未対応 2013-04-04
                    Key = rtf.Lines(k)
                    If GetByte(Key) > PagewidthMaxLength Then
                        Dim s1 As Integer = 0
                        Dim j As Integer = 0
                        ' Adds character widths until the line is full. On exactly 80 bytes, j
                        ' stays on the character that fills it. If the next character would pass
                        ' 80, j steps back one: for example, 79 bytes followed by a full-width
                        ' character breaks after byte 79, and the character moves down.
                        Do
                            Dim byte1 As Integer = GetByte(Key.Substring(j, 1))
                            If s1 + byte1 = PagewidthMaxLength Then
                                Exit Do
                            ElseIf s1 + byte1 > PagewidthMaxLength Then
                                j = j - 1
                                Exit Do
                            Else
                                s1 = s1 + byte1
                                j = j + 1
                            End If
                        Loop
                        Dim pos As Integer = 0
                        For r0 As Integer = 0 To k - 1
                            pos = pos + rtf.Lines(r0).Length + 1
                        Next
                        rtf.SelectionStart = pos + j
                        rtf.SelectionLength = 1
                        ' Replacing character j with itself plus vbLf inserts the break right
                        ' after it.
                        rtf.SelectedText = rtf.SelectedText & vbLf
                        ' Qi minus HV is the number of leading spaces on the new continuation
                        ' line; for "  xyz", 5 - 3 = 2. Those spaces are removed so that the
                        ' wrapped text does not start indented.
                        Dim Qi As Integer = rtf.Lines(k + 1).Length
                        Dim HV As Integer = rtf.Lines(k + 1).TrimStart(" "c).Length
                        If Qi > HV Then
                            pos = 0
                            ' This time the offset is summed through line k, so pos points at the
                            ' start of the continuation line k+1.
                            For r1 As Integer = 0 To k
                                pos = pos + rtf.Lines(r1).Length + 1
                            Next
                            rtf.SelectionStart = pos
                            rtf.SelectionLength = Qi - HV
                            rtf.SelectedText = ""
                        End If
                    End If
                    k = k + 1
                Loop While rtf.Lines.Length > k
            End If
            ' The line count is taken after wrapping, so each split adds to the row height.
            maxCyugi = rtf.Lines.Length
            ' The plain text, including the inserted breaks, is written to D. D:E is then merged,
            ' top-left aligned and set to wrap.
            xls.Cell("D" & row1.ToString()).Value = rtf.Text
            'PALRevEnd
            '注記詳細
            xls.Cell("D" & row1.ToString() & ":E" & row1.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Left
            '##上詰め
            xls.Cell("D" & row1.ToString() & ":E" & row1.ToString()).Attr.PosVert = ExcelCreator.xlPosVert.Top

            'paltocell ComArrReturn
            xls.Cell("D" & row1.ToString() & ":E" & row1.ToString()).Attr.OverReturn = True            'エクセルの文字列の折り返し

            xls.Cell("D" & row1.ToString() & ":E" & row1.ToString()).Attr.Joint = True              '結合セル

            ' The count is clamped to the range 1–30, so the height runs from one to thirty
            ' ChuKiDetailRowHeight units; for example, 45 lines give 30 units.
            If maxCyugi > 30 Then
                maxCyugi = 30
            ElseIf maxCyugi = 0 Then
                maxCyugi = 1
            End If

            xls.Cell("A" & row1.ToString()).RowHeight = ChuKiDetailRowHeight * maxCyugi '注記詳細

            ' A new RichTextBox is created for each note and released at the end of that note's
            ' block.
            rtf.Dispose()
        Next

        ' The office name goes three rows below the last detail row, right-aligned in E, only when
        ' its flag is set.
        If m_OutputStyleRow.KessanKaikeiJimushoNameKbn = True Then
            row1 = row1 + 3
            xls.Cell("E" & row1.ToString()).Str = customInfo.JimushoName
            xls.Cell("E" & row1.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.Right '右詰め
        End If

    End Sub


#End Region

    ''' <summary>
    ''' 'データ無し_シートの削除
    ''' </summary>
    ''' <param name="report"></param>
    ''' <remarks></remarks>
    Private Sub DeleteNoOutputSheet(ByVal report As EngineBase)

        '貸借対照表
        If m_HyoshiOutputFlg.Equals("0") = False Then
            ' m_HyoshiOutputFlg holds one cover code from "0" to "5". Every cover sheet whose code
            ' differs is deleted, so at most one cover remains, and none remains when the flag
            ' matches no code.
            report.SheetDelete(Hyoshi0)                  '表紙
        End If
        If m_HyoshiOutputFlg.Equals("1") = False Then
            report.SheetDelete(Hyoshi1)
        End If
        If m_HyoshiOutputFlg.Equals("2") = False Then
            report.SheetDelete(Hyoshi2)
        End If
        If m_HyoshiOutputFlg.Equals("3") = False Then
            report.SheetDelete(Hyoshi3)
        End If
        If m_HyoshiOutputFlg.Equals("4") = False Then
            report.SheetDelete(Hyoshi4)
        End If
        If m_HyoshiOutputFlg.Equals("5") = False Then
            report.SheetDelete(Hyoshi5)
        End If

        '勘定科目内訳明細書
        If m_KanjoBSOutputFlg = False Then
            ' From here on, each sheet is deleted when its Boolean output flag is False, so only
            ' the selected sheets remain in the workbook.
            report.SheetDelete(KanjoBS)                   '貸借対照表
        End If
        If m_KanjoPLOutputFlg = False Then
            report.SheetDelete(KanjoPL)               '損益計算書
        End If
        If m_KanjoHankanhiTanaoroshiOutputFlg = False Then
            report.SheetDelete(KanjoHankanhiTanaoroshi)             '販管費及び棚卸高の
        End If
        If m_KanjoSeizoGenkaOutputFlg = False Then
            report.SheetDelete(KanjoSeizoGenka)                 '子会社製造原価明細書
        End If

        '複合差替
        If m_HoKokuBSOutputFlg = False Then
            report.SheetDelete(HoKokuBS)                 '貸借対照表
        End If
        If m_HoKokuPLOutputFlg = False Then
            report.SheetDelete(HoKokuPL)                 '損益計算書
        End If
        If m_HoKokuSeizoGenkaOutputFlg = False Then
            report.SheetDelete(HokokuSeizoGenka)        '製造原価報告書
        End If

        '比較複合差替
        If m_HikakuBSShisanOutputFlg = False Then
            report.SheetDelete(HikakuBSShisan)            '貸借対照表(資産の部）
        End If
        If m_HikakuBSShisanKoseihiOutputFlg = False Then
            report.SheetDelete(HikakuBSShisanKoseihi)               '貸借対照表(資産の部）構成比
        End If
        'Rev1-2 貸借構成比 2013-8-26
        If m_HikakuBSFuSekiJunShisanOutputFlg = False Then
            report.SheetDelete(HikakuBSFuSekiJunShisan)               '固定資産及び純資産の部
        End If
        If m_HikakuBSFuSekiJunShisanKoseihiOutputFlg = False Then
            report.SheetDelete(HikakuBSFuSekiJunShisanKoseihi)               '固定資産及び純資産の部
        End If
        If m_HikakuPLOutputFlg = False Then
            report.SheetDelete(HikakuPL)                '損益計算書
        End If
        If m_HikakuPLKoseihiOutputFlg = False Then
            report.SheetDelete(HikakuPLKoseihi)             '損益計算書構成比
        End If
        If m_HikakuHankanhiTanaoroshiOutputFlg = False Then
            report.SheetDelete(HikakuHankanhiTanaoroshi)   '販管費及び棚卸高明細書
        End If
        If m_HikakuHankanhiTanaoroshiKoseihiOutputFlg = False Then
            report.SheetDelete(HikakuHankanhiTanaoroshiKoseihi)              '病院単体販管費及び棚卸高明細書構成比
        End If
        If m_HikakuSeizoGenkaOutputFlg = False Then
            report.SheetDelete(HikakuSeizoGenka)              '当年度製造原価報告書
        End If
        If m_HikakuSeizoGenkaKoseihiOutputFlg = False Then
            report.SheetDelete(HikakuSeizoGenkaKoseihi)              '当年度製造原価報告書構成比
        End If


        '縦部門
        If m_KabuYoko = False Then
            ' The cross-section, vertical-report and vertical-table sheets are each deleted on
            ' their own flag.
            report.SheetDelete(KabuYoko)
        End If

        '縦報告
        If m_TateHokoku = False Then
            report.SheetDelete(TateHokoku)
        End If
        '縦表形式
        If m_KabuTateHyoKeiShiki = False Then
            report.SheetDelete(KabuTateHyoKeiShiki)
        End If

        '利益金処分計算書
        If m_KanjoRiekikinShobun = False Then
            ' Each of the three appropriation layouts has its own flag, so any combination of them
            ' can remain.
            report.SheetDelete(KanjoRiekikinShobun)
        End If
        '利益金処分計算書（複合差替)
        If m_HokokuRiekikinShobun = False Then
            report.SheetDelete(HokokuRiekikinShobun)
        End If
        '利益金処分計算書（比較複合差替)
        If m_HikakuRiekikinShobun = False Then
            report.SheetDelete(HikakuRiekikinShobun)
        End If

        '注記
        If m_Cyuki = False Then
            ' The notes and officer sheets are removed when their flags are False.
            report.SheetDelete(Cyuki)
        End If

        '役員
        If m_Yakuin = False Then
            report.SheetDelete(Yakuin)
        End If

    End Sub

    ''' <summary>
    ''' 文字列のバイト数（Shift_JIS）を取得する
    ''' </summary>
    ''' <param name="stTarget">対象文字列</param>
    ''' <returns>バイト数</returns>
    ''' <remarks></remarks>
    Private Function GetByte(ByVal stTarget As String) As Integer
        ' Returns 0 for Nothing. Otherwise it returns the Shift_JIS byte count, e.g. 4 for "役員"
        ' and 3 for "abc". Callers use this count as a display width.
        If stTarget IsNot Nothing Then
            Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(stTarget)
        End If
        Return 0
    End Function

    ''' <summary>
    ''' 「 1年」を「元年」に変換する
    ''' </summary>
    ''' <param name="text">対象文字列</param>
    ''' <returns>変換後の文字列</returns>
    ''' <remarks></remarks>
    Private Function ChangeGannen(ByVal text As String) As String
        ' Replaces every occurrence of " 1年" with "元年", including the leading space. "10年" and
        ' "11年" do not contain that sequence and are left unchanged.
        text = text.Replace(" 1年", "元年")
        Return text
    End Function

    ''' <summary>
    ''' 名称括弧（前）を取得する
    ''' </summary>
    ''' <param name="meishoKakkoKbn">名称括弧区分</param>
    ''' <returns>括弧</returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoF(ByVal meishoKakkoKbn As String) As String
        ' Codes "1", "2" and "3" give 【, 〔 and （; any other code returns Nothing. GetMeishoKakkoR
        ' maps the same codes to the matching closing brackets.
        Dim kakko As String = Nothing
        If meishoKakkoKbn.Equals("1") Then
            kakko = "【"
        ElseIf meishoKakkoKbn.Equals("2") Then
            kakko = "〔"
        ElseIf meishoKakkoKbn.Equals("3") Then
            kakko = "（"
        End If
        Return kakko
    End Function

    ''' <summary>
    ''' 名称括弧（後）を取得する
    ''' </summary>
    ''' <param name="meishoKakkoKbn">名称括弧区分</param>
    ''' <returns>括弧</returns>
    ''' <remarks></remarks>
    Private Function GetMeishoKakkoR(ByVal meishoKakkoKbn As String) As String
        ' Returns the closing bracket that matches GetMeishoKakkoF for the same code, or Nothing
        ' for an unknown code.
        Dim kakko As String = Nothing
        If meishoKakkoKbn.Equals("1") Then
            kakko = "】"
        ElseIf meishoKakkoKbn.Equals("2") Then
            kakko = "〕"
        ElseIf meishoKakkoKbn.Equals("3") Then
            kakko = "）"
        End If
        Return kakko
    End Function

End Class
