' Fills an Excel report workbook with a month-by-month profit and loss listing across up to three
' sheets: the statement sheet, the selling and general administrative expense sheet and the
' manufacturing cost sheet. OutputEdit loads the colors, the minus-sign style, one header row and
' the detail rows split by HyoKbn 3, 4 and 5 from the customize data. It then opens one of two
' forms depending on KingakuTanni and either deletes or fills each sheet. Filling goes through
' MekeOutPutSheet1 for the yen layout or MekeOutPutSheet2 for the thousand-yen layout; both read
' the header row, style row, colors and minus mark kept in fields. Both write cells through four
' small setters that differ in number format and in how they treat DBNull, zero and negative
' values. The fields are set at the start of OutputEdit and customInfo is cleared in its Finally
' block, so the sheet writers only work while OutputEdit is running.
Imports ExcelCreator
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' Keeps per-call state in instance fields: OutputEdit fills them and the two sheet writers read
''' them. Two runs sharing one instance at the same time would overwrite each other's header row,
''' detail arrays, colors and minus mark.
''' </summary>
Public Class ZaiGtRengetsuSonnekiOutputEditControl_exl
    Inherits ZaiFwEditBase

    'フォーム名
    Const Form1 As String = "ZaiGtRengetsuSonnekiOutputEdit"
    ''' <summary>
    ''' Form1 is opened when KingakuTanni is 0 and Form2 for any other value. The same test then
    ''' picks MekeOutPutSheet1 or MekeOutPutSheet2, whose cell addresses only fit their own form.
    ''' </summary>
    Const Form2 As String = "ZaiGtRengetsuSonneki2OutputEdit"
    'Excel制御用
    Private customInfo As ZaiGtRengetsuSonnekiResultData

    '共通データ用
    Private zaiGtRengetsuSonnekiOutputHeaderRow As CZaiRengetsuSonnekiOutputHeaderData.C_ZaiRengetsuSonnekiOutputHeaderRow
    ''' <summary>
    ''' Detail rows with HyoKbn 3, sorted by GyoRenban then OutputKbn. OutputEdit may replace this
    ''' array with a merged copy that also holds the last HyoKbn 4 group, so after that point its
    ''' rows belong to a separate dataset, not the source table.
    ''' </summary>
    Private zaiGtRengetsuSonnekiOutputMeisaiRow3 As CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow()
    ''' <summary>
    ''' Detail rows with HyoKbn 4, in the same sort order. Its last element supplies the GyoRenban
    ''' of the group that is also appended to the HyoKbn 3 rows.
    ''' </summary>
    Private zaiGtRengetsuSonnekiOutputMeisaiRow4 As CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow()
    ''' <summary>
    ''' Detail rows with HyoKbn 5. These are the only rows written with type 1, which adds the
    ''' bracketed ShosaiSeizogenkaHyodai title and renames the sheet.
    ''' </summary>
    Private zaiGtRengetsuSonnekiOutputMeisaiRow5 As CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow()

    ''' <summary>
    ''' First row of the output style table. Its RengetsuPLKessanKingakuOutput flag shifts the title
    ''' block and deletes a column in both writers, and its ShosaiSeizogenkaHyodai names the HyoKbn
    ''' 5 sheet.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow
    ''' <summary>
    ''' Color values read by key from the category color list at the start of OutputEdit.
    ''' colorHederTitle and colorBorder are read with the same key, so the title frame and the grid
    ''' lines share one color.
    ''' </summary>
    Private colorHederTitle As Integer
    Private colorTitleAmikake As Integer
    Private colorTitleFont As Integer
    Private colorDetailAmikake1 As Integer
    Private colorDetailAmikake2 As Integer
    Private colorBorder As Integer
    ''' <summary>
    ''' Prefix for the negative section of every number format built by the setters: either a quoted
    ''' triangle or a plain minus. It starts empty and only OutputEdit sets it, so the setters must
    ''' run after that step.
    ''' </summary>
    Private minusMark As String = String.Empty


    ''' <summary>
    ''' 帳票設定処理(Excel)
    ''' </summary>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal Report As EngineBase, ByVal info As OutputInfoItem)


        ' Colors are loaded for the All category and then read one by one by key. What happens for
        ' a key missing from the list depends on GetExColor.
        Dim categoryColors As ZaiCategoryColorData() = Me.GetCategoryColorList(GetCategoryColor(ZaiFwConst.Category.All))
        ColorSetting(Report, info, ZaiFwConst.Category.All)
        Me.colorHederTitle = Me.GetExColor(categoryColors, "c1")
        Me.colorTitleAmikake = Me.GetExColor(categoryColors, "b3")
        Me.colorTitleFont = Me.GetExColor(categoryColors, "c3")
        Me.colorDetailAmikake1 = Me.GetExColor(categoryColors, "b1")
        Me.colorDetailAmikake2 = Me.GetExColor(categoryColors, "b2")
        Me.colorBorder = Me.GetExColor(categoryColors, "c1")

        '明細行数の基本セット
        Me.customInfo = DirectCast(info.Customize, ZaiGtRengetsuSonnekiResultData)
        ' The customize object must be a ZaiGtRengetsuSonnekiResultData, or the DirectCast above
        ' throws before any form is opened. When ShosaiFugoKbn is "1", the triangle is wrapped in
        ' Chr(34) quotes so it becomes a literal inside an Excel format string. For example, -1500
        ' then shows as △1,500; any other ShosaiFugoKbn gives -1,500.
        If Me.customInfo.OutputStyle.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("1") Then
            Me.minusMark = Chr(34) & "△" & Chr(34)
        Else
            Me.minusMark = "-"
        End If
        ' HairetsuNumber selects which header and detail dataset in the arrays this call prints.
        ' Only row 0 of the header table is used.
        Me.zaiGtRengetsuSonnekiOutputHeaderRow = Me.customInfo.RengetsuSonnekiOutputHeaderDs(Me.customInfo.HairetsuNumber).C_ZaiRengetsuSonnekiOutputHeader(0)

        ' DataTable.Select returns the table's own rows filtered by HyoKbn and sorted by GyoRenban
        ' then OutputKbn, so each sheet prints its rows in that order. When no rows match, the
        ' result is an empty array, and that sheet is later deleted.
        Me.zaiGtRengetsuSonnekiOutputMeisaiRow3 = CType(Me.customInfo.RengetsuSonnekiOutputMeisaiDs(Me.customInfo.HairetsuNumber).C_ZaiRengetsuSonnekiOutputMeisai.Select("HyoKbn = 3", "GyoRenban, OutputKbn"), CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
        Me.zaiGtRengetsuSonnekiOutputMeisaiRow4 = CType(Me.customInfo.RengetsuSonnekiOutputMeisaiDs(Me.customInfo.HairetsuNumber).C_ZaiRengetsuSonnekiOutputMeisai.Select("HyoKbn = 4", "GyoRenban, OutputKbn"), CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
        Me.zaiGtRengetsuSonnekiOutputMeisaiRow5 = CType(Me.customInfo.RengetsuSonnekiOutputMeisaiDs(Me.customInfo.HairetsuNumber).C_ZaiRengetsuSonnekiOutputMeisai.Select("HyoKbn = 5", "GyoRenban, OutputKbn"), CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())

        ' Kept in a field so both sheet writers can read the style flags and the sheet name
        ' without going back through customInfo.
        Me.outputStyleRow = Me.customInfo.OutputStyle.M_ZaiOutputStyle(0)

        ' formOpened guards the Finally block so FormClose runs only after FormOpen returned. If
        ' FormOpen itself throws, no close is attempted.
        Dim formOpened As Boolean = False
        Try
            ' KingakuTanni 0 picks the yen form and any other value picks the thousand-yen form.
            ' The same test is repeated before every sheet, so the writer always matches the
            ' opened form.
            If Me.customInfo.KingakuTanni = 0 Then
                Report.FormOpen(Form1, True) '円出力の場合
            Else
                Report.FormOpen(Form2, True) '千円出力の場合
            End If
            formOpened = True

            '損益計算書
            If Me.zaiGtRengetsuSonnekiOutputMeisaiRow3.Length = 0 OrElse Me.customInfo.SonnekiKeisanshoKbn = 1 Then
                ' The statement sheet is removed when there are no HyoKbn 3 rows or
                ' SonnekiKeisanshoKbn is 1. Because OrElse short-circuits, the flag is not read
                ' when the array is empty.
                Report.SheetDelete("損益計算書")
            Else
                ' The writers address cells without naming a sheet, so this selection must come
                ' before the writer call.
                Report.Sheet("損益計算書")

                ' When HyoKbn 4 rows exist, the rows of their last GyoRenban group are appended to
                ' the statement rows. Since the array is sorted ascending, that group has the
                ' highest GyoRenban. The merge happens even when the HyoKbn 4 sheet itself is
                ' turned off by HanbaiIppankanrihiKbn.
                If Me.zaiGtRengetsuSonnekiOutputMeisaiRow4.Length > 0 Then
                    ' Reselects from the source table every HyoKbn 4 row whose GyoRenban equals
                    ' that of the last array element, ordered by OutputKbn. For example, if the
                    ' last HyoKbn 4 row has GyoRenban 40, all HyoKbn 4 rows with GyoRenban 40 are
                    ' taken.
                    Dim packRows() As CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = CType(Me.customInfo.RengetsuSonnekiOutputMeisaiDs(Me.customInfo.HairetsuNumber).C_ZaiRengetsuSonnekiOutputMeisai.Select("HyoKbn = 4 And GyoRenban = " & Me.zaiGtRengetsuSonnekiOutputMeisaiRow4(Me.zaiGtRengetsuSonnekiOutputMeisaiRow4.Length - 1).GyoRenban, "OutputKbn"), CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())
                    ' A new, empty dataset receives copies of both row sets, so they can be sorted
                    ' together without adding rows to the source table.
                    Dim meisaiData As New CZaiRengetsuSonnekiOutputMeisaiData
                    Dim meisaiRow As CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow = Nothing

                    ' Copies each statement row into the new table through ItemArray. The original
                    ' rows stay in the source table unchanged.
                    For i As Integer = 0 To Me.zaiGtRengetsuSonnekiOutputMeisaiRow3.Length - 1
                        meisaiRow = meisaiData.C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow
                        meisaiRow.ItemArray = Me.zaiGtRengetsuSonnekiOutputMeisaiRow3(i).ItemArray
                        meisaiData.C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(meisaiRow)
                    Next
                    ' HyoKbn is set to 3 on the selected source rows themselves before copying, so
                    ' the copies carry HyoKbn 3. The same row objects are still in the HyoKbn 4
                    ' array, but the sheet writers never read HyoKbn, so that sheet prints them as
                    ' before.
                    For i As Integer = 0 To packRows.Length - 1
                        packRows(i).HyoKbn = 3
                        meisaiRow = meisaiData.C_ZaiRengetsuSonnekiOutputMeisai.NewC_ZaiRengetsuSonnekiOutputMeisaiRow
                        meisaiRow.ItemArray = packRows(i).ItemArray
                        meisaiData.C_ZaiRengetsuSonnekiOutputMeisai.AddC_ZaiRengetsuSonnekiOutputMeisaiRow(meisaiRow)

                    Next

                    ' An empty filter selects every copied row, and sorting on HyoKbn, GyoRenban
                    ' and OutputKbn places the appended group by its GyoRenban. For example, with
                    ' statement rows at GyoRenban 1 to 30 and the group at 40, the group lands
                    ' last.
                    Me.zaiGtRengetsuSonnekiOutputMeisaiRow3 = CType(meisaiData.C_ZaiRengetsuSonnekiOutputMeisai.Select("", "HyoKbn, GyoRenban, OutputKbn"), CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow())

                End If

                ' Type 0 leaves the sheet name as the form has it and writes no bracketed title.
                If Me.customInfo.KingakuTanni = 0 Then
                    MekeOutPutSheet1(Report, Me.zaiGtRengetsuSonnekiOutputMeisaiRow3, 0) '円出力の場合
                Else
                    MekeOutPutSheet2(Report, Me.zaiGtRengetsuSonnekiOutputMeisaiRow3, 0) '千円出力の場合
                End If
            End If

            '販売一般
            If Me.zaiGtRengetsuSonnekiOutputMeisaiRow4.Length = 0 OrElse Me.customInfo.HanbaiIppankanrihiKbn = 1 Then
                ' The HyoKbn 4 sheet follows the same rule: it is removed when it has no rows or
                ' HanbaiIppankanrihiKbn is 1.
                Report.SheetDelete("販売費及び一般管理費")
            Else
                Report.Sheet("販売費及び一般管理費")

                If Me.customInfo.KingakuTanni = 0 Then
                    MekeOutPutSheet1(Report, Me.zaiGtRengetsuSonnekiOutputMeisaiRow4, 0) '円出力の場合
                Else
                    MekeOutPutSheet2(Report, Me.zaiGtRengetsuSonnekiOutputMeisaiRow4, 0) '千円出力の場合
                End If
            End If

            '製造原価報告書
            If Me.zaiGtRengetsuSonnekiOutputMeisaiRow5.Length = 0 OrElse Me.customInfo.SeizoGenkaKbn = 1 Then
                ' The HyoKbn 5 sheet is looked up here by the form's own sheet name. It is written
                ' with type 1, so the writer renames it only at the end, after this lookup.
                Report.SheetDelete("製造原価報告書")
            Else
                Report.Sheet("製造原価報告書")

                If Me.customInfo.KingakuTanni = 0 Then
                    MekeOutPutSheet1(Report, Me.zaiGtRengetsuSonnekiOutputMeisaiRow5, 1) '円出力の場合
                Else
                    MekeOutPutSheet2(Report, Me.zaiGtRengetsuSonnekiOutputMeisaiRow5, 1) '千円出力の場合
                End If
            End If
        Finally
            ' Closes the form on every exit path once it was opened, then drops the customize
            ' data. The sheet writers read customInfo, so they cannot be called after this point.
            If formOpened Then
                Report.FormClose()
            End If
            Me.customInfo = Nothing
        End Try
    End Sub

    '戻り項目、シート名指定を以降で
    Private Sub MekeOutPutSheet1(ByVal report As EngineBase, ByVal meisaiRow() As CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow, ByVal type As Integer)
        ' Casts the engine to EngineExcel twice, once for its XlsCreator and once for its
        ' formatting helpers; any other engine type makes the cast throw. Writes the yen layout:
        ' twelve month blocks of six columns starting at G, Kingaku13 in CA and Ruikei in CB.
        Dim creator As XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim reportEx As EngineExcel = CType(report, EngineExcel)
        ' With RengetsuPLKessanKingakuOutput "1", the title block is copied three columns to the
        ' left (AJ to AG), and its box and underline are drawn at the shifted ranges. The same
        ' flag deletes a column at the end, so the shift and the deletion always happen together.
        If Me.outputStyleRow.RengetsuPLKessanKingakuOutput.Equals("1") Then
            creator.Cell("AJ1:BC2").Copy("AG1") '貼付範囲、セル数に注意!　コピーのためタイトル以降のシートにも適用
            reportEx.ForeColorSetting("AG1:AW1", colorHederTitle)
            reportEx.LineSetting("AG1:AW1", FwkConst.xlBoxType.BOX, FwkConst.xlLineStyle.xlMedium, colorHederTitle)
            reportEx.LineSetting("AH2:AU2", FwkConst.xlBoxType.Bottom, FwkConst.xlLineStyle.xlMedium, colorHederTitle)

        Else
            reportEx.ForeColorSetting("AJ1:AZ1", colorHederTitle)
            reportEx.LineSetting("AJ1:AZ1", FwkConst.xlBoxType.BOX, FwkConst.xlLineStyle.xlMedium, colorHederTitle)
            reportEx.LineSetting("AK2:AX2", FwkConst.xlBoxType.Bottom, FwkConst.xlLineStyle.xlMedium, colorHederTitle)

        End If


        Dim i As Integer
        Dim j As Integer
        Dim keyvaluelist As Dictionary(Of String, String)
        Dim keyvalue As KeyValuePair(Of String, String)
        Dim zenzenkitaikakuvaluelist As Dictionary(Of String, String)
        Dim zenzenkitaikakukvalue As KeyValuePair(Of String, String)
        Dim zenTaikakuvaluelist As Dictionary(Of String, String)
        Dim zenTaikakukvalue As KeyValuePair(Of String, String)

        'ヘッダ情報セット
        Dim rengetsuSonnekiOutputHeaderRow As CZaiRengetsuSonnekiOutputHeaderData.C_ZaiRengetsuSonnekiOutputHeaderRow = Me.zaiGtRengetsuSonnekiOutputHeaderRow
        ' Row 4 gets KomonsakiID and KomonsakiName joined by a full-width space.
        creator.Cell("A4").Value = rengetsuSonnekiOutputHeaderRow.KomonsakiID & "　" & rengetsuSonnekiOutputHeaderRow.KomonsakiName

        ' Only type 1 sheets get the bracketed ShosaiSeizogenkaHyodai title, with spaces removed.
        ' Its cell follows the title shift: AH2 when shifted, AK2 otherwise.
        If type = 1 Then
            If Me.outputStyleRow.RengetsuPLKessanKingakuOutput.Equals("1") Then
                creator.Cell("AH2").Value = "【" & Strings.RemoveSpace(NullReplace.NStr(Me.customInfo.OutputStyle.M_ZaiOutputStyle.Rows(0).Item("ShosaiSeizogenkaHyodai"))) & "】"
            Else
                creator.Cell("AK2").Value = "【" & Strings.RemoveSpace(NullReplace.NStr(Me.customInfo.OutputStyle.M_ZaiOutputStyle.Rows(0).Item("ShosaiSeizogenkaHyodai"))) & "】"

            End If
        End If

        ' The period line pads month and day to width 2 with {2,2}, so month 4 prints as " 4". The
        ' trailing spaces are part of the text written to CB3.
        creator.Cell("CB3").Value = String.Format("自 {0} {1}年{2,2}月{3,2}日   {4} {5}年 {6,2}月分                  ", _
                rengetsuSonnekiOutputHeaderRow.FromJigyoNendoGGG, ReplaceGannen(rengetsuSonnekiOutputHeaderRow.FromJigyoNendoYY), _
                rengetsuSonnekiOutputHeaderRow.FromJigyoNendoMM, rengetsuSonnekiOutputHeaderRow.FromJigyoNendoDD, _
                rengetsuSonnekiOutputHeaderRow.TeishutsuGengo, ReplaceGannen(rengetsuSonnekiOutputHeaderRow.TeishutsuNen), _
                rengetsuSonnekiOutputHeaderRow.TeishutsuTsuki)
        ' Tsukisu 13 prints the fixed settlement-month text instead of a month count. Any other
        ' value is printed padded to width 2; for example, 5 gives "今期  5ヶ月目".
        If Not rengetsuSonnekiOutputHeaderRow.Tsukisu = 13 Then
            creator.Cell("CB4").Value = String.Format("至 {0} {1}年{2,2}月{3,2}日   今期 {4,2}ヶ月目    単位 円          ", _
                  rengetsuSonnekiOutputHeaderRow.ToJigyoNendoGGG, ReplaceGannen(rengetsuSonnekiOutputHeaderRow.ToJigyoNendoYY), _
                  rengetsuSonnekiOutputHeaderRow.ToJigyoNendoMM, rengetsuSonnekiOutputHeaderRow.ToJigyoNendoDD, rengetsuSonnekiOutputHeaderRow.Tsukisu)
        Else
            creator.Cell("CB4").Value = String.Format("至 {0} {1}年{2,2}月{3,2}日   決算月           単位 円          ", _
                  rengetsuSonnekiOutputHeaderRow.ToJigyoNendoGGG, ReplaceGannen(rengetsuSonnekiOutputHeaderRow.ToJigyoNendoYY), _
                  rengetsuSonnekiOutputHeaderRow.ToJigyoNendoMM, rengetsuSonnekiOutputHeaderRow.ToJigyoNendoDD)

        End If
        ' Each month header is three cells in row 5: the era, the year passed through
        ' ReplaceGannen, and the month formatted with {0,2:##}. A numeric month 4 gives " 4",
        ' while a numeric 0 gives two spaces, which the blanking checks at the end of the detail
        ' loop treat as an empty month. Only twelve headers are written; the Kingaku13 column CA
        ' gets none.
        creator.Cell("H5").Value = rengetsuSonnekiOutputHeaderRow.Era1 : creator.Cell("I5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen1) : creator.Cell("K5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki1)
        creator.Cell("N5").Value = rengetsuSonnekiOutputHeaderRow.Era2 : creator.Cell("O5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen2) : creator.Cell("Q5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki2)
        creator.Cell("T5").Value = rengetsuSonnekiOutputHeaderRow.Era3 : creator.Cell("U5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen3) : creator.Cell("W5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki3)
        creator.Cell("Z5").Value = rengetsuSonnekiOutputHeaderRow.Era4 : creator.Cell("AA5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen4) : creator.Cell("AC5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki4)
        creator.Cell("AF5").Value = rengetsuSonnekiOutputHeaderRow.Era5 : creator.Cell("AG5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen5) : creator.Cell("AI5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki5)
        creator.Cell("AL5").Value = rengetsuSonnekiOutputHeaderRow.Era6 : creator.Cell("AM5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen6) : creator.Cell("AO5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki6)
        creator.Cell("AR5").Value = rengetsuSonnekiOutputHeaderRow.Era7 : creator.Cell("AS5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen7) : creator.Cell("AU5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki7)
        creator.Cell("AX5").Value = rengetsuSonnekiOutputHeaderRow.Era8 : creator.Cell("AY5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen8) : creator.Cell("BA5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki8)
        creator.Cell("BD5").Value = rengetsuSonnekiOutputHeaderRow.Era9 : creator.Cell("BE5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen9) : creator.Cell("BG5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki9)
        creator.Cell("BJ5").Value = rengetsuSonnekiOutputHeaderRow.Era10 : creator.Cell("BK5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen10) : creator.Cell("BM5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki10)
        creator.Cell("BP5").Value = rengetsuSonnekiOutputHeaderRow.Era11 : creator.Cell("BQ5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen11) : creator.Cell("BS5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki11)
        creator.Cell("BV5").Value = rengetsuSonnekiOutputHeaderRow.Era12 : creator.Cell("BW5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen12) : creator.Cell("BY5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki12)


        '明細情報セット

        '各行設関連
        ' 罫線基本色
        reportEx.BackColorSetting("A5:CB5", colorTitleAmikake)
        ' Row 5 is colored and boxed before the RowCopy loop copies it into every detail row. Each
        ' six-column month block gets its own box, and CA and CB are boxed separately.
        reportEx.ForeColorSetting("A5:CB5", colorTitleFont)
        reportEx.LineSetting("A5:F5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("G5:L5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("M5:R5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("S5:X5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("Y5:AD5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("AE5:AJ5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("AK5:AP5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("AQ5:AV5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("AW5:BB5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("BC5:BH5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("BI5:BN5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("BO5:BT5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("BU5:BZ5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("CA5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("CB5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)

        ' The double style over A5:CB5 is written after the single boxes, so it is the last
        ' setting on the shared edges.
        reportEx.LineSetting("A5:CB5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlDouble, colorBorder)
        ' k equals the detail row count. Detail row j (0-based) is written at sheet row j + 6, so
        ' three rows fill sheet rows 6 to 8.
        Dim k As Integer = meisaiRow.Length


        ' Row 6 is blanked before copying. With one or more detail rows, the first RowCopy then
        ' writes over it.
        creator.Cell("A6:CB6").Value = ""
        ' RowCopy(5, 5 + i) copies row 5 to each of rows 6 through 5 + k.
        For i = 1 To k
            creator.RowCopy(5, 5 + i)
        Next

        '余分な行削除
        creator.Cell("A" & meisaiRow.Length + 6 & ":CB" & k + 6).Clear()

        ' OutputKbn decides the row kind: 0, 2 and 3 are item rows with names, codes and lines, 4
        ' is the 前期 row, and 5 is the 前期対比 row. Any other value, such as 1, gets no content from
        ' this Select and only receives the vertical lines drawn after it.
        For j = 0 To meisaiRow.Length - 1

            Select Case meisaiRow(j).OutputKbn
                Case 0, 2 To 3
                    ' A, D and E are cleared before their text is written, so nothing copied from
                    ' row 5 remains in those cells.
                    creator.Cell("A" & (j + 6)).Clear()
                    creator.Cell("A" & (j + 6)).Value = meisaiRow(j).KamokuNameLeftKakko
                    ' When NGokeiName is not DBNull, the row shows GokeiName; otherwise it shows
                    ' KamokuName.
                    If Not meisaiRow(j).NGokeiName Is DBNull.Value Then
                        creator.Cell("B" & (j + 6)).Value = meisaiRow(j).GokeiName
                    Else
                        creator.Cell("B" & (j + 6)).Value = meisaiRow(j).KamokuName
                    End If
                    creator.Cell("D" & (j + 6)).Clear()
                    creator.Cell("D" & (j + 6)).Value = meisaiRow(j).KamokuNameRightKakko
                    creator.Cell("E" & (j + 6)).Clear()
                    ' The code gets a leading apostrophe here, while MekeOutPutSheet2 writes it
                    ' without one.
                    creator.Cell("E" & (j + 6)).Value = "'" & meisaiRow(j).KamokuCode

                    ' KamokuVarLine 1 draws a vertical line at B; 0 and any other value add
                    ' nothing.
                    If meisaiRow(j).KamokuVarLine = 1 Then
                        reportEx.LineSetting("B" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder) '科目名左
                    ElseIf meisaiRow(j).KamokuVarLine = 0 Then

                    End If

                    ' KasenKbn picks the line style: 0 hair, 1 continuous, 2 double; any other
                    ' value draws nothing. KamokuHorLine draws from B to CB and leaves A
                    ' untouched.
                    If meisaiRow(j).KamokuHorLine = 1 Then
                        Select Case meisaiRow(j).KasenKbn
                            Case 0
                                reportEx.LineSetting("B" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.Hair, colorBorder) '科目名罫線
                            Case 1
                                reportEx.LineSetting("B" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlContinuous, colorBorder) '科目名罫線
                            Case 2
                                reportEx.LineSetting("B" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlDouble, colorBorder) '科目名罫線

                        End Select
                    ElseIf meisaiRow(j).KamokuHorLine = 0 Then

                    End If
                    ' GokeiHorLine uses the same KasenKbn styles but covers A to CB. It runs after
                    ' the KamokuHorLine step, so when both are 1, the wider range is written last.
                    If meisaiRow(j).GokeiHorLine = 1 Then
                        Select Case meisaiRow(j).KasenKbn
                            Case 0
                                reportEx.LineSetting("A" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.Hair, colorBorder) '科目名罫線
                            Case 1
                                reportEx.LineSetting("A" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlContinuous, colorBorder) '科目名罫線

                            Case 2
                                reportEx.LineSetting("A" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlDouble, colorBorder) '科目名罫線

                        End Select
                    ElseIf meisaiRow(j).GokeiHorLine = 0 Then

                    End If

                    '網掛け
                    Select Case meisaiRow(j).AmikakeKbn
                        ' AmikakeKbn 0 leaves the fill copied from row 5. Values 1 and 2 fill A to
                        ' CB with the first or second detail color, and any other value leaves the
                        ' fill as is.
                        Case 0
                        Case 1
                            reportEx.BackColorSetting("A" & (j + 6) & ":CB" & (j + 6), colorDetailAmikake1)
                        Case 2
                            reportEx.BackColorSetting("A" & (j + 6) & ":CB" & (j + 6), colorDetailAmikake2)
                    End Select


                    ' Maps each amount column letter to a row field name: each month block starts
                    ' at the column named here, six columns apart, with Kingaku13 in CA and Ruikei
                    ' in CB. The dictionary is rebuilt for every row. Each pair writes a different
                    ' cell, so enumeration order does not change the result.
                    keyvaluelist = New Dictionary(Of String, String)
                    keyvaluelist.Add("G", "Kingaku1")
                    keyvaluelist.Add("M", "Kingaku2")
                    keyvaluelist.Add("S", "Kingaku3")
                    keyvaluelist.Add("Y", "Kingaku4")
                    keyvaluelist.Add("AE", "Kingaku5")
                    keyvaluelist.Add("AK", "Kingaku6")
                    keyvaluelist.Add("AQ", "Kingaku7")
                    keyvaluelist.Add("AW", "Kingaku8")
                    keyvaluelist.Add("BC", "Kingaku9")
                    keyvaluelist.Add("BI", "Kingaku10")
                    keyvaluelist.Add("BO", "Kingaku11")
                    keyvaluelist.Add("BU", "Kingaku12")
                    keyvaluelist.Add("CA", "Kingaku13")
                    keyvaluelist.Add("CB", "Ruikei")


                    For Each keyvalue In keyvaluelist
                        ' meisaiRow(j)(name) reads the field by column name as Object, so a DBNull
                        ' reaches SetKingakuCellValue unchanged and is handled there.
                        SetKingakuCellValue(creator, keyvalue.Key, (j + 6), meisaiRow(j)(keyvalue.Value))
                    Next

                Case 4
                    ' The 前期 row clears B to D and removes the B vertical line and the horizontal
                    ' lines across the row. Its amounts go through SetKingakuWithZeroCellValue, so
                    ' a zero prints as 0 instead of blank.
                    creator.Cell("E" & (j + 6)).Value = "前　　期"
                    creator.Cell("E" & (j + 6)).Attr.PosHorz = xlPosHorz.phRight
                    creator.Cell("D" & (j + 6)).Clear()
                    creator.Cell("B" & (j + 6) & ":C" & (j + 6)).Clear()
                    reportEx.LineSetting("B" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名左
                    reportEx.LineSetting("B" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名罫線
                    reportEx.LineSetting("A" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名罫線

                    zenzenkitaikakuvaluelist = New Dictionary(Of String, String)
                    zenzenkitaikakuvaluelist.Add("G", "Kingaku1")
                    zenzenkitaikakuvaluelist.Add("M", "Kingaku2")
                    zenzenkitaikakuvaluelist.Add("S", "Kingaku3")
                    zenzenkitaikakuvaluelist.Add("Y", "Kingaku4")
                    zenzenkitaikakuvaluelist.Add("AE", "Kingaku5")
                    zenzenkitaikakuvaluelist.Add("AK", "Kingaku6")
                    zenzenkitaikakuvaluelist.Add("AQ", "Kingaku7")
                    zenzenkitaikakuvaluelist.Add("AW", "Kingaku8")
                    zenzenkitaikakuvaluelist.Add("BC", "Kingaku9")
                    zenzenkitaikakuvaluelist.Add("BI", "Kingaku10")
                    zenzenkitaikakuvaluelist.Add("BO", "Kingaku11")
                    zenzenkitaikakuvaluelist.Add("BU", "Kingaku12")
                    zenzenkitaikakuvaluelist.Add("CA", "Kingaku13")
                    zenzenkitaikakuvaluelist.Add("CB", "Ruikei")

                    For Each zenzenkitaikakukvalue In zenzenkitaikakuvaluelist
                        SetKingakuWithZeroCellValue(creator, zenzenkitaikakukvalue.Key, (j + 6), meisaiRow(j)(zenzenkitaikakukvalue.Value))
                    Next

                Case 5
                    ' The 前期対比 row clears the same cells as the 前期 row but applies a double
                    ' horizontal line across A to CB. It writes the ZenkiTaihi fields through
                    ' SetHiritsuCellValue as percentages.
                    creator.Cell("E" & (j + 6)).Value = "前期対比"
                    creator.Cell("E" & (j + 6)).Attr.PosHorz = xlPosHorz.phRight
                    creator.Cell("D" & (j + 6)).Clear()
                    creator.Cell("B" & (j + 6) & ":C" & (j + 6)).Clear()
                    reportEx.LineSetting("B" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名左
                    reportEx.LineSetting("B" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名罫線
                    reportEx.LineSetting("A" & (j + 6) & ":CB" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlDouble, colorBorder) '科目名罫線

                    zenTaikakuvaluelist = New Dictionary(Of String, String)
                    zenTaikakuvaluelist.Add("G", "ZenkiTaihi1")
                    zenTaikakuvaluelist.Add("M", "ZenkiTaihi2")
                    zenTaikakuvaluelist.Add("S", "ZenkiTaihi3")
                    zenTaikakuvaluelist.Add("Y", "ZenkiTaihi4")
                    zenTaikakuvaluelist.Add("AE", "ZenkiTaihi5")
                    zenTaikakuvaluelist.Add("AK", "ZenkiTaihi6")
                    zenTaikakuvaluelist.Add("AQ", "ZenkiTaihi7")
                    zenTaikakuvaluelist.Add("AW", "ZenkiTaihi8")
                    zenTaikakuvaluelist.Add("BC", "ZenkiTaihi9")
                    zenTaikakuvaluelist.Add("BI", "ZenkiTaihi10")
                    zenTaikakuvaluelist.Add("BO", "ZenkiTaihi11")
                    zenTaikakuvaluelist.Add("BU", "ZenkiTaihi12")
                    zenTaikakuvaluelist.Add("CA", "ZenkiTaihi13")
                    zenTaikakuvaluelist.Add("CB", "ZenkiTaihiRuikei")
                    For Each zenTaikakukvalue In zenTaikakuvaluelist
                        SetHiritsuCellValue(creator, zenTaikakukvalue.Key, (j + 6), meisaiRow(j)(zenTaikakukvalue.Value))
                    Next
            End Select
            ' Every row, whatever its OutputKbn, gets the same vertical lines: a double line at A,
            ' a continuous line on both sides of each month block and at CA, and a double right
            ' edge at CB.
            reportEx.LineSetting("A" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlDouble, colorBorder) '科目符号左
            reportEx.LineSetting("F" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder) 'Gの左
            reportEx.LineSetting("G" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("L" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder) 'Mの左
            reportEx.LineSetting("M" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("R" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder) 'Sの左
            reportEx.LineSetting("S" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("X" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder) 'Yの左
            reportEx.LineSetting("Y" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AD" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder) 'AEの左
            reportEx.LineSetting("AE" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AJ" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder) 'AKの左
            reportEx.LineSetting("AK" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AP" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder) 'AQの左
            reportEx.LineSetting("AQ" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AV" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AW" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BB" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BC" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BH" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BI" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BN" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BO" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BT" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BU" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BZ" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CA" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CA" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder) 'ここは要注意
            reportEx.LineSetting("CB" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CB" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlDouble, colorBorder)

            ' After the amounts are written, each month whose row 5 month cell (K5, Q5 and so on)
            ' trims to empty has its amount cell in this row blanked. For example, a numeric
            ' Tsuki3 of 0 leaves W5 as two spaces, so column S of every detail row becomes empty.
            ' Only the value is cleared and the format stays; CA and CB are never blanked.
            If NullReplace.NStr(creator.Cell("K5").Value).Trim.Equals("") Then
                creator.Cell("G" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("Q5").Value).Trim.Equals("") Then
                creator.Cell("M" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("W5").Value).Trim.Equals("") Then
                creator.Cell("S" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("AC5").Value).Trim.Equals("") Then
                creator.Cell("Y" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("AI5").Value).Trim.Equals("") Then
                creator.Cell("AE" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("AO5").Value).Trim.Equals("") Then
                creator.Cell("AK" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("AU5").Value).Trim.Equals("") Then
                creator.Cell("AQ" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("BA5").Value).Trim.Equals("") Then
                creator.Cell("AW" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("BG5").Value).Trim.Equals("") Then
                creator.Cell("BC" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("BM5").Value).Trim.Equals("") Then
                creator.Cell("BI" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("BS5").Value).Trim.Equals("") Then
                creator.Cell("BO" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("BY5").Value).Trim.Equals("") Then
                creator.Cell("BU" & (j + 6)).Value = ""
            End If
        Next
        ' Runs after every row is written, so all column addresses above refer to the layout
        ' before the deletion. ColumnDelete removes one column at index 78, and only when the
        ' title was shifted.
        If Me.outputStyleRow.RengetsuPLKessanKingakuOutput.Equals("1") Then
            reportEx.ColumnDelete(78, 1)
        End If
        ' The HyoKbn 5 sheet is renamed to ShosaiSeizogenkaHyodai exactly as stored, without the
        ' space removal used for the title cell.
        If type = 1 Then
            creator.SheetName = Me.outputStyleRow.ShosaiSeizogenkaHyodai

        End If
    End Sub

    '戻り項目、シート名指定を以降で
    Private Sub MekeOutPutSheet2(ByVal report As EngineBase, ByVal meisaiRow() As CZaiRengetsuSonnekiOutputMeisaiData.C_ZaiRengetsuSonnekiOutputMeisaiRow, ByVal type As Integer)
        ' Writes the thousand-yen layout: three single-column values in G, H and I, twelve month
        ' blocks of six columns from J, Kingaku13 in CD and Ruikei in CE. It then writes Koseihi,
        ' ZennenRuikei and ZennenKoseihi in CF, CG and CH. The steps mirror MekeOutPutSheet1 with
        ' every address moved to this layout.
        Dim creator As XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim reportEx As EngineExcel = CType(report, EngineExcel)
        ' With the flag set, the title block is copied two columns to the left (AH to AF), and the
        ' shifted box and underline are drawn. The same flag deletes a column at the end.
        If Me.outputStyleRow.RengetsuPLKessanKingakuOutput.Equals("1") Then
            creator.Cell("AH1:BC2").Copy("AF1")   '貼付範囲、セル数に注意!　コピーのためタイトル以降のシートにも適用
            reportEx.ForeColorSetting("AF1:AY1", colorHederTitle)
            reportEx.LineSetting("AF1:AY1", FwkConst.xlBoxType.BOX, FwkConst.xlLineStyle.xlMedium, colorHederTitle)
            reportEx.LineSetting("AG2:AX2", FwkConst.xlBoxType.Bottom, FwkConst.xlLineStyle.xlMedium, colorHederTitle)

        Else
            reportEx.ForeColorSetting("AH1:BA1", colorHederTitle)
            reportEx.LineSetting("AH1:BA1", FwkConst.xlBoxType.BOX, FwkConst.xlLineStyle.xlMedium, colorHederTitle)
            reportEx.LineSetting("AI2:AZ2", FwkConst.xlBoxType.Bottom, FwkConst.xlLineStyle.xlMedium, colorHederTitle)
        End If
        Dim i As Integer
        Dim j As Integer
        Dim keyvaluelist As Dictionary(Of String, String)
        Dim keyvalue As KeyValuePair(Of String, String)
        Dim zenzenkitaikakuvaluelist As Dictionary(Of String, String)
        Dim zenzenkitaikakukvalue As KeyValuePair(Of String, String)
        Dim zenTaikakuvaluelist As Dictionary(Of String, String)
        Dim zenTaikakukvalue As KeyValuePair(Of String, String)

        'ヘッダ情報セット
        Dim rengetsuSonnekiOutputHeaderRow As CZaiRengetsuSonnekiOutputHeaderData.C_ZaiRengetsuSonnekiOutputHeaderRow = Me.zaiGtRengetsuSonnekiOutputHeaderRow
        creator.Cell("A4").Value = rengetsuSonnekiOutputHeaderRow.KomonsakiID & "　" & rengetsuSonnekiOutputHeaderRow.KomonsakiName
        ' The type 1 title cell follows the shift: AG2 when shifted, AI2 otherwise.
        If type = 1 Then
            If Me.outputStyleRow.RengetsuPLKessanKingakuOutput.Equals("1") Then
                creator.Cell("AG2").Value = "【" & Strings.RemoveSpace(NullReplace.NStr(Me.customInfo.OutputStyle.M_ZaiOutputStyle.Rows(0).Item("ShosaiSeizogenkaHyodai"))) & "】"
            Else
                creator.Cell("AI2").Value = "【" & Strings.RemoveSpace(NullReplace.NStr(Me.customInfo.OutputStyle.M_ZaiOutputStyle.Rows(0).Item("ShosaiSeizogenkaHyodai"))) & "】"

            End If
        End If
        ' Builds the same period text as the yen sheet, but writes it to CH3 and CH4 with the unit
        ' text for thousands.
        creator.Cell("CH3").Value = String.Format("自 {0} {1}年{2,2}月{3,2}日   {4} {5}年 {6,2}月分              ", _
                rengetsuSonnekiOutputHeaderRow.FromJigyoNendoGGG, ReplaceGannen(rengetsuSonnekiOutputHeaderRow.FromJigyoNendoYY), _
                rengetsuSonnekiOutputHeaderRow.FromJigyoNendoMM, rengetsuSonnekiOutputHeaderRow.FromJigyoNendoDD, _
                rengetsuSonnekiOutputHeaderRow.TeishutsuGengo, ReplaceGannen(rengetsuSonnekiOutputHeaderRow.TeishutsuNen), _
                rengetsuSonnekiOutputHeaderRow.TeishutsuTsuki)
        If Not rengetsuSonnekiOutputHeaderRow.Tsukisu = 13 Then
            creator.Cell("CH4").Value = String.Format("至 {0} {1}年{2,2}月{3,2}日   今期 {4,2}ヶ月目    単位  千円   ", _
                  rengetsuSonnekiOutputHeaderRow.ToJigyoNendoGGG, ReplaceGannen(rengetsuSonnekiOutputHeaderRow.ToJigyoNendoYY), _
                  rengetsuSonnekiOutputHeaderRow.ToJigyoNendoMM, rengetsuSonnekiOutputHeaderRow.ToJigyoNendoDD, rengetsuSonnekiOutputHeaderRow.Tsukisu)
        Else
            creator.Cell("CH4").Value = String.Format("至 {0} {1}年{2,2}月{3,2}日   決算月           単位  千円   ", _
                  rengetsuSonnekiOutputHeaderRow.ToJigyoNendoGGG, ReplaceGannen(rengetsuSonnekiOutputHeaderRow.ToJigyoNendoYY), _
                  rengetsuSonnekiOutputHeaderRow.ToJigyoNendoMM, rengetsuSonnekiOutputHeaderRow.ToJigyoNendoDD)

        End If

        creator.Cell("K5").Value = rengetsuSonnekiOutputHeaderRow.Era1 : creator.Cell("L5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen1) : creator.Cell("N5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki1)
        creator.Cell("Q5").Value = rengetsuSonnekiOutputHeaderRow.Era2 : creator.Cell("R5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen2) : creator.Cell("T5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki2)
        creator.Cell("W5").Value = rengetsuSonnekiOutputHeaderRow.Era3 : creator.Cell("X5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen3) : creator.Cell("Z5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki3)
        creator.Cell("AC5").Value = rengetsuSonnekiOutputHeaderRow.Era4 : creator.Cell("AD5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen4) : creator.Cell("AF5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki4)
        creator.Cell("AI5").Value = rengetsuSonnekiOutputHeaderRow.Era5 : creator.Cell("AJ5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen5) : creator.Cell("AL5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki5)
        creator.Cell("AO5").Value = rengetsuSonnekiOutputHeaderRow.Era6 : creator.Cell("AP5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen6) : creator.Cell("AR5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki6)
        creator.Cell("AU5").Value = rengetsuSonnekiOutputHeaderRow.Era7 : creator.Cell("AV5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen7) : creator.Cell("AX5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki7)
        creator.Cell("BA5").Value = rengetsuSonnekiOutputHeaderRow.Era8 : creator.Cell("BB5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen8) : creator.Cell("BD5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki8)
        creator.Cell("BG5").Value = rengetsuSonnekiOutputHeaderRow.Era9 : creator.Cell("BH5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen9) : creator.Cell("BJ5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki9)
        creator.Cell("BM5").Value = rengetsuSonnekiOutputHeaderRow.Era10 : creator.Cell("BN5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen10) : creator.Cell("BP5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki10)
        creator.Cell("BS5").Value = rengetsuSonnekiOutputHeaderRow.Era11 : creator.Cell("BT5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen11) : creator.Cell("BV5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki11)
        creator.Cell("BY5").Value = rengetsuSonnekiOutputHeaderRow.Era12 : creator.Cell("BZ5").Value = ReplaceGannen(rengetsuSonnekiOutputHeaderRow.Nen12) : creator.Cell("CB5").Value = String.Format("{0,2:##}", rengetsuSonnekiOutputHeaderRow.Tsuki12)


        '明細情報セット

        '各行設関連
        ' 罫線基本色
        reportEx.BackColorSetting("A5:CH5", colorTitleAmikake)
        reportEx.ForeColorSetting("A5:CH5", colorTitleFont)
        reportEx.LineSetting("A5:F5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("G5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("H5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("I5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("J5:O5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("I5", FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlDouble, colorBorder) '3ヵ月右罫線
        reportEx.LineSetting("J5", FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlDouble, colorBorder) '3ヵ月右罫線

        reportEx.LineSetting("P5:U5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("V5:AA5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("AB5:AG5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("AH5:AM5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("AN5:AS5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("AT5:AY5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("AZ5:BE5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("BF5:BK5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("BL5:BQ5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("BR5:BW5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("BX5:CC5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)

        ' CD to CH are boxed one by one, matching the single-column fields written there.
        reportEx.LineSetting("CD5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("CE5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("CF5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("CG5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)
        reportEx.LineSetting("CH5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlContinuous, colorBorder)

        reportEx.LineSetting("A5:CH5", FwkConst.xlBoxType.ALL, FwkConst.xlLineStyle.xlDouble, colorBorder)


        '罫線は残っていると考えられるため最後の罫線以外はゴミが残っている可能性がある

        Dim k As Integer = meisaiRow.Length

        ' Row 6 is blanked, then row 5 is copied to rows 6 through 5 + k, as in the yen sheet.
        creator.Cell("A6:CH6").Value = ""
        For i = 1 To k
            creator.RowCopy(5, 5 + i)
        Next

        '余分な行削除
        creator.Cell("A" & meisaiRow.Length + 6 & ":CH" & k + 6).Clear()

        ' Unlike MekeOutPutSheet1, item rows here do not clear D and E before writing, and the 前期
        ' and 前期対比 rows leave B:C as they are.
        For j = 0 To meisaiRow.Length - 1

            Select Case meisaiRow(j).OutputKbn
                Case 0, 2 To 3
                    creator.Cell("A" & (j + 6)).Clear()
                    creator.Cell("A" & (j + 6)).Value = meisaiRow(j).KamokuNameLeftKakko
                    If Not meisaiRow(j).NGokeiName Is DBNull.Value Then
                        creator.Cell("B" & (j + 6)).Value = meisaiRow(j).GokeiName
                    Else
                        creator.Cell("B" & (j + 6)).Value = meisaiRow(j).KamokuName
                    End If
                    creator.Cell("D" & (j + 6)).Value = meisaiRow(j).KamokuNameRightKakko
                    creator.Cell("E" & (j + 6)).Value = meisaiRow(j).KamokuCode

                    If meisaiRow(j).KamokuVarLine = 1 Then
                        reportEx.LineSetting("B" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder) '科目名左
                    ElseIf meisaiRow(j).KamokuVarLine = 0 Then

                    End If

                    If meisaiRow(j).KamokuHorLine = 1 Then
                        Select Case meisaiRow(j).KasenKbn
                            Case 0
                                reportEx.LineSetting("B" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.Hair, colorBorder) '科目名罫線
                            Case 1
                                reportEx.LineSetting("B" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlContinuous, colorBorder) '科目名罫線
                            Case 2
                                reportEx.LineSetting("B" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlDouble, colorBorder) '科目名罫線

                        End Select
                    ElseIf meisaiRow(j).KamokuHorLine = 0 Then

                    End If
                    If meisaiRow(j).GokeiHorLine = 1 Then
                        Select Case meisaiRow(j).KasenKbn
                            Case 0
                                reportEx.LineSetting("A" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.Hair, colorBorder) '科目名罫線
                            Case 1
                                reportEx.LineSetting("A" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlContinuous, colorBorder) '科目名罫線

                            Case 2
                                reportEx.LineSetting("A" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlDouble, colorBorder) '科目名罫線

                        End Select
                    ElseIf meisaiRow(j).GokeiHorLine = 0 Then

                    End If
                    '網掛け
                    Select Case meisaiRow(j).AmikakeKbn
                        Case 0
                        Case 1
                            reportEx.BackColorSetting("A" & (j + 6) & ":CH" & (j + 6), colorDetailAmikake1)
                        Case 2
                            reportEx.BackColorSetting("A" & (j + 6) & ":CH" & (j + 6), colorDetailAmikake2)
                    End Select

                    SetKingakuCellValue(creator, "G", (j + 6), meisaiRow(j).ZenzenkiHeikin)
                    SetKingakuCellValue(creator, "H", (j + 6), meisaiRow(j).ZenkiHeikin)
                    SetKingakuCellValue(creator, "I", (j + 6), meisaiRow(j).TokiHeikin)

                    keyvaluelist = New Dictionary(Of String, String)
                    keyvaluelist.Add("J", "Kingaku1")
                    keyvaluelist.Add("P", "Kingaku2")
                    keyvaluelist.Add("V", "Kingaku3")
                    keyvaluelist.Add("AB", "Kingaku4")
                    keyvaluelist.Add("AH", "Kingaku5")
                    keyvaluelist.Add("AN", "Kingaku6")
                    keyvaluelist.Add("AT", "Kingaku7")
                    keyvaluelist.Add("AZ", "Kingaku8")
                    keyvaluelist.Add("BF", "Kingaku9")
                    keyvaluelist.Add("BL", "Kingaku10")
                    keyvaluelist.Add("BR", "Kingaku11")
                    keyvaluelist.Add("BX", "Kingaku12")
                    keyvaluelist.Add("CD", "Kingaku13")
                    keyvaluelist.Add("CE", "Ruikei")


                    For Each keyvalue In keyvaluelist
                        SetKingakuCellValue(creator, keyvalue.Key, (j + 6), meisaiRow(j)(keyvalue.Value))
                    Next

                    ' Koseihi and ZennenKoseihi are written with two decimals by
                    ' SetKoseihiCellValue. ZennenRuikei, between them, is formatted as an amount.
                    SetKoseihiCellValue(creator, "CF", (j + 6), meisaiRow(j).Koseihi)
                    SetKingakuCellValue(creator, "CG", (j + 6), meisaiRow(j).ZennenRuikei)
                    SetKoseihiCellValue(creator, "CH", (j + 6), meisaiRow(j).ZennenKoseihi)

                ' The 前期 row keeps Koseihi in CF, uses zero-showing amounts for the month columns,
                ' and fills CG and CH with dashes.
                Case 4
                    creator.Cell("E" & (j + 6)).Value = "前　　期"
                    creator.Cell("E" & (j + 6)).Attr.PosHorz = xlPosHorz.phRight
                    creator.Cell("D" & (j + 6)).Clear()
                    reportEx.LineSetting("B" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名左
                    reportEx.LineSetting("B" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名罫線
                    reportEx.LineSetting("A" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名罫線

                    SetKingakuCellValue(creator, "G", (j + 6), meisaiRow(j).ZenzenkiHeikin)
                    SetKingakuCellValue(creator, "H", (j + 6), meisaiRow(j).ZenkiHeikin)
                    SetKingakuCellValue(creator, "I", (j + 6), meisaiRow(j).TokiHeikin)

                    zenzenkitaikakuvaluelist = New Dictionary(Of String, String)
                    zenzenkitaikakuvaluelist.Add("J", "Kingaku1")
                    zenzenkitaikakuvaluelist.Add("P", "Kingaku2")
                    zenzenkitaikakuvaluelist.Add("V", "Kingaku3")
                    zenzenkitaikakuvaluelist.Add("AB", "Kingaku4")
                    zenzenkitaikakuvaluelist.Add("AH", "Kingaku5")
                    zenzenkitaikakuvaluelist.Add("AN", "Kingaku6")
                    zenzenkitaikakuvaluelist.Add("AT", "Kingaku7")
                    zenzenkitaikakuvaluelist.Add("AZ", "Kingaku8")
                    zenzenkitaikakuvaluelist.Add("BF", "Kingaku9")
                    zenzenkitaikakuvaluelist.Add("BL", "Kingaku10")
                    zenzenkitaikakuvaluelist.Add("BR", "Kingaku11")
                    zenzenkitaikakuvaluelist.Add("BX", "Kingaku12")
                    zenzenkitaikakuvaluelist.Add("CD", "Kingaku13")
                    zenzenkitaikakuvaluelist.Add("CE", "Ruikei")

                    For Each zenzenkitaikakukvalue In zenzenkitaikakuvaluelist
                        SetKingakuWithZeroCellValue(creator, zenzenkitaikakukvalue.Key, (j + 6), meisaiRow(j)(zenzenkitaikakukvalue.Value))
                    Next
                    SetKoseihiCellValue(creator, "CF", (j + 6), meisaiRow(j).Koseihi)

                    creator.Cell("CG" & (j + 6)).Value = "---------"
                    creator.Cell("CH" & (j + 6)).Value = "---------"

                ' The 前期対比 row writes percentages into the month columns, fills CF, CG and CH with
                ' dashes, and applies the double horizontal setting across A to CH.
                Case 5
                    creator.Cell("E" & (j + 6)).Value = "前期対比"
                    creator.Cell("E" & (j + 6)).Attr.PosHorz = xlPosHorz.phRight
                    creator.Cell("D" & (j + 6)).Clear()
                    reportEx.LineSetting("B" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名左
                    reportEx.LineSetting("B" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlLineNone, colorBorder) '科目名罫線
                    reportEx.LineSetting("A" & (j + 6) & ":CH" & (j + 6), FwkConst.LinePosition.xlInsideHorizontal, FwkConst.xlLineStyle.xlDouble, colorBorder) '科目名罫線

                    SetKingakuCellValue(creator, "G", (j + 6), meisaiRow(j).ZenzenkiHeikin)
                    SetKingakuCellValue(creator, "H", (j + 6), meisaiRow(j).ZenkiHeikin)
                    SetKingakuCellValue(creator, "I", (j + 6), meisaiRow(j).TokiHeikin)

                    zenTaikakuvaluelist = New Dictionary(Of String, String)
                    zenTaikakuvaluelist.Add("J", "ZenkiTaihi1")
                    zenTaikakuvaluelist.Add("P", "ZenkiTaihi2")
                    zenTaikakuvaluelist.Add("V", "ZenkiTaihi3")
                    zenTaikakuvaluelist.Add("AB", "ZenkiTaihi4")
                    zenTaikakuvaluelist.Add("AH", "ZenkiTaihi5")
                    zenTaikakuvaluelist.Add("AN", "ZenkiTaihi6")
                    zenTaikakuvaluelist.Add("AT", "ZenkiTaihi7")
                    zenTaikakuvaluelist.Add("AZ", "ZenkiTaihi8")
                    zenTaikakuvaluelist.Add("BF", "ZenkiTaihi9")
                    zenTaikakuvaluelist.Add("BL", "ZenkiTaihi10")
                    zenTaikakuvaluelist.Add("BR", "ZenkiTaihi11")
                    zenTaikakuvaluelist.Add("BX", "ZenkiTaihi12")
                    zenTaikakuvaluelist.Add("CD", "ZenkiTaihi13")
                    zenTaikakuvaluelist.Add("CE", "ZenkiTaihiRuikei")
                    For Each zenTaikakukvalue In zenTaikakuvaluelist
                        SetHiritsuCellValue(creator, zenTaikakukvalue.Key, (j + 6), meisaiRow(j)(zenTaikakukvalue.Value))
                    Next


                    creator.Cell("CF" & (j + 6)).Value = "---------"
                    creator.Cell("CG" & (j + 6)).Value = "---------"
                    creator.Cell("CH" & (j + 6)).Value = "---------"


            End Select

            reportEx.LineSetting("A" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlDouble, colorBorder) '科目符号左
            reportEx.LineSetting("F" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder) 'Gの左
            reportEx.LineSetting("G" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("G" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("H" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("H" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("I" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("I" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlDouble, colorBorder)
            reportEx.LineSetting("J" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlDouble, colorBorder)
            reportEx.LineSetting("O" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("P" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("U" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("V" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AA" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AB" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AG" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AH" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AM" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AN" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AS" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AT" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AY" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("AZ" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BE" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BF" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BK" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BL" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BQ" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BR" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BW" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("BX" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CC" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CD" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CD" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CE" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CE" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CF" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CF" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)

            reportEx.LineSetting("CG" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CG" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CH" & (j + 6), FwkConst.LinePosition.xlInsideVertical, FwkConst.xlLineStyle.xlContinuous, colorBorder)
            reportEx.LineSetting("CH" & (j + 6), FwkConst.LinePosition.xlRight, FwkConst.xlLineStyle.xlDouble, colorBorder)

            If NullReplace.NStr(creator.Cell("N5").Value).Trim.Equals("") Then
                creator.Cell("J" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("T5").Value).Trim.Equals("") Then
                creator.Cell("P" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("Z5").Value).Trim.Equals("") Then
                creator.Cell("V" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("AF5").Value).Trim.Equals("") Then
                creator.Cell("AB" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("AL5").Value).Trim.Equals("") Then
                creator.Cell("AH" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("AR5").Value).Trim.Equals("") Then
                creator.Cell("AN" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("AX5").Value).Trim.Equals("") Then
                creator.Cell("AT" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("BD5").Value).Trim.Equals("") Then
                creator.Cell("AZ" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("BJ5").Value).Trim.Equals("") Then
                creator.Cell("BF" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("BP5").Value).Trim.Equals("") Then
                creator.Cell("BL" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("BV5").Value).Trim.Equals("") Then
                creator.Cell("BR" & (j + 6)).Value = ""
            End If
            If NullReplace.NStr(creator.Cell("CB5").Value).Trim.Equals("") Then
                creator.Cell("BX" & (j + 6)).Value = ""
            End If
        Next

        ' One column at index 81 is deleted, and only when the title was shifted. As in the yen
        ' sheet, this comes after all writing.
        If Me.outputStyleRow.RengetsuPLKessanKingakuOutput.Equals("1") Then
            reportEx.ColumnDelete(81, 1)
        End If
        If type = 1 Then
            creator.SheetName = Me.outputStyleRow.ShosaiSeizogenkaHyodai

        End If
    End Sub
    ''' <summary>
    ''' Writes an amount cell: a DBNull is replaced by NullReplace.NDec of it, and any other value
    ''' is written as given. The format "#,###;&lt;minus&gt;#,###" has no zero section, so zero uses
    ''' the first section and shows nothing. For example, 1234567 shows 1,234,567, and -500 shows
    ''' △500 or -500 depending on minusMark.
    ''' </summary>
    Private Sub SetKingakuCellValue(ByVal creator As XlsCreator, ByVal colIndex As String, ByVal rowIndex As Integer, ByVal value As Object)
        Dim cell As XlsCell = creator.Cell(String.Format("{0}{1}", colIndex, rowIndex))
        cell.Value = If(IsDBNull(value), NullReplace.NDec(value), value)
        cell.Attr.PosHorz = xlPosHorz.phRight
        cell.Attr.Format = String.Format("#,###;{0}#,###", Me.minusMark)

        cell = Nothing
    End Sub
    ''' <summary>
    ''' Works like SetKingakuCellValue but uses #,##0, so zero shows 0. A DBNull value leaves
    ''' whatever the cell already holds; only the alignment and format are set.
    ''' </summary>
    Private Sub SetKingakuWithZeroCellValue(ByVal creator As XlsCreator, ByVal colIndex As String, ByVal rowIndex As Integer, ByVal value As Object)
        Dim cell As XlsCell = creator.Cell(String.Format("{0}{1}", colIndex, rowIndex))
        If IsDBNull(value) Then
        Else
            cell.Value = NullReplace.NDec(value)
        End If
        cell.Attr.PosHorz = xlPosHorz.phRight
        cell.Attr.Format = String.Format("#,##0;{0}#,##0", Me.minusMark)
        cell = Nothing
    End Sub
    ''' <summary>
    ''' Writes a ratio with two decimals. The third format section is an empty quoted literal, so
    ''' zero shows blank. For example, 3.456 shows 3.46, and -2 shows the minus mark before 2.00.
    ''' The parameter is Decimal, so the caller's value is converted at the call.
    ''' </summary>
    Private Sub SetKoseihiCellValue(ByVal creator As XlsCreator, ByVal colIndex As String, ByVal rowIndex As Integer, ByVal value As Decimal)
        Dim cell As XlsCell = creator.Cell(String.Format("{0}{1}", colIndex, rowIndex))
        cell.Value = value
        cell.Attr.PosHorz = xlPosHorz.phRight
        cell.Attr.Format = String.Format("###0.00;{0}###0.00;""""", Me.minusMark)
        cell = Nothing
    End Sub
    ''' <summary>
    ''' Writes a percentage cell, converting the value with NullReplace.NDec only for the checks. A
    ''' DBNull leaves the cell content untouched, zero writes the text "%", a negative value writes
    ''' dashes, and a positive value is written as given. The % in the format is quoted, so Excel
    ''' shows it as text without multiplying by 100; for example, 12.5 shows 12.50%.
    ''' </summary>
    Private Sub SetHiritsuCellValue(ByVal creator As XlsCreator, ByVal colIndex As String, ByVal rowIndex As Integer, ByVal value As Object)
        Dim cell As XlsCell = creator.Cell(String.Format("{0}{1}", colIndex, rowIndex))
        Dim tempChk As Decimal = NullReplace.NDec(value)
        If IsDBNull(value) Then
        ElseIf tempChk = 0 Then
            cell.Value = "%"
        ElseIf tempChk < 0 Then
            cell.Value = "------"
        Else
            cell.Value = value
        End If
        cell.Attr.PosHorz = xlPosHorz.phRight
        cell.Attr.Format = "###0.00" & Chr(34) & "%" & Chr(34)
        cell = Nothing
    End Sub
End Class
