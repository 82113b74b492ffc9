' Fills Excel report sheets through the ExcelCreator object held by an EngineExcel: one sheet for
' a period income statement or manufacturing cost report, and one for the selling and
' administrative expense breakdown and/or the inventory breakdown. SetKanjoPLSeizoGenka writes the
' header cells and one row per balance record into columns A to M, then optional note rows and the
' sheet name. SetKanjoHankanhiTanaoroshi writes the header(s) and passes each data table to
' SetHankanhiTanaoroshiMeisai, which writes columns A to G. The field m_RowCnt is shared state:
' the detail writer leaves the next row in it, and the inventory section reads it to append below
' the expense section, so the expense part must run first.
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Utility
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Report.Base

Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.UI.Base

Imports Jalnorex.Ixvorio.Framework.Library.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library

Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 試算表データ印刷クラス
''' </summary>
''' <remarks></remarks>
Partial Public Class ZaiKsKessanshoOutputEdit_exl
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' 期間指定損益計算書書式
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <remarks></remarks>
    Private Sub SetKanjoPLSeizoGenka(ByVal report As EngineBase, _
                               ByVal customInfo As ZaiKsKessanshoResultData, _
                        ByVal dataSource As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable, _
                        ByVal reportSyoriKbn As Integer)

        ' Both casts require the engine passed in to be an EngineExcel; any other EngineBase fails
        ' the cast before any cell is written.
        Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim excel As EngineExcel = CType(report, EngineExcel)
        Dim rowIdx As Integer

        ' Only reportSyoriKbn 51 replaces the A1 title with the padded title from
        ' m_OutputStyleRow; every other value keeps the template title.
        If reportSyoriKbn = 51 Then
            '製造原価報告書で印刷する場合

            'carf054128 update start
            xls.Cell("A1").Value = " " + m_OutputStyleRow.ShosaiSeizogenkaHyodai + " "
            'carf054128 update end
            xls.Cell("A1").Attr.PosHorz = ExcelCreator.xlPosHorz.phCenter
        End If

        '表式名
        xls.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName

        '自
        xls.Cell("M3").Value = Ji + ChangeGannen(customInfo.FromNendo)
        ' M3, M4 and M6 take the from date, the to date and the unit, all right-aligned, leaving
        ' row 6 as the last header row.
        xls.Cell("M3").Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

        '至
        xls.Cell("M4").Value = Itaru + ChangeGannen(customInfo.ToNendo)
        xls.Cell("M4").Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

        '単位
        xls.Cell("M6").Value = customInfo.Tanni
        xls.Cell("M6").Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

        ' rowIdx starts at the last header row and is incremented before each write, so record i
        ' lands on row 7+i; three records fill rows 7, 8 and 9.
        rowIdx = 6
        For i As Integer = 0 To dataSource.Count - 1
            rowIdx = rowIdx + 1
            '科目番号
            xls.Cell("A" + rowIdx.ToString).Value = dataSource(i).Numbering

            '左側名称
            If Not dataSource(i).IsNameLNull AndAlso Not dataSource(i).NameL.Equals(String.Empty) Then

                ' A left name goes in the wide C:F block when it is a numbered title or has output
                ' position 0, and in the indented D block otherwise; HaichiKbn "R" skips both
                ' branches, so NameL is not printed on that row.
                If (dataSource(i).TitleNumberingKbn <> 0 OrElse dataSource(i).NameOutPutPos = 0) AndAlso _
                    Not "R".Equals(dataSource(i).HaichiKbn) Then
                    '名称(C～F列)
                    If GetByte(dataSource(i).NameL) <= 24 Then
                        ' Names whose GetByte value is at most 24 are spread evenly across the
                        ' merged cells; longer ones are centred and shrunk to fit, so a value of
                        ' 30 is centred with Fit on.
                        xls.Cell("C" + rowIdx.ToString + ":F" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phEven
                    Else
                        xls.Cell("C" + rowIdx.ToString + ":F" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phCenter
                        xls.Cell("C" + rowIdx.ToString + ":F" + rowIdx.ToString).Attr.Fit = True
                    End If
                    ' The text is put in the first cell and the range is merged afterwards, so the
                    ' merged block shows C's value.
                    xls.Cell("C" + rowIdx.ToString).Value = dataSource(i).NameL
                    xls.Cell("C" + rowIdx.ToString + ":F" + rowIdx.ToString).Attr.Joint = True

                    '名称括弧
                    Select Case dataSource(i).NameKakkoKbn
                        ' Codes "1", "2" and "3" choose the bracket pair placed in B and G around
                        ' the name; any other code writes no bracket, yet the alignments below are
                        ' still set.
                        Case "1"
                            '【
                            xls.Cell("B" + rowIdx.ToString).Value = "【"
                            xls.Cell("G" + rowIdx.ToString).Value = "】"
                        Case "2"
                            '〔
                            xls.Cell("B" + rowIdx.ToString).Value = "〔"
                            xls.Cell("G" + rowIdx.ToString).Value = "〕"
                        Case "3"
                            '(
                            xls.Cell("B" + rowIdx.ToString).Value = "（"
                            xls.Cell("G" + rowIdx.ToString).Value = "）"
                    End Select

                    xls.Cell("B" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight
                    xls.Cell("G" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft

                ElseIf dataSource(i).TitleNumberingKbn = 0 AndAlso dataSource(i).NameOutPutPos <> 0 AndAlso _
                    Not "R".Equals(dataSource(i).HaichiKbn) Then
                    '名称(D列～)
                    If GetByte(dataSource(i).NameL) < 21 Then
                        ' For the indented layout the merged width follows GetByte: below 21 the
                        ' name takes D:E with its closing bracket in F, above 20 it takes D:G with
                        ' the bracket in H; a value of 22 is spread evenly across D:G, 26 is
                        ' centred and fitted.
                        xls.Cell("D" + rowIdx.ToString + ":E" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phEven
                        xls.Cell("D" + rowIdx.ToString).Value = dataSource(i).NameL
                        xls.Cell("D" + rowIdx.ToString + ":E" + rowIdx.ToString).Attr.Joint = True

                        xls.Cell("F" + rowIdx.ToString).Value = GetMeishoKakkoR(dataSource(i).NameKakkoKbn)
                        xls.Cell("F" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft
                    ElseIf GetByte(dataSource(i).NameL) > 20 Then
                        If GetByte(dataSource(i).NameL) <= 24 Then
                            xls.Cell("D" + rowIdx.ToString + ":G" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phEven
                        Else
                            xls.Cell("D" + rowIdx.ToString + ":G" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phCenter
                            xls.Cell("D" + rowIdx.ToString + ":G" + rowIdx.ToString).Attr.Fit = True
                        End If
                        xls.Cell("D" + rowIdx.ToString).Value = dataSource(i).NameL
                        xls.Cell("D" + rowIdx.ToString + ":G" + rowIdx.ToString).Attr.Joint = True

                        xls.Cell("H" + rowIdx.ToString).Value = GetMeishoKakkoR(dataSource(i).NameKakkoKbn)
                        xls.Cell("H" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft
                    End If

                    ' The opening bracket sits in C, just left of the indented name that starts in
                    ' D, and is right-aligned to touch it.
                    xls.Cell("C" + rowIdx.ToString).Value = GetMeishoKakkoF(dataSource(i).NameKakkoKbn)
                    xls.Cell("C" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight
                End If
            End If

            ' For the "R" layout only the bracket pair is placed, in D and I, around the
            ' right-hand name that the next block merges into E:H.
            If "R".Equals(dataSource(i).HaichiKbn) Then
                xls.Cell("D" + rowIdx.ToString).Value = GetMeishoKakkoF(dataSource(i).NameKakkoKbn)
                xls.Cell("D" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

                xls.Cell("I" + rowIdx.ToString).Value = GetMeishoKakkoR(dataSource(i).NameKakkoKbn)
                xls.Cell("I" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft
            End If

            ' The right-hand name uses the same threshold of 24 as the left name; it is skipped
            ' when null or empty.
            If Not dataSource(i).IsNameRNull AndAlso Not dataSource(i).NameR.Equals(String.Empty) Then
                '右側名称
                If GetByte(dataSource(i).NameR) <= 24 Then
                    xls.Cell("E" + rowIdx.ToString + ":H" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phEven
                Else
                    xls.Cell("E" + rowIdx.ToString + ":H" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phCenter
                    xls.Cell("E" + rowIdx.ToString + ":H" + rowIdx.ToString).Attr.Fit = True
                End If

                xls.Cell("E" + rowIdx.ToString).Value = dataSource(i).NameR
                xls.Cell("E" + rowIdx.ToString + ":H" + rowIdx.ToString).Attr.Joint = True

            End If

            '残高(左)
            If Not dataSource(i).IsZandakaLNull Then
                ' Null amounts leave J or L blank rather than writing zero; present ones get
                ' KoteiFormat and right alignment.
                xls.Cell("J" + rowIdx.ToString).Value = dataSource(i).ZandakaL
                xls.Cell("J" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight
                xls.Cell("J" + rowIdx.ToString).Attr.Format = KoteiFormat
            End If
            '残高(右)
            If Not dataSource(i).IsZandakaRNull Then
                xls.Cell("L" + rowIdx.ToString).Value = dataSource(i).ZandakaR
                xls.Cell("L" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight
                xls.Cell("L" + rowIdx.ToString).Attr.Format = KoteiFormat
            End If

            ' KasenKbnL "1" draws a single top line only over the left amount columns J:K, and
            ' KasenKbnR "1" over L:M.
            If dataSource(i).KasenKbnL.Equals("1") Then
                '金額欄罫線
                excel.LineSetting("J" + rowIdx.ToString + ":K" + rowIdx.ToString, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.Single, 8)
            End If

            If dataSource(i).KasenKbnR.Equals("1") Then
                '金額欄罫線
                excel.LineSetting("L" + rowIdx.ToString + ":M" + rowIdx.ToString, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.Single, 8)
            End If

            ' Code "2" on either side draws a double top line across the whole row A:M, marking a
            ' total row.
            If dataSource(i).KasenKbnL.Equals("2") OrElse dataSource(i).KasenKbnR.Equals("2") Then
                '合計欄罫線
                excel.LineSetting("A" + rowIdx.ToString + ":M" + rowIdx.ToString, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.Double, 8)
            End If


            '左端・右端
            excel.LineSetting("A" + rowIdx.ToString, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.Double, 8)
            excel.LineSetting("I" + rowIdx.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.Single, 8)
            excel.LineSetting("K" + rowIdx.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.Single, 8)
            excel.LineSetting("M" + rowIdx.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.Double, 8)
        Next

        '損益計算書試算表の注
        If Not m_OutputStyleRow.KessanChukiBesshiKbn AndAlso reportSyoriKbn = 21 Then
            ' Notes follow only for reportSyoriKbn 21 with KessanChukiBesshiKbn off, one row per
            ' M_ZaiKessansho row, continuing straight below the last data row.
            For i As Integer = 0 To customInfo.KessanshoDs.M_ZaiKessansho.Count - 1
                rowIdx = rowIdx + 1
                '注 マーク
                xls.Cell("A" + rowIdx.ToString).Value = ChuuiMark
                xls.Cell("A" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft
                ' The note mark is merged over A:B, and the note text starts in C.
                xls.Cell("A" + rowIdx.ToString + ":B" + rowIdx.ToString).Attr.Joint = True

                xls.Cell("C" + rowIdx.ToString).Value = customInfo.KessanshoDs.M_ZaiKessansho(i).KyakuchuPLChui
                xls.Cell("C" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft

            Next
        End If

        '取り出し時シート名を設定する。
        If reportSyoriKbn = 21 Then
            ' Only values 21 and 51 rename the sheet; any other reportSyoriKbn keeps the
            ' template's sheet name.
            xls.SheetName = "損益計算書"
            'carf054128 update start
        ElseIf reportSyoriKbn = 51 Then
            xls.SheetName = m_OutputStyleRow.ShosaiSeizogenkaHyodai
            'carf054128 update end
        End If

    End Sub

    ''' <summary>
    ''' 販売費及び一般管理費・棚卸資産の内訳書式
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="outputHankanhi">販売費及び一般管理費を出力する場合 true</param>
    ''' <param name="outputTanaoroshi">棚卸資産明細表を出力する場合 true</param>
    ''' <remarks></remarks>
    Private Sub SetKanjoHankanhiTanaoroshi(ByVal report As EngineBase, _
                               ByVal customInfo As ZaiKsKessanshoResultData, _
                               ByVal outputHankanhi As Boolean, _
                               ByVal outputTanaoroshi As Boolean)

        ' m_RowCnt is reset so that, when the expense section is not written, the inventory
        ' section starts at index 0 and takes over the template's own header rows.
        m_RowCnt = 0

        Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim excel As EngineExcel = CType(report, EngineExcel)
        Dim rowIdx As Integer

        rowIdx = 0

        If outputHankanhi Then
            '販管費・棚卸資産の内訳の書式
            '表式名
            xls.Cell("A3").Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            ' The client name is merged over A3:E4, while the dates and unit sit in column G, the
            ' amount area of this narrower A to G layout.
            xls.Cell("A3:E4").Attr.Joint = True
            xls.Cell("A3").Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft

            '自
            xls.Cell("G3").Value = Ji + ChangeGannen(customInfo.FromNendo)
            xls.Cell("G3").Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

            '至
            xls.Cell("G4").Value = Itaru + ChangeGannen(customInfo.ToNendo)
            xls.Cell("G4").Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

            '単位
            xls.Cell("G6").Value = customInfo.Tanni
            xls.Cell("G6").Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

            ' Detail rows begin after row 6, the same first data row 7 as the statement sheet.
            rowIdx = 6
            '販管費明細の書き込み
            SetHankanhiTanaoroshiMeisai(report, customInfo.HankanhiDs.C_ZaiKessanshoZandaka, rowIdx)

        End If

        '棚卸資産の内訳書式
        '販売費及び一般管理費の内訳書が既に印刷済の場合、取込んだ販売費及び一般管理費に
        '棚卸資産データを追記するのでレポートエンジンを新たに取得しない
        If outputTanaoroshi Then
            ' m_RowCnt is one past the last expense row written, so with expense rows 7 to 16 it
            ' is 17.
            rowIdx = m_RowCnt

            ' Template header indices 0 to 5 are copied to rowIdx to rowIdx+5; the height lines
            ' below pair index rowIdx with cell row rowIdx+1, so with rowIdx 17 the copy fills
            ' rows 18 to 23 and row 17 stays blank as a gap.
            xls.RowCopy(0, rowIdx)
            xls.RowCopy(1, rowIdx + 1)
            xls.RowCopy(2, rowIdx + 2)
            xls.RowCopy(3, rowIdx + 3)
            xls.RowCopy(4, rowIdx + 4)
            xls.RowCopy(5, rowIdx + 5)

            ' Copied rows get the template heights explicitly, row by row, A1 to A6 onto rowIdx+1
            ' to rowIdx+6.
            excel.xlsCreator.Cell("A" + (rowIdx + 1).ToString).RowHeight2 = excel.xlsCreator.Cell("A1").RowHeight2
            excel.xlsCreator.Cell("A" + (rowIdx + 2).ToString).RowHeight2 = excel.xlsCreator.Cell("A2").RowHeight2
            excel.xlsCreator.Cell("A" + (rowIdx + 3).ToString).RowHeight2 = excel.xlsCreator.Cell("A3").RowHeight2
            excel.xlsCreator.Cell("A" + (rowIdx + 4).ToString).RowHeight2 = excel.xlsCreator.Cell("A4").RowHeight2
            excel.xlsCreator.Cell("A" + (rowIdx + 5).ToString).RowHeight2 = excel.xlsCreator.Cell("A5").RowHeight2
            excel.xlsCreator.Cell("A" + (rowIdx + 6).ToString).RowHeight2 = excel.xlsCreator.Cell("A6").RowHeight2

            ' One copied row at index rowIdx+3, the copy of the to-date row, is removed, leaving a
            ' five-row header: title at rowIdx+1, name at rowIdx+3 and unit at rowIdx+5.
            xls.RowDelete(rowIdx + 3, 1)

            xls.Cell("A" + (rowIdx + 1).ToString).Value = " 棚卸資産の内訳 "

            '表式名
            xls.Cell("A" + (rowIdx + 3).ToString).Value = customInfo.KessanshoDs.M_ZaiKessansho(0).HyoshikomonsakiName
            xls.Cell("A" + (rowIdx + 3).ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft

            '前期 or 当期
            xls.Cell("G" + (rowIdx + 3).ToString).Value = ChangeGannen(customInfo.ToNendo) + GenZai
            xls.Cell("G" + (rowIdx + 3).ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

            '単位
            xls.Cell("G" + (rowIdx + 5).ToString).Value = customInfo.Tanni
            xls.Cell("G" + (rowIdx + 5).ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

            ' Moving to the unit row makes the inventory detail start directly below it, at
            ' rowIdx+6.
            rowIdx = rowIdx + 5
            '棚卸資産明細の書き込み
            SetHankanhiTanaoroshiMeisai(report, customInfo.TanaoroshiDs.C_ZaiKessanshoZandaka, rowIdx)


        End If

        ' Neither flag set leaves the sheet name unchanged.
        If outputHankanhi AndAlso outputTanaoroshi Then
            xls.SheetName = "販売費及び一般管理費・棚卸資産の内訳"
        ElseIf outputHankanhi Then
            xls.SheetName = "販売費及び一般管理費"
        ElseIf outputTanaoroshi Then
            xls.SheetName = TanaoroshiTitle
        End If

    End Sub

    ''' <summary>
    ''' 販売費及び一般管理費・棚卸資産の内訳書の内容書き込み
    ''' </summary>
    ''' <param name="report">レポートエンジン</param>
    ''' <param name="dataSource">売費及び一般管理費データ OR 棚卸資産データ</param>
    ''' <param name="rowIdx">行のインデックス</param>
    ''' <remarks></remarks>
    ''' <history>
    ''' </history>
    Private Sub SetHankanhiTanaoroshiMeisai(ByVal report As EngineBase, _
                                  ByVal dataSource As CZaiKessanshoZandakaData.C_ZaiKessanshoZandakaDataTable, _
                                  ByVal rowIdx As Integer)

        Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim excel As EngineExcel = CType(report, EngineExcel)

        ' rowIdx is passed ByVal and incremented before each write, so rows start just below the
        ' row given; the caller learns the end only through m_RowCnt, set to last row + 1, or
        ' start + 1 when the table is empty.
        For i As Integer = 0 To dataSource.Count - 1
            rowIdx = rowIdx + 1
            '科目名称
            If GetByte(dataSource(i).NameL) < 21 Then
                ' Short names (GetByte below 21) take B alone, distributed, with the closing
                ' bracket in C; longer names are merged over B:C with the bracket moved to D.
                xls.Cell("B" + rowIdx.ToString).Str = dataSource(i).NameL
                xls.Cell("B" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phEven
                xls.Cell("C" + rowIdx.ToString).Value = GetMeishoKakkoR(dataSource(i).NameKakkoKbn)
                xls.Cell("C" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft
            ElseIf GetByte(dataSource(i).NameL) > 20 Then
                If GetByte(dataSource(i).NameL) <= 24 Then
                    xls.Cell("B" + rowIdx.ToString + ":C" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phEven
                Else
                    xls.Cell("B" + rowIdx.ToString + ":C" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phCenter
                    ' As in the statement sheet, a GetByte value over 24 switches from even spread
                    ' to centred with shrink-to-fit.
                    xls.Cell("B" + rowIdx.ToString + ":C" + rowIdx.ToString).Attr.Fit = True
                End If
                xls.Cell("B" + rowIdx.ToString + ":C" + rowIdx.ToString).Attr.Joint = True
                xls.Cell("B" + rowIdx.ToString + ":C" + rowIdx.ToString).Str = dataSource(i).NameL

                xls.Cell("D" + rowIdx.ToString).Value = GetMeishoKakkoR(dataSource(i).NameKakkoKbn)
                xls.Cell("D" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft

            End If
            ' The opening bracket from GetMeishoKakkoF is always written to A for each row,
            ' right-aligned against the name.
            xls.Cell("A" + rowIdx.ToString).Value = GetMeishoKakkoF(dataSource(i).NameKakkoKbn)
            xls.Cell("A" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight

            '残高(左)
            If Not dataSource(i).IsZandakaLNull Then
                ' Only a non-null left balance is printed; there is no right amount column in this
                ' layout.
                xls.Cell("F" + rowIdx.ToString).Value = dataSource(i).ZandakaL
                xls.Cell("F" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight
                xls.Cell("F" + rowIdx.ToString).Attr.Format = KoteiFormat
            End If

            '金額欄括弧
            Select Case dataSource(i).KingakuKakkoKbn
                Case "1"
                    '【
                    xls.Cell("E" + rowIdx.ToString).Value = "【"
                    xls.Cell("G" + rowIdx.ToString).Value = "】"
                Case "2"
                    '〔
                    xls.Cell("E" + rowIdx.ToString).Value = "〔"
                    xls.Cell("G" + rowIdx.ToString).Value = "〕"
                Case "3"
                    '(
                    xls.Cell("E" + rowIdx.ToString).Value = "（"
                    xls.Cell("G" + rowIdx.ToString).Value = "）"
            End Select

            xls.Cell("E" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phRight
            xls.Cell("G" + rowIdx.ToString).Attr.PosHorz = ExcelCreator.xlPosHorz.phLeft

            ' KasenKbnL "0" explicitly clears the top line over A:G, which matters for rows
            ' written over copied template rows, "1" draws a single line and "2" a double one; any
            ' other code leaves the existing border untouched.
            Select Case dataSource(i).KasenKbnL
                Case "0"
                    '金額欄罫線
                    excel.LineSetting("A" + rowIdx.ToString + ":G" + rowIdx.ToString, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.None, 8)
                Case "1"
                    '金額欄罫線
                    excel.LineSetting("A" + rowIdx.ToString + ":G" + rowIdx.ToString, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.Single, 8)
                Case "2"
                    '合計欄罫線
                    excel.LineSetting("A" + rowIdx.ToString + ":G" + rowIdx.ToString, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.Double, 8)

            End Select
            '左端・右端
            excel.LineSetting("A" + rowIdx.ToString, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.Double, 8)
            ' Each row gets the frame: double at the left of A and right of G, and a single line
            ' after D, separating names from the amount area.
            excel.LineSetting("D" + rowIdx.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.Single, 8)
            excel.LineSetting("G" + rowIdx.ToString, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.Double, 8)
        Next

        '現在の行のインデックスを保持する
        m_RowCnt = rowIdx + 1

    End Sub

End Class
