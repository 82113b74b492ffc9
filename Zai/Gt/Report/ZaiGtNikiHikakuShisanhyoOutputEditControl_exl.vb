' Fills an Excel template with a daily comparative trial balance, one sheet per statement.
' OutputEdit reads the header row and the detail rows for the selected index from the result
' object in info.Customize. It splits the details by HyoKbn into balance sheet, income statement,
' selling and general administrative expenses and manufacturing cost groups. It then either
' deletes each template sheet or selects it and passes its rows to MekeOutPutSheet.
' MekeOutPutSheet writes the shared header cells, grows the detail area by copying a template row,
' and writes each row's text, amounts, borders and shading through SetCellNumberValue. The
' colours, number formats, header row and style row are fields set by OutputEdit, so
' MekeOutPutSheet must only run after that setup and while the form is open.
Imports ExcelCreator
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtNikiHikakuShisanhyoOutputEditControl_exl
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Template form name opened by OutputEdit. Every sheet named in OutputEdit must exist in it,
    ''' because each one is either selected or deleted.
    ''' </summary>
    Const Form As String = "ZaiGtNikiHikakuShisanhyoOutputEdit"

#Region "メンバー変数"
    '汎用日計分析表出力ヘッダーデータの行
    Dim zaiNikiHikakuShisanhyoOutputHeaderRow As CZaiNikiHikakuShisanOutputHeaderData.C_ZaiNikiHikakuShisanOutputHeaderRow
    '汎用日計分析表出力明細データの行
    Dim zaiNikiHikakuShisanOutputMeisaiRow1() As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
    ''' <summary>
    ''' Row1 to Row5 hold the detail rows whose HyoKbn is 1 to 5, in the table's own order because
    ''' their Select calls pass an empty sort.
    ''' </summary>
    Dim zaiNikiHikakuShisanOutputMeisaiRow2() As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
    Dim zaiNikiHikakuShisanOutputMeisaiRow3() As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
    Dim zaiNikiHikakuShisanOutputMeisaiRow3Copy() As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
    ''' <summary>
    ''' Rows of HyoKbn 3 and 4 together, ordered by GyoRenban, GyoKbn and KamokuCode. They fill the
    ''' income statement when HanbaiIppankanriKbn is 0 and expenses get no sheet of their own.
    ''' </summary>
    Dim zaiNikiHikakuShisanOutputMeisaiRow34() As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
    Dim zaiNikiHikakuShisanOutputMeisaiRow4() As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
    Dim zaiNikiHikakuShisanOutputMeisaiRow5() As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
    '汎用出力スタイルデータ
    Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' Set by OutputEdit from the category colour list. colorHederTitle and colorBorder both read
    ''' the same "c1" entry.
    ''' </summary>
    Dim colorHederTitle As Integer
    Dim colorTitleAmikake As Integer
    Dim colorTitleFont As Integer
    Dim colorDetailAmikake1 As Integer
    Dim colorDetailAmikake2 As Integer
    Dim colorBorder As Integer
    Dim formatHassei As String    '発生額出力フォーマット
    Dim formatZandaka As String   '残高出力フォーマット
    Dim formatHiritsu As String   '比率出力フォーマット
#End Region

