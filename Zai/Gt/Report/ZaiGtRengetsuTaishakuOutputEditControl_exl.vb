' Fills one of two Excel templates with a month-by-month balance sheet for the Gt category, using
' the header and detail rows held in the ZaiGtRengetsuTaishakuResultData passed through
' info.Customize. OutputEdit is the entry point: it loads colours and the negative-number mark
' into fields, picks the dataset slot given by HairetsuNumber, opens the template chosen by
' KingakuTanni, and passes a sorted array of detail rows to MakeOutPutSheet1 or MakeOutPutSheet2.
' Each sheet method writes the header block in rows 4 and 5, copies row 5 once per detail row, and
' then fills rows 6 onward with names, codes, amounts (through SetKingaku), shading and borders.
' Both sheet methods read the header row and colour fields rather than parameters, so they only
' work after OutputEdit has set those fields in the same call.
Option Strict On

Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFwConst
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuTaishakuOutputHeaderData
Imports Jalnorex.Ixvorio.Zai.Fw2.Data.CZaiRengetsuTaishakuOutputMeisaiData

''' <summary>
''' All per-report state lives in instance fields that OutputEdit overwrites at the start of every
''' call, and the two private sheet methods and SetKingaku read those fields instead of receiving
''' them as arguments.
''' </summary>
Public Class ZaiGtRengetsuTaishakuOutputEditControl_exl
    Inherits ZaiFwEditBase

    ''' <summary>
    ''' Template opened when KingakuTanni is 0; its month amounts sit in columns F to Q and are
    ''' filled by MakeOutPutSheet1.
    ''' </summary>
    Private Const Form1 As String = "ZaiGtRengetsuTaishakuOutputEdit"
    ''' <summary>
    ''' Template opened when KingakuTanni is 1; it has one more column on each side of the months (F
    ''' for KishuZandaka, S for TokiHassei), shifting the months to G to R, and is filled by
    ''' MakeOutPutSheet2.
    ''' </summary>
    Private Const Form2 As String = "ZaiGtRengetsuTaishaku2OutputEdit"

    ''' <summary>
    ''' Single header row of the selected dataset; the sheet methods read the customer line, the
    ''' date line, the twelve period labels and Tsukisu from it, and its Tsuki1 to Tsuki12 decide
    ''' which amount columns are blanked.
    ''' </summary>
    Private zaiGtRengetsuTaishakuOutputHeaderRow As C_ZaiRengetsuTaishakuOutputHeaderRow
    ''' <summary>
    ''' Detail rows ordered by HyoKbn then GyoRenban; element i becomes sheet row i + 6.
    ''' </summary>
    Dim zaiGtRengetsuTaishakuOutputMeisaiRow() As C_ZaiRengetsuTaishakuOutputMeisaiRow
    ''' <summary>
    ''' First row of the output style table, the same row whose ShosaiFugoKbn chooses the minus
    ''' mark.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    '   Excel設定用
    '   *** Control ***
    Private colorHederTitle As Integer
    ''' <summary>
    ''' Excel colour values resolved from the Gt category colour list at the start of OutputEdit;
    ''' they stay at 0 until then, which is one reason the sheet methods must not run before it.
    ''' </summary>
    Private colorTitleAmikake As Integer
    Private colorTitleFont As Integer
    Private colorDetailAmikake1 As Integer
    Private colorDetailAmikake2 As Integer
    Private colorBorder As Integer
    '   *** Control ***
    Private minusMark As String = String.Empty

    ''' <summary>
    ''' Entry point called by the report framework. Order matters: colours and minusMark are set
    ''' first because SetKingaku and the sheet methods read them, the row fields are loaded next,
    ''' and only then is the template opened and filled. The Try/Finally makes sure a template that
    ''' was opened is closed even if filling it throws.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)
        '   表示色情報取得
        Dim cateColorList As ZaiCategoryColorData() = GetCategoryColorList(GetCategoryColor(Category.Gt))
        ColorSetting(Report, info, Category.Gt)
        ' GetExColor looks up each key in the list built above; colorBorder uses the same key c1
        ' as colorHederTitle, so borders and the title frame always share one colour.
        Me.colorHederTitle = GetExColor(cateColorList, "c1")
        Me.colorTitleAmikake = GetExColor(cateColorList, "b3")
        Me.colorTitleFont = GetExColor(cateColorList, "c3")
        Me.colorDetailAmikake1 = GetExColor(cateColorList, "b1")
        Me.colorDetailAmikake2 = GetExColor(cateColorList, "b2")
        Me.colorBorder = GetExColor(cateColorList, "c1")

        ' CType throws InvalidCastException if Customize holds some other type; if Customize is
        ' Nothing, resultData becomes Nothing and the next line throws NullReferenceException.
        Dim resultData As ZaiGtRengetsuTaishakuResultData = CType(info.Customize, ZaiGtRengetsuTaishakuResultData)
        ' Only a ShosaiFugoKbn of exactly "1" selects the triangle mark; any other value,
        ' including an empty string, gives "-". The triangle is wrapped in double quotes because
        ' SetKingaku places this text inside an Excel number format, where quotes mark a literal.
        If resultData.OutputStyle.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("1") Then
            minusMark = """△"""
        Else
            minusMark = "-"
        End If

        '   帳票データ取得
        zaiGtRengetsuTaishakuOutputHeaderRow = resultData.RengetsuTaishakuOutputHeaderDs(resultData.HairetsuNumber).C_ZaiRengetsuTaishakuOutputHeader(0)
        ' HairetsuNumber indexes both the header and the detail dataset arrays, so the two arrays
        ' must line up slot for slot, and only the first header row is used. Select with an empty
        ' filter returns every row, sorted by HyoKbn and then GyoRenban, which fixes the
        ' top-to-bottom order on the sheet.
        zaiGtRengetsuTaishakuOutputMeisaiRow = CType(resultData.RengetsuTaishakuOutputMeisaiDs(resultData.HairetsuNumber).C_ZaiRengetsuTaishakuOutputMeisai.Select("", "HyoKbn, GyoRenban"), C_ZaiRengetsuTaishakuOutputMeisaiRow())
        outputStyleRow = resultData.OutputStyle.M_ZaiOutputStyle(0)

        ' Tracks whether FormClose is needed in the Finally block.
        Dim isFormOpen As Boolean = False
        Try
            ' The template depends on KingakuTanni: 0 opens Form1, 1 opens Form2, and any other
            ' value opens neither.
            If resultData.KingakuTanni = 0 Then
                Report.FormOpen(Form1, True)
            ElseIf resultData.KingakuTanni = 1 Then
                Report.FormOpen(Form2, True)
            End If
            ' Set only after the FormOpen call returns, so if opening throws, the Finally block
            ' does not try to close a form that never opened.
            isFormOpen = True

            ' With no detail rows, no sheet is selected and nothing is written; the template is
            ' still opened and then closed.
            If zaiGtRengetsuTaishakuOutputMeisaiRow.Length > 0 Then
                ' Selects the template sheet by its name; every later cell address refers to this
                ' sheet.
                Report.Sheet("貸借対照表")

                ' The sheet methods receive this new array, filled element by element with the
                ' same row objects in the same sorted order.
                Dim meisaiRow(zaiGtRengetsuTaishakuOutputMeisaiRow.Length - 1) As C_ZaiRengetsuTaishakuOutputMeisaiRow
                For i As Integer = 0 To zaiGtRengetsuTaishakuOutputMeisaiRow.Length - 1
                    meisaiRow(i) = zaiGtRengetsuTaishakuOutputMeisaiRow(i)
                Next
                ' Unlike the template choice above, this test treats every KingakuTanni other than
                ' 0 as the second layout.
                If resultData.KingakuTanni = 0 Then
                    MakeOutPutSheet1(Report, meisaiRow, 0)
                Else
                    MakeOutPutSheet2(Report, meisaiRow, 0)
                End If

            End If
        Finally
            ' Closes the template only if FormOpen succeeded; the row fields are not reset here
            ' and keep the last report's data.
            If isFormOpen Then
                Report.FormClose()
            End If
            ' Clears only the local reference; the fields still hold the rows taken from it.
            resultData = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Lays out the Form1 sheet: row 4 holds the customer and date line, row 5 the twelve period
    ''' headers in F to Q, and rows 6 onward one row per element of meisaiRow. It relies on
    ''' zaiGtRengetsuTaishakuOutputHeaderRow and the colour fields set by OutputEdit.
    ''' </summary>
    Private Sub MakeOutPutSheet1(ByVal report As EngineBase,
                        ByVal meisaiRow As C_ZaiRengetsuTaishakuOutputMeisaiRow(),
                        ByVal type As Integer)

        ' Both casts throw InvalidCastException unless the report engine is an EngineExcel; xls
        ' writes values directly, while ce applies colours and borders.
        Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim ce As EngineExcel = CType(report, EngineExcel)

        '   次をenginExcelに追加する
        ce.ForeColorSetting("J1:L1", Me.colorHederTitle)
        ' Frames J1:L1 with hair lines in the header title colour.
        ce.LineSetting("J1:L1", xlBoxType.left_top_right_bottom_lines, xlLineStyle.Hair, Me.colorHederTitle)

        ' Customer ID and name joined by the character ChrW(12288), written into A4.
        xls.Cell("A4").Value = zaiGtRengetsuTaishakuOutputHeaderRow.KomonsakiID + ChrW(12288) + zaiGtRengetsuTaishakuOutputHeaderRow.KomonsakiName
        ' A Tsukisu of 13 switches the P4 text to the 決算月 form and drops the month count; any
        ' other value prints the count. For example, year text "6", month 4, day 30 and Tsukisu 4
        ' give "<gengo> 6年 4月30日 現在 今期" followed by ChrW(12288) and " 4ヶ月目", since {2,2} and {4,2}
        ' right-align to width 2. MyBase.ReplaceGannen is called directly here, so the two-space
        ' fallback of the local ReplaceGannen does not apply.
        If zaiGtRengetsuTaishakuOutputHeaderRow.Tsukisu <> 13 Then
            xls.Cell("P4").Value = String.Format("{0} {1}年{2,2}月{3,2}日 現在 今期" + ChrW(12288) + "{4,2}ヶ月目", zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuGengo,
                                                     MyBase.ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuNen),
                                                     zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuTsuki,
                                                     zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuHi,
                                                     zaiGtRengetsuTaishakuOutputHeaderRow.Tsukisu)
        Else
            xls.Cell("P4").Value = String.Format("{0} {1}年{2,2}月{3,2}日 現在 決算月", zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuGengo,
                                                MyBase.ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuNen),
                                                zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuTsuki,
                                                zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuHi)
        End If
        '   年月セット
        xls.Cell("F5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era1.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen1), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki1)
        ' F5 through Q5 receive the labels for periods 1 to 12, built from EraN, NenN and TsukiN
        ' with the same N. The era is padded with ChrW(12288) to at least two characters, and the
        ' year comes from the local ReplaceGannen, which returns two spaces instead of an empty
        ' string. The month uses {2,2:##}: Tsuki 4 gives " 4", while Tsuki 0 formats to nothing
        ' under "##" and becomes two spaces, leaving an empty month in the label of a column whose
        ' amounts are blanked further down.
        xls.Cell("G5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era2.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen2), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki2)
        xls.Cell("H5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era3.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen3), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki3)
        xls.Cell("I5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era4.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen4), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki4)
        xls.Cell("J5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era5.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen5), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki5)
        xls.Cell("K5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era6.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen6), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki6)
        xls.Cell("L5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era7.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen7), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki7)
        xls.Cell("M5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era8.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen8), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki8)
        xls.Cell("N5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era9.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen9), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki9)
        xls.Cell("O5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era10.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen10), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki10)
        xls.Cell("P5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era11.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen11), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki11)
        xls.Cell("Q5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era12.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen12), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki12)

        ' Background and font colour of the whole title row A5:Q5.
        ce.BackColorSetting("A5:Q5", Me.colorTitleAmikake)
        ce.ForeColorSetting("A5:Q5", Me.colorTitleFont)
        ' Thin borders per title cell, with A5:D5 treated as one block.
        ce.LineSetting("A5:D5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("E5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("F5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("G5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("H5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("I5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("J5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("K5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("L5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("M5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("N5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("O5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("P5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("Q5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ' The double outline for A5:Q5 is applied after the per-cell thin borders, so the per-cell
        ' calls cannot overwrite it.
        ce.LineSetting("A5:Q5", xlBoxType.line_Default, xlLineStyle.Double, Me.colorBorder)

        ce.CellVAlign(4, 1, VAlign.Top_Left)

        ' Number of detail rows to lay out; the rows will occupy 6 to keepCount + 5.
        Dim keepCount As Integer = meisaiRow.Length
        For i As Integer = 1 To keepCount
            ' Copies row 5, after its colours and borders have been set, into rows 6 through 5 +
            ' keepCount, so each detail row starts from that row's layout before the loop below
            ' rewrites it. With 3 detail rows, rows 6, 7 and 8 are produced.
            xls.RowCopy(5, 5 + i)
        Next

        ' Clears A:Q in the row just below the last detail row; with 3 detail rows this is A9:Q9.
        xls.Cell("A" & CStr((keepCount + 6)) & ":Q" & CStr((keepCount + 6))).Clear()
        ' index 0 maps to sheet row 6, so every address in the loop is the column letter followed
        ' by index + 6.
        For index As Integer = 0 To meisaiRow.Length - 1
            ' Columns A, B and D hold the left bracket, the account name and the right bracket;
            ' column C is not written.
            xls.Cell("A" & CStr(index + 6)).Value = meisaiRow(index).KamokuNameLeftKakko
            xls.Cell("B" & CStr(index + 6)).Value = meisaiRow(index).KamokuName
            xls.Cell("D" & CStr(index + 6)).Value = meisaiRow(index).KamokuNameRightKakko
            ' The leading apostrophe marks the cell as text in Excel, so a code such as 0123 keeps
            ' its leading zero instead of becoming a number.
            xls.Cell("E" & CStr(index + 6)).Value = "'" & meisaiRow(index).KamokuCode


            '   1月～13月
            SetKingaku(xls.Cell("F" & CStr(index + 6)), meisaiRow(index).Zandaka1)
            ' Amounts 1 to 11 map to columns F to P, one column per period header written above.
            SetKingaku(xls.Cell("G" & CStr(index + 6)), meisaiRow(index).Zandaka2)
            SetKingaku(xls.Cell("H" & CStr(index + 6)), meisaiRow(index).Zandaka3)
            SetKingaku(xls.Cell("I" & CStr(index + 6)), meisaiRow(index).Zandaka4)
            SetKingaku(xls.Cell("J" & CStr(index + 6)), meisaiRow(index).Zandaka5)
            SetKingaku(xls.Cell("K" & CStr(index + 6)), meisaiRow(index).Zandaka6)
            SetKingaku(xls.Cell("L" & CStr(index + 6)), meisaiRow(index).Zandaka7)
            SetKingaku(xls.Cell("M" & CStr(index + 6)), meisaiRow(index).Zandaka8)
            SetKingaku(xls.Cell("N" & CStr(index + 6)), meisaiRow(index).Zandaka9)
            SetKingaku(xls.Cell("O" & CStr(index + 6)), meisaiRow(index).Zandaka10)
            SetKingaku(xls.Cell("P" & CStr(index + 6)), meisaiRow(index).Zandaka11)
            ' The sheet has twelve amount columns, so Q holds Zandaka13 when Tsukisu is 13 and
            ' Zandaka12 otherwise, matching the 決算月 heading chosen for P4.
            SetKingaku(xls.Cell("Q" & CStr(index + 6)), If(zaiGtRengetsuTaishakuOutputHeaderRow.Tsukisu = 13, meisaiRow(index).Zandaka13, meisaiRow(index).Zandaka12))

            '   アミカケの設定
            If meisaiRow(index).AmikakeKbn <> 0 Then
                If meisaiRow(index).AmikakeKbn = 1 Then
                    ce.BackColorSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), Me.colorDetailAmikake1)
                ElseIf meisaiRow(index).AmikakeKbn = 2 Then
                    ce.BackColorSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), Me.colorDetailAmikake2)
                End If
            End If
            '   下線の設定
            If meisaiRow(index).KasenKbn = 0 Then '   なし
                If index = 0 Then
                    ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Medium, Me.colorBorder)
                End If
                ' Bottom edge of this detail row in Medium style for KasenKbn 0.
                ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_bottom, xlLineStyle.Medium, Me.colorBorder)
            ElseIf meisaiRow(index).KasenKbn = 1 Then '   1重
                If index = 0 Then
                    ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Thin, Me.colorBorder)
                End If
                ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_bottom, xlLineStyle.Thin, Me.colorBorder)
            ElseIf meisaiRow(index).KasenKbn = 2 Then '   2重
                If index = 0 Then
                    ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Double, Me.colorBorder)
                End If
                ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_bottom, xlLineStyle.Double, Me.colorBorder)
            End If
            '   tuika
            If index > 0 Then
                ' From the second row on, the top edge repeats the previous row's bottom style, so
                ' the shared edge is the same whether it is read from the upper or the lower cell.
                ' For example, if row 6 has KasenKbn 2, row 7 gets a Double top edge to match row
                ' 6's Double bottom edge.
                If meisaiRow(index - 1).KasenKbn = 0 Then '   なし
                    ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Medium, Me.colorBorder)
                ElseIf meisaiRow(index - 1).KasenKbn = 1 Then '   1重
                    ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Thin, Me.colorBorder)
                ElseIf meisaiRow(index - 1).KasenKbn = 2 Then '   2重
                    ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Double, Me.colorBorder)
                End If
            End If

            ' The last detail row always ends with a Double bottom edge; this runs after the
            ' KasenKbn step, so it replaces whatever style that step drew.
            If index = meisaiRow.Length - 1 Then
                ce.LineSetting("A" & CStr(index + 6) & ":Q" & CStr(index + 6), LinePosition.line_bottom, xlLineStyle.Double, Me.colorBorder)
            End If
            '   縦罫線
            ce.LineSetting("A" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Double, Me.colorBorder)
            ' Vertical borders are set per row: a Double line to the right of A, Thin lines on
            ' both sides of D to P, and on Q a Thin right edge with a Double left edge. Within a
            ' row, later calls for the same edge take effect over earlier ones.
            ce.LineSetting("D" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("E" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("E" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("F" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("F" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("G" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("G" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("H" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("H" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("I" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("I" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("J" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("J" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("K" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("K" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("L" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("L" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("M" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("M" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("N" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("N" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("O" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("O" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("P" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("P" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("Q" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ' Q is the only cell in the row whose left edge is set to Double.
            ce.LineSetting("Q" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Double, Me.colorBorder)
            ' Runs after the amounts are written, so a period whose header month is 0 ends up with
            ' an empty cell instead of an amount; the number format set by SetKingaku stays on the
            ' cell.
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki1 = 0 Then
                xls.Cell("F" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki2 = 0 Then
                xls.Cell("G" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki3 = 0 Then
                xls.Cell("H" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki4 = 0 Then
                xls.Cell("I" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki5 = 0 Then
                xls.Cell("J" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki6 = 0 Then
                xls.Cell("K" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki7 = 0 Then
                xls.Cell("L" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki8 = 0 Then
                xls.Cell("M" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki9 = 0 Then
                xls.Cell("N" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki10 = 0 Then
                xls.Cell("O" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki11 = 0 Then
                xls.Cell("P" & CStr(index + 6)).Value = ""
            End If
            ' Column Q is blanked according to Tsuki12 even when it holds Zandaka13.
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki12 = 0 Then
                xls.Cell("Q" & CStr(index + 6)).Value = ""
            End If


        Next

    End Sub

    ''' <summary>
    ''' Lays out the Form2 sheet the same way as MakeOutPutSheet1, but across A to S: the date line
    ''' moves to R4, the period headers to G5:R5, column F holds KishuZandaka and column S holds
    ''' TokiHassei for each detail row.
    ''' </summary>
    Private Sub MakeOutPutSheet2(ByVal report As EngineBase,
                        ByVal meisaiRow As C_ZaiRengetsuTaishakuOutputMeisaiRow(),
                        ByVal type As Integer)

        ' Both casts throw InvalidCastException unless the report engine is an EngineExcel.
        Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim ce As EngineExcel = CType(report, EngineExcel)

        '   次をenginExcelに追加する
        ce.ForeColorSetting("K1:M1", Me.colorHederTitle)
        ' Frames K1:M1 with hair lines in the header title colour, one column to the right of the
        ' Form1 layout.
        ce.LineSetting("K1:M1", xlBoxType.left_top_right_bottom_lines, xlLineStyle.Hair, Me.colorHederTitle)

        xls.Cell("A4").Value = zaiGtRengetsuTaishakuOutputHeaderRow.KomonsakiID + ChrW(12288) + zaiGtRengetsuTaishakuOutputHeaderRow.KomonsakiName
        If zaiGtRengetsuTaishakuOutputHeaderRow.Tsukisu <> 13 Then
            ' Same date line as in the Form1 layout, written to R4 because this template is wider;
            ' a Tsukisu of 13 again selects the 決算月 form.
            xls.Cell("R4").Value = String.Format("{0} {1}年{2,2}月{3,2}日 現在 今期" + ChrW(12288) + "{4,2}ヶ月目", zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuGengo,
                                                     MyBase.ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuNen),
                                                     zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuTsuki,
                                                     zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuHi,
                                                     zaiGtRengetsuTaishakuOutputHeaderRow.Tsukisu)
        Else
            xls.Cell("R4").Value = String.Format("{0} {1}年{2,2}月{3,2}日 現在 決算月", zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuGengo,
                                                MyBase.ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuNen),
                                                zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuTsuki,
                                                zaiGtRengetsuTaishakuOutputHeaderRow.TeishutsuHi)
        End If
        '   年月セット
        xls.Cell("G5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era1.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen1), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki1)
        ' G5 through R5 receive the labels for periods 1 to 12, formatted as in the Form1 layout,
        ' so a month of 0 again leaves two spaces in the label.
        xls.Cell("H5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era2.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen2), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki2)
        xls.Cell("I5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era3.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen3), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki3)
        xls.Cell("J5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era4.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen4), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki4)
        xls.Cell("K5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era5.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen5), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki5)
        xls.Cell("L5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era6.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen6), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki6)
        xls.Cell("M5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era7.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen7), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki7)
        xls.Cell("N5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era8.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen8), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki8)
        xls.Cell("O5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era9.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen9), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki9)
        xls.Cell("P5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era10.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen10), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki10)
        xls.Cell("Q5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era11.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen11), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki11)
        xls.Cell("R5").Value = String.Format("{0} {1} 年 {2,2:##} 月", zaiGtRengetsuTaishakuOutputHeaderRow.Era12.PadRight(2, ChrW(12288)), ReplaceGannen(zaiGtRengetsuTaishakuOutputHeaderRow.Nen12), zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki12)

        ' Colours cover A5:S5, which includes the F and S columns that have no period label.
        ce.BackColorSetting("A5:S5", Me.colorTitleAmikake)
        ce.ForeColorSetting("A5:S5", Me.colorTitleFont)
        ce.LineSetting("A5:D5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("E5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("F5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("G5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("H5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("I5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("J5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("K5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("L5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("M5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("N5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("O5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("P5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("Q5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("R5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ce.LineSetting("S5", xlBoxType.line_Default, xlLineStyle.Thin, Me.colorBorder)
        ' The double outline for A5:S5 is applied after the per-cell borders, so those calls
        ' cannot overwrite it.
        ce.LineSetting("A5:S5", xlBoxType.line_Default, xlLineStyle.Double, Me.colorBorder)

        ce.CellVAlign(4, 1, VAlign.Top_Left)

        Dim keepCount As Integer = meisaiRow.Length
        For i As Integer = 1 To keepCount
            ' Copies the finished title row into rows 6 through 5 + keepCount, one row for each
            ' detail row.
            xls.RowCopy(5, 5 + i)
        Next

        ' meisaiRow.Length and keepCount are the same value here, so this clears A:S in the row
        ' right below the detail block, for example A9:S9 with 3 detail rows.
        xls.Cell("A" & CStr((meisaiRow.Length + 6)) & ":S" & CStr((keepCount + 6))).Clear()
        For index As Integer = 0 To meisaiRow.Length - 1
            xls.Cell("A" & CStr(index + 6)).Value = meisaiRow(index).KamokuNameLeftKakko
            xls.Cell("B" & CStr(index + 6)).Value = meisaiRow(index).KamokuName
            xls.Cell("D" & CStr(index + 6)).Value = meisaiRow(index).KamokuNameRightKakko
            xls.Cell("E" & CStr(index + 6)).Value = "'" & meisaiRow(index).KamokuCode


            ' KishuZandaka goes to column F; no Tsuki check below covers F, so it is never
            ' blanked.
            SetKingaku(xls.Cell("F" & CStr(index + 6)), meisaiRow(index).KishuZandaka)
            '   1月～13月
            SetKingaku(xls.Cell("G" & CStr(index + 6)), meisaiRow(index).Zandaka1)
            ' Amounts 1 to 11 fill columns G to Q.
            SetKingaku(xls.Cell("H" & CStr(index + 6)), meisaiRow(index).Zandaka2)
            SetKingaku(xls.Cell("I" & CStr(index + 6)), meisaiRow(index).Zandaka3)
            SetKingaku(xls.Cell("J" & CStr(index + 6)), meisaiRow(index).Zandaka4)
            SetKingaku(xls.Cell("K" & CStr(index + 6)), meisaiRow(index).Zandaka5)
            SetKingaku(xls.Cell("L" & CStr(index + 6)), meisaiRow(index).Zandaka6)
            SetKingaku(xls.Cell("M" & CStr(index + 6)), meisaiRow(index).Zandaka7)
            SetKingaku(xls.Cell("N" & CStr(index + 6)), meisaiRow(index).Zandaka8)
            SetKingaku(xls.Cell("O" & CStr(index + 6)), meisaiRow(index).Zandaka9)
            SetKingaku(xls.Cell("P" & CStr(index + 6)), meisaiRow(index).Zandaka10)
            SetKingaku(xls.Cell("Q" & CStr(index + 6)), meisaiRow(index).Zandaka11)
            ' Column R holds Zandaka13 when Tsukisu is 13 and Zandaka12 otherwise.
            SetKingaku(xls.Cell("R" & CStr(index + 6)), If(zaiGtRengetsuTaishakuOutputHeaderRow.Tsukisu = 13, meisaiRow(index).Zandaka13, meisaiRow(index).Zandaka12))
            ' TokiHassei fills column S and, like F, is never blanked.
            SetKingaku(xls.Cell("S" & CStr(index + 6)), meisaiRow(index).TokiHassei)

            '   アミカケの設定
            If meisaiRow(index).AmikakeKbn <> 0 Then
                If meisaiRow(index).AmikakeKbn = 1 Then
                    ' AmikakeKbn 1 and 2 shade the whole row A:S; any other value leaves the
                    ' copied styling.
                    ce.BackColorSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), Me.colorDetailAmikake1)
                ElseIf meisaiRow(index).AmikakeKbn = 2 Then
                    ce.BackColorSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), Me.colorDetailAmikake2)
                End If
            End If
            '   下線の設定
            If meisaiRow(index).KasenKbn = 0 Then '   なし
                If index = 0 Then
                    ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Medium, Me.colorBorder)
                End If
                ' The bottom edge follows KasenKbn as in the Form1 layout (0 Medium, 1 Thin, 2
                ' Double), drawn across A:S, with a matching top edge only on the first detail
                ' row.
                ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_bottom, xlLineStyle.Medium, Me.colorBorder)
            ElseIf meisaiRow(index).KasenKbn = 1 Then '   1重
                If index = 0 Then
                    ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Thin, Me.colorBorder)
                End If
                ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_bottom, xlLineStyle.Thin, Me.colorBorder)
            ElseIf meisaiRow(index).KasenKbn = 2 Then '   2重
                If index = 0 Then
                    ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Double, Me.colorBorder)
                End If
                ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_bottom, xlLineStyle.Double, Me.colorBorder)
            End If
            '   tuika
            If index > 0 Then
                If meisaiRow(index - 1).KasenKbn = 0 Then '   なし
                    ' The top edge repeats the previous row's bottom style so that both sides of
                    ' the shared edge agree.
                    ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Medium, Me.colorBorder)
                ElseIf meisaiRow(index - 1).KasenKbn = 1 Then '   1重
                    ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Thin, Me.colorBorder)
                ElseIf meisaiRow(index - 1).KasenKbn = 2 Then '   2重
                    ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_top, xlLineStyle.Double, Me.colorBorder)
                End If
            End If

            If index = meisaiRow.Length - 1 Then
                ' The last detail row always closes with a Double bottom edge, replacing the
                ' KasenKbn style drawn above.
                ce.LineSetting("A" & CStr(index + 6) & ":S" & CStr(index + 6), LinePosition.line_bottom, xlLineStyle.Double, Me.colorBorder)
            End If
            '   縦罫線
            ce.LineSetting("A" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Double, Me.colorBorder)
            ce.LineSetting("D" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("E" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("E" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("F" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("F" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("G" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("G" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("H" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("H" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("I" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("I" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("J" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("J" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("K" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("K" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("L" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("L" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("M" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("M" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("N" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("N" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("O" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("O" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("P" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("P" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("Q" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("Q" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("R" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("R" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Thin, Me.colorBorder)
            ce.LineSetting("S" & CStr(index + 6), LinePosition.line_right, xlLineStyle.Thin, Me.colorBorder)
            ' S is the only cell in the row whose left edge is set to Double, mirroring Q in the
            ' Form1 layout.
            ce.LineSetting("S" & CStr(index + 6), LinePosition.line_left, xlLineStyle.Double, Me.colorBorder)
            ' A header month of 0 blanks the matching column G to R after its amount was written;
            ' column R follows Tsuki12 even when it holds Zandaka13.
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki1 = 0 Then
                xls.Cell("G" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki2 = 0 Then
                xls.Cell("H" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki3 = 0 Then
                xls.Cell("I" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki4 = 0 Then
                xls.Cell("J" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki5 = 0 Then
                xls.Cell("K" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki6 = 0 Then
                xls.Cell("L" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki7 = 0 Then
                xls.Cell("M" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki8 = 0 Then
                xls.Cell("N" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki9 = 0 Then
                xls.Cell("O" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki10 = 0 Then
                xls.Cell("P" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki11 = 0 Then
                xls.Cell("Q" & CStr(index + 6)).Value = ""
            End If
            If zaiGtRengetsuTaishakuOutputHeaderRow.Tsuki12 = 0 Then
                xls.Cell("R" & CStr(index + 6)).Value = ""
            End If
        Next

    End Sub

    '----------------------------------------------------------------------
    '   SetKingaku           :   金額をセルに設定する
    '   Parameter            :   cell   :Excelのセル
    '                            value  :金額
    '   Return               :   なし
    '----------------------------------------------------------------------
    Private Sub SetKingaku(ByRef cell As ExcelCreator.XlsCell, ByVal value As Decimal)
        ' Writes the amount as a number, right-aligned, with a format that depends on minusMark,
        ' so OutputEdit must set minusMark before this runs.
        cell.Value = value
        cell.Attr.PosHorz = ExcelCreator.xlPosHorz.Right
        ' Two-section format: positives and zero use "#,###", negatives use minusMark followed by
        ' "#,###". For example, -1234500 shows as △1,234,500 or as -1,234,500, and 0 shows nothing
        ' because "#" prints no digit for zero.
        cell.Attr.Format = String.Format("#,###;{0}#,###", minusMark)
    End Sub

    ''' <summary>
    ''' Shadows the base ReplaceGannen for unqualified calls in this class; calls written as
    ''' MyBase.ReplaceGannen bypass it.
    ''' </summary>
    Private Function ReplaceGannen(ByVal val As Integer) As String
        Dim retStr As String = MyBase.ReplaceGannen(val)
        ' An empty base result becomes two spaces, so the year slot in a period label keeps a
        ' fixed width instead of collapsing.
        If retStr = String.Empty Then
            Return Space(2)
        End If
        Return retStr

    End Function

End Class