#Region "OutputEdit"
    ''' <summary>
    ''' OutputEdit
    ''' </summary>
    ''' <param name="report">EngineBase(実 Object : EngineExcel)</param>
    ''' <param name="info">OutputInfoItem</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' The category colour array is fetched before ColorSetting runs. The six colour fields
        ' below are then picked from it by key.
        Dim categoryColorArray As ZaiCategoryColorData() = GetCategoryColorList(GetCategoryColor(ZaiFwConst.Category.Gt))
        '色設定
        ColorSetting(report, info, ZaiFwConst.Category.Gt)

        colorHederTitle = GetExColor(categoryColorArray, "c1")
        colorTitleAmikake = GetExColor(categoryColorArray, "b3")
        colorTitleFont = GetExColor(categoryColorArray, "c3")
        colorDetailAmikake1 = GetExColor(categoryColorArray, "b1")
        colorDetailAmikake2 = GetExColor(categoryColorArray, "b2")
        colorBorder = GetExColor(categoryColorArray, "c1")

        Dim zaiGtNikiHikakuShisanOutputResult As ZaiGtNikiHikakuShisanhyouOutputResultData
        ' info.Customize must hold a ZaiGtNikiHikakuShisanhyouOutputResultData, because every
        ' later step reads its datasets, style and flags.
        zaiGtNikiHikakuShisanOutputResult = info.Customize

        '出力スタイル
        If zaiGtNikiHikakuShisanOutputResult.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
            ' ShosaiFugoKbn "0" shows negatives with a minus sign, and any other value prefixes
            ' them with △ instead. For example, -1234 prints as -1,234 or △1,234. Zero prints
            ' blank under the Hassei format, which has no required digit, and as 0 under the
            ' Zandaka format. It also prints blank under the Hiritsu format, whose third section
            ' is empty.
            formatHassei = "#,###;-#,###"
            formatZandaka = "#,##0;-#,##0"
            formatHiritsu = "###0.00;-###0.00;"
        Else
            formatHassei = "#,###;""△""#,###"
            formatZandaka = "#,##0;""△""#,##0"
            formatHiritsu = "###0.00;""△""###0.00;"
        End If

        '汎用日計分析表出力ヘッダーデータ
        zaiNikiHikakuShisanhyoOutputHeaderRow = zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputHeaderDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputHeader(0)
        '汎用日計分析表出力明細データ
        zaiNikiHikakuShisanOutputMeisaiRow1 = zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputMeisaiDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.Select("HyoKbn = 1", "")
        ' HairetsuNumber picks which dataset in the header and detail arrays is printed. These
        ' arrays are taken before OutputEdit adds any row to the table further down.
        zaiNikiHikakuShisanOutputMeisaiRow2 = zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputMeisaiDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.Select("HyoKbn = 2", "")
        zaiNikiHikakuShisanOutputMeisaiRow3 = zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputMeisaiDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.Select("HyoKbn = 3", "")
        zaiNikiHikakuShisanOutputMeisaiRow4 = zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputMeisaiDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.Select("HyoKbn = 4", "")
        zaiNikiHikakuShisanOutputMeisaiRow5 = zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputMeisaiDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.Select("HyoKbn = 5", "")

        ' Same table, but kinds 3 and 4 are merged and sorted so income and expense lines
        ' interleave by GyoRenban.
        zaiNikiHikakuShisanOutputMeisaiRow34 = zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputMeisaiDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.Select("HyoKbn = 3 Or HyoKbn = 4", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC")


        '汎用出力スタイルデータ
        outputStyleRow = zaiGtNikiHikakuShisanOutputResult.OutputStyleDs.M_ZaiOutputStyle(0)

        ' isFormOpen turns True only after FormOpen returns, so Finally does not call FormClose
        ' when opening the form failed.
        Dim isFormOpen As Boolean = False
        Try
            'フォームオープン
            report.FormOpen(Form, True)
            isFormOpen = True

            ' The balance sheet is built from kinds 1 and 2 and is deleted only when both are
            ' empty.
            If zaiNikiHikakuShisanOutputMeisaiRow1.Length = 0 AndAlso zaiNikiHikakuShisanOutputMeisaiRow2.Length = 0 Then
                report.SheetDelete("貸借対照表")
            Else
                report.Sheet("貸借対照表")

                ' Sized to hold both arrays end to end. With 3 rows of kind 1 and 2 of kind 2, the
                ' upper bound is 3 + 2 - 1 = 4, giving indices 0 to 4.
                Dim zaiNikiHikakuShisanOutputMeisaiRow12Tmp(CInt(zaiNikiHikakuShisanOutputMeisaiRow1.Length + zaiNikiHikakuShisanOutputMeisaiRow2.Length - 1)) As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
                Dim i, j, tempCount As Integer

                For i = 0 To zaiNikiHikakuShisanOutputMeisaiRow1.Length - 1
                    zaiNikiHikakuShisanOutputMeisaiRow12Tmp(i) = zaiNikiHikakuShisanOutputMeisaiRow1(i)
                Next

                ' tempCount starts right after the kind-1 rows, so the kind-2 rows follow them, at
                ' indices 3 and 4 in the example above.
                tempCount = zaiNikiHikakuShisanOutputMeisaiRow1.Length

                For j = 0 To zaiNikiHikakuShisanOutputMeisaiRow2.Length - 1
                    zaiNikiHikakuShisanOutputMeisaiRow12Tmp(tempCount) = zaiNikiHikakuShisanOutputMeisaiRow2(j)
                    tempCount += 1
                Next

                ''帳票を作成する
                MekeOutPutSheet(report, zaiNikiHikakuShisanOutputMeisaiRow12Tmp, 0)
            End If
            ' HanbaiIppankanriKbn 0 puts kinds 3 and 4 together on the income statement and
            ' deletes the expense sheet below. A value of 1 gives kind 4 its own sheet. Any other
            ' value neither selects nor deletes these two sheets.
            If zaiGtNikiHikakuShisanOutputResult.HanbaiIppankanriKbn = 0 Then
                If zaiNikiHikakuShisanOutputMeisaiRow3.Length = 0 AndAlso zaiNikiHikakuShisanOutputMeisaiRow4.Length = 0 Then
                    report.SheetDelete("損益計算書")
                Else
                    report.Sheet("損益計算書")
                    ''帳票を作成する
                    MekeOutPutSheet(report, zaiNikiHikakuShisanOutputMeisaiRow34, 0)
                End If
            ElseIf zaiGtNikiHikakuShisanOutputResult.HanbaiIppankanriKbn = 1 Then
                ' With a separate expense sheet, the income statement depends only on kind 3 and
                ' is deleted when kind 3 is empty, even if kind 4 has rows.
                If zaiNikiHikakuShisanOutputMeisaiRow3.Length = 0 Then
                    report.SheetDelete("損益計算書")
                Else
                    report.Sheet("損益計算書")
                    ''帳票を作成する
                    If zaiNikiHikakuShisanOutputMeisaiRow4.Length <> 0 Then
                        Dim zaiNikiHikakuShisanOutputMeisaiRow As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow
                        ' Copies every column of the last kind-4 row, in table order, into a new
                        ' row of the same table and relabels it as kind 3, so that row's amounts
                        ' also appear on the income statement. The row stays in the shared dataset
                        ' afterwards. The kind-4 array was fetched earlier, so the expense sheet
                        ' prints without it.
                        zaiNikiHikakuShisanOutputMeisaiRow = zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputMeisaiDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.NewC_ZaiNikiHikakuShisanOutputMeisaiRow
                        zaiNikiHikakuShisanOutputMeisaiRow.ItemArray = zaiNikiHikakuShisanOutputMeisaiRow4(zaiNikiHikakuShisanOutputMeisaiRow4.Length - 1).ItemArray
                        zaiNikiHikakuShisanOutputMeisaiRow.HyoKbn = 3 '損益計算書と同じ HyoKbn = 3 　to place the sum of manufacturing cost in the income statement
                        zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputMeisaiDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.AddC_ZaiNikiHikakuShisanOutputMeisaiRow(zaiNikiHikakuShisanOutputMeisaiRow)
                        'zaiNikiHikakuShisanOutputMeisaiRow3 再取得
                        zaiNikiHikakuShisanOutputMeisaiRow3 = zaiGtNikiHikakuShisanOutputResult.NikiHikakuShisanhyoOutputMeisaiDs(zaiGtNikiHikakuShisanOutputResult.HairetsuNumber).C_ZaiNikiHikakuShisanOutputMeisai.Select("HyoKbn = 3", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC")
                    End If
                    ' After the reselect, Row3 is sorted by GyoRenban, GyoKbn and KamokuCode,
                    ' which places the added row by its GyoRenban. Without kind-4 rows, Row3 keeps
                    ' table order.
                    MekeOutPutSheet(report, zaiNikiHikakuShisanOutputMeisaiRow3, 0)
                End If
            End If
            ' The expense sheet exists only when HanbaiIppankanriKbn is 1 and kind 4 has rows.
            If zaiGtNikiHikakuShisanOutputResult.HanbaiIppankanriKbn = 0 Then
                report.SheetDelete("販売費及び一般管理費")
            ElseIf zaiGtNikiHikakuShisanOutputResult.HanbaiIppankanriKbn = 1 Then
                If zaiNikiHikakuShisanOutputMeisaiRow4.Length = 0 Then
                    report.SheetDelete("販売費及び一般管理費")
                Else
                    report.Sheet("販売費及び一般管理費")
                    MekeOutPutSheet(report, zaiNikiHikakuShisanOutputMeisaiRow4, 0)
                End If
            End If

            ' The manufacturing cost sheet uses kind 5 with type 1, which adds the bracketed
            ' subtitle and renames the sheet.
            If zaiNikiHikakuShisanOutputMeisaiRow5.Length = 0 Then

                report.SheetDelete("製造原価報告書")

            Else

                report.Sheet("製造原価報告書")
                '帳票作成
                MekeOutPutSheet(report, zaiNikiHikakuShisanOutputMeisaiRow5, 1)


            End If

        Finally
            'フォームクローズ
            If isFormOpen Then
                ' Runs whether or not a sheet step threw, so the opened form is always closed.
                report.FormClose()
            End If

            ' Clears only this local reference. The dataset itself, including any row added above,
            ' is left as it is.
            zaiGtNikiHikakuShisanOutputResult = Nothing
        End Try

    End Sub

#End Region

#Region "帳票作成"
    ''' <summary>
    ''' OutputEdit
    ''' </summary>
    ''' <param name="report">EngineBase(実 Object : EngineExcel)</param>
    ''' <param name="type">タイプ</param>
    ''' <remarks></remarks>
    Private Sub MekeOutPutSheet(ByVal report As EngineBase, _
                          ByVal meisaiRow() As CZaiNikiHikakuShisanOutputMeisaiData.C_ZaiNikiHikakuShisanOutputMeisaiRow, _
                          ByVal type As Integer)

        ' Both variables refer to the same report object. report must be an EngineExcel, or the
        ' DirectCast calls throw InvalidCastException. xlsCreator gives direct cell access, and
        ' excelEngine supplies the colour and border helpers.
        Dim excel As XlsCreator
        Dim excelEngine As EngineExcel
        Dim i, listRowCount As Integer

        excel = DirectCast(report, EngineExcel).xlsCreator
        excelEngine = DirectCast(report, EngineExcel)

        ' Colours the title area L1:S1 and draws the rule below it and above L2:S2, all in the
        ' header title colour.
        excelEngine.ForeColorSetting("L1:S1", colorHederTitle)
        excelEngine.LineSetting("L1:S1", FwkConst.xlBoxType.xlOutBottom, FwkConst.xlLineStyle.xlLineSolid, colorHederTitle)

        excelEngine.LineSetting("L2:S2", FwkConst.xlBoxType.xlOutTop, FwkConst.xlLineStyle.xlLineSolid, colorHederTitle)


        ' A2 shows "累計：" followed by RuikeiKikan, or stays blank when RuikeiKikan is empty.
        excel.Cell("A2").Value = String.Empty
        If Not zaiNikiHikakuShisanhyoOutputHeaderRow.RuikeiKikan.Equals(String.Empty) Then
            excel.Cell("A2").Value = "累計：" + zaiNikiHikakuShisanhyoOutputHeaderRow.RuikeiKikan
        Else
            excel.Cell("A2").Value = ""
        End If

        excel.Cell("A3").Value = String.Empty
        ' When KomonsakiNumberOutputKbn is False, only the client name is printed. When it is
        ' True, KomonsakiID and a full-width space come before the name.
        If outputStyleRow.NikiHikakuShisanhyoKomonsakiNumberOutputKbn = False Then
            excel.Cell("A3").Value = zaiNikiHikakuShisanhyoOutputHeaderRow.KomonsakiName
        Else
            excel.Cell("A3").Value = zaiNikiHikakuShisanhyoOutputHeaderRow.KomonsakiID + "　" + zaiNikiHikakuShisanhyoOutputHeaderRow.KomonsakiName
        End If

        ' Only the manufacturing cost sheet, passed with type 1, gets ChohyoFukudai in brackets,
        ' centred in L2.
        If type = 1 Then
            excel.Cell("L2").Value = "【 " + zaiNikiHikakuShisanhyoOutputHeaderRow.ChohyoFukudai + " 】"
            excel.Cell("L2").Attr.PosHorz = xlPosHorz.xlCenter
        End If

        ' {2,2} right-aligns the month and day in two characters, so month 4 and day 1 give " 4月
        ' 1日". Years pass through ReplaceGannen first.
        excel.Cell("AA2").Value = String.Format("自 {0} {1}年{2,2}月{3,2}日", _
                zaiNikiHikakuShisanhyoOutputHeaderRow.ShukeiNendoJiGengo, _
                ReplaceGannen(zaiNikiHikakuShisanhyoOutputHeaderRow.ShukeiNendoJiYear), _
                zaiNikiHikakuShisanhyoOutputHeaderRow.ShukeiNendoJiMonth, _
                zaiNikiHikakuShisanhyoOutputHeaderRow.ShukeiNendoJiDay)

        excel.Cell("AA3").Value = String.Format("至 {0} {1}年{2,2}月{3,2}日", _
                zaiNikiHikakuShisanhyoOutputHeaderRow.ShukeiNendoItaruGengo, ReplaceGannen(zaiNikiHikakuShisanhyoOutputHeaderRow.ShukeiNendoItaruYear), _
                zaiNikiHikakuShisanhyoOutputHeaderRow.ShukeiNendoItaruMonth, _
                zaiNikiHikakuShisanhyoOutputHeaderRow.ShukeiNendoItaruDay)

        excel.Cell("AC2").Value = String.Empty
        excel.Cell("AC2").Value = String.Format("{0} {1}年{2,2}月分", _
                zaiNikiHikakuShisanhyoOutputHeaderRow.ShutsuryokuGengo, _
                ReplaceGannen(zaiNikiHikakuShisanhyoOutputHeaderRow.ShutsuryokuYear), _
                zaiNikiHikakuShisanhyoOutputHeaderRow.ShutsuryokuTsuki)

        excel.Cell("AC3").Value = String.Empty
        If zaiNikiHikakuShisanhyoOutputHeaderRow.ShutsuryokuTsukime = 13 Then
            excel.Cell("AC3").Value = "　　 決算月　"
        ElseIf 1 <= zaiNikiHikakuShisanhyoOutputHeaderRow.ShutsuryokuTsukime OrElse zaiNikiHikakuShisanhyoOutputHeaderRow.ShutsuryokuTsukime <= 12 Then
            excel.Cell("AC3").Value = String.Format("今期　  {0}ヶ月目", zaiNikiHikakuShisanhyoOutputHeaderRow.ShutsuryokuTsukime)
        End If

        excel.Cell("AF3").Value = String.Empty
        ' AF3 shows the amount unit, and W4 gets the heading for the current-month balance column.
        excel.Cell("AF3").Value = "単位 " + zaiNikiHikakuShisanhyoOutputHeaderRow.KingakuTanni

        excel.Cell("W4").Value = String.Empty
        excel.Cell("W4").Value = zaiNikiHikakuShisanhyoOutputHeaderRow.TitleDoKingaku

        ' Styles title row 4. The group calls clear the left edge at the start of each column
        ' group (A, E, G, J and so on up to AE). The last call then restores a continuous outer
        ' left edge on A4:AG4. It must stay last, or the first group call would remove A4's left
        ' edge.
        excelEngine.BackColorSetting("A4:AG4", colorTitleAmikake)
        excelEngine.ForeColorSetting("A4:AG4", colorTitleFont)
        excelEngine.LineSetting("A4:D4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("E4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("G4:I4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("J4:L4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("M4:O4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("P4:R4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("S4:U4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("V4:X4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("Y4:AA4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("AB4:AD4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("AE4:AG4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineNone, colorBorder)
        excelEngine.LineSetting("A4:AG4", FwkConst.xlBoxType.xlOutLeft, FwkConst.xlLineStyle.xlLineContinuous, colorBorder)

        ' listRowCount equals meisaiRow.Length and drives how many template rows are copied.
        listRowCount = meisaiRow.Length

        Dim declareStart = 1

        ' Copies template row 4 once for each detail row after the first. For 3 rows, RowCopy is
        ' called with destinations 5 and 6. For 0 or 1 row, nothing is copied.
        For i = declareStart To listRowCount - 1
            excel.RowCopy(4, 4 + i)
        Next

        ' Clears A to J of the row just below the last detail row, row n+5. For 3 rows that is
        ' A8:J8.
        excel.Cell("A" + CStr(meisaiRow.Length + 5) + ":J" + CStr(listRowCount + 5)).Clear()

        ' Detail i is written to sheet row i+5, so the first detail goes to row 5 and i = 2 goes
        ' to row 7.
        For i = 0 To meisaiRow.Length - 1

            excel.Cell("A" + CStr(i + 5)).Value = meisaiRow(i).Kakko1
            excel.Cell("B" + CStr(i + 5) + ":" + "C" + CStr(i + 5)).Value = String.Empty

            ' A GyoKbn other than 1 marks an account line. B:C is merged, and KamokuName is
            ' written with both half-width and full-width spaces removed.
            If Not meisaiRow(i).GyoKbn = 1 Then

                excel.Cell("B" + CStr(i + 5) + ":" + "C" + CStr(i + 5)).Attr.Joint = True
                excel.Cell("B" + CStr(i + 5) + ":" + "C" + CStr(i + 5)).Value = Replace(Replace(meisaiRow(i).KamokuName, " ", ""), "　", "")

                excel.Cell("B" + CStr(i + 5) + ":" + "C" + CStr(i + 5)).Attr.PosHorz = xlPosHorz.xlLeft

                ' The two ratios go to T and Z. A negative Zogenritsu is shown as dashes instead
                ' of a number.
                SetCellNumberValue(excel.Cell("T" + CStr(i + 5)), meisaiRow(i).Hiritsu1, formatHiritsu)
                SetCellNumberValue(excel.Cell("Z" + CStr(i + 5)), meisaiRow(i).Hiritsu2, formatHiritsu)

                If meisaiRow(i).Zogenritsu >= 0 Then
                    SetCellNumberValue(excel.Cell("AF" + CStr(i + 5)), meisaiRow(i).Zogenritsu, formatHiritsu)
                ElseIf meisaiRow(i).Zogenritsu < 0 Then
                    excel.Cell("AF" + CStr(i + 5)).Value = "------"
                End If
            ElseIf meisaiRow(i).GyoKbn = 1 Then

                excel.Cell("B" + CStr(i + 5) + ":" + "C" + CStr(i + 5)).Attr.Joint = False

                excel.Cell("B" + CStr(i + 5) + ":" + "C" + CStr(i + 5)).Value = ""

                excel.Cell("B" + CStr(i + 5)).Value = "－"
                excel.Cell("C" + CStr(i + 5)).Value = Replace(Replace(meisaiRow(i).HojoName, " ", ""), "　", "")

                excel.Cell("C" + CStr(i + 5)).Attr.PosHorz = xlPosHorz.xlLeft

                excel.Cell("G" + CStr(i + 5)).Value = "("
                excel.Cell("I" + CStr(i + 5)).Value = ")"
                excel.Cell("J" + CStr(i + 5)).Value = "("
                excel.Cell("L" + CStr(i + 5)).Value = ")"
                excel.Cell("M" + CStr(i + 5)).Value = "("
                excel.Cell("O" + CStr(i + 5)).Value = ")"
                excel.Cell("P" + CStr(i + 5)).Value = "("
                excel.Cell("R" + CStr(i + 5)).Value = ")"
                excel.Cell("T" + CStr(i + 5)).Value = ""
                excel.Cell("V" + CStr(i + 5)).Value = "("
                excel.Cell("X" + CStr(i + 5)).Value = ")"
                excel.Cell("Z" + CStr(i + 5)).Value = ""
                excel.Cell("AB" + CStr(i + 5)).Value = "("
                excel.Cell("AD" + CStr(i + 5)).Value = ")"
                excel.Cell("AF" + CStr(i + 5)).Value = ""

            End If

            ' Kakko2 goes to D and KamokuCode goes to E with a leading apostrophe, on both kinds
            ' of line.
            excel.Cell("D" + CStr(i + 5)).Value = meisaiRow(i).Kakko2

            excel.Cell("E" + CStr(i + 5)).Value = "'" + meisaiRow(i).KamokuCode

            ' The sub-account code "ZZZZZ" is printed as *** in F. Any other code is written as it
            ' is.
            If meisaiRow(i).HojoCode.Equals("ZZZZZ") Then
                excel.Cell("F" + CStr(i + 5)).Value = "'***"
            Else
                excel.Cell("F" + CStr(i + 5)).Value = meisaiRow(i).HojoCode
            End If

            ' E:F is merged only on account lines. Sub-account lines keep the code and sub-code in
            ' separate cells.
            If Not meisaiRow(i).GyoKbn = 1 Then
                excel.Cell("E" + CStr(i + 5) + ":" + "F" + CStr(i + 5)).Attr.Joint = True
            End If

            ' Amounts are written for both kinds of line. On sub-account lines they land between
            ' the parentheses set above, for example G "(" H amount I ")".
            SetCellNumberValue(excel.Cell("H" + CStr(i + 5)), meisaiRow(i).ZengetsuZandaka, formatZandaka)
            SetCellNumberValue(excel.Cell("K" + CStr(i + 5)), meisaiRow(i).Karikata, formatHassei)
            SetCellNumberValue(excel.Cell("N" + CStr(i + 5)), meisaiRow(i).Kashikata, formatHassei)
            SetCellNumberValue(excel.Cell("Q" + CStr(i + 5)), meisaiRow(i).Zandaka, formatZandaka)
            SetCellNumberValue(excel.Cell("W" + CStr(i + 5)), meisaiRow(i).ZennenDogetsuZandaka, formatZandaka)
            SetCellNumberValue(excel.Cell("AC" + CStr(i + 5)), meisaiRow(i).Zogengaku, formatHassei)

            ' KasenKbn 0 draws a dashed rule, 1 draws none and 2 draws a solid rule. It always
            ' sets the row's bottom edge, and also its top edge on the first row.
            If meisaiRow(i).KasenKbn = 0 Then
                If i = 0 Then
                    excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Top, FwkConst.xlLineStyle.xlLineDash, colorBorder)
                End If
                excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlLineDash, colorBorder)
            ElseIf meisaiRow(i).KasenKbn = 1 Then
                If i = 0 Then
                    excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Top, FwkConst.xlLineStyle.xlLineNone, colorBorder)
                End If
                excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            ElseIf meisaiRow(i).KasenKbn = 2 Then
                If i = 0 Then
                    excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Top, FwkConst.xlLineStyle.xlLineContinuous, colorBorder)
                End If
                excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlLineContinuous, colorBorder)
            End If
            ' From the second row on, the top edge is redrawn with the style of the previous row's
            ' KasenKbn, so the shared edge matches the rule chosen for the row above.
            If i > 0 Then
                If meisaiRow(i - 1).KasenKbn = 0 Then
                    excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Top, FwkConst.xlLineStyle.xlLineDash, colorBorder)
                ElseIf meisaiRow(i - 1).KasenKbn = 1 Then
                    excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Top, FwkConst.xlLineStyle.xlLineNone, colorBorder)
                ElseIf meisaiRow(i - 1).KasenKbn = 2 Then
                    excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Top, FwkConst.xlLineStyle.xlLineContinuous, colorBorder)
                End If
            End If
            ' The last detail row always gets a solid bottom edge, overriding whatever its
            ' KasenKbn chose.
            If i = meisaiRow.Length - 1 Then
                excelEngine.LineSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.xlLineContinuous, colorBorder)

            End If

            ' AmikakeKbn 1 and 2 pick the two detail shading colours. Any other value leaves the
            ' copied template background.
            If meisaiRow(i).AmikakeKbn <> 0 Then
                If meisaiRow(i).AmikakeKbn = 1 Then
                    excelEngine.BackColorSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), colorDetailAmikake1)
                ElseIf meisaiRow(i).AmikakeKbn = 2 Then
                    excelEngine.BackColorSetting("A" + CStr(i + 5) + ":" + "AG" + CStr(i + 5), colorDetailAmikake2)
                End If
            End If

            ' Draws the vertical lines of each detail row: solid after A and before AG to frame
            ' the table. Inside each column group the lines are cleared, for example on both sides
            ' of H, so each parenthesis and its amount read as one cell.
            excelEngine.LineSetting("A" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineContinuous, colorBorder)
            excelEngine.LineSetting("D" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("E" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("F" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("G" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("I" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("J" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("L" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("M" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("O" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("P" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("R" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("S" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("U" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("V" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("X" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("Y" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("AA" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("AB" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("AD" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("AE" + CStr(i + 5), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.xlLineNone, colorBorder)
            excelEngine.LineSetting("AG" + CStr(i + 5), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.xlLineContinuous, colorBorder)

        Next

        ' The office name footer goes in AG, one row below the cleared row, at row n+6. For 3 rows
        ' that is AG9. It stays blank when JimushoNameOutputKbn is False.
        If Not outputStyleRow.NikiHikakuShisanhyoJimushoNameOutputKbn Then
            excel.Cell("AG" + CStr(meisaiRow.Length + 6)).Value = String.Empty
        Else
            excel.Cell("AG" + CStr(meisaiRow.Length + 6)).Value = zaiNikiHikakuShisanhyoOutputHeaderRow.KaikeiJimushoName
        End If

        excel.Cell("AG" + CStr(meisaiRow.Length + 6)).Attr.PosHorz = xlPosHorz.xlRight

        ' With no detail rows, the loops above write nothing, and columns 0 through 33 are cleared
        ' instead.
        If meisaiRow.Length = 0 Then
            excel.ColumnClear(0, 33)
        End If

        ' Only the manufacturing cost sheet is renamed, using ShosaiSeizogenkaHyodai from the
        ' output style. This happens after all cells are written.
        If type = 1 Then
            excel.SheetName = outputStyleRow.ShosaiSeizogenkaHyodai
        End If

    End Sub
#End Region

#Region "帳票セット(Number型)"
    ''' <summary>
    ''' CellNumberType設定
    ''' </summary>
    ''' <param name="cell">セル</param>
    ''' <param name="value">値</param>
    ''' <param name="format">フォーマット</param>
    ''' <remarks></remarks>
    Private Sub SetCellNumberValue(ByVal cell As XlsCell, ByVal value As Decimal, ByVal format As String)
        ' Stores the number itself and applies the format string as the cell's display format, so
        ' the cell keeps a numeric value while showing signs or △ as chosen in OutputEdit. Numbers
        ' are always right-aligned.
        cell.Value = value
        cell.Attr.PosHorz = xlPosHorz.xlRight
        cell.Attr.Format = format
    End Sub
#End Region

End Class
