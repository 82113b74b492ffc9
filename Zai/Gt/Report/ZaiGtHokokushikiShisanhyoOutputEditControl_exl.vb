' Fills an Excel report template with up to three financial statement sheets: a balance sheet, a
' profit and loss statement and a manufacturing cost report. The data comes from header and detail
' rows carried in the output info. OutputEdit sets colours, number formats and five detail arrays
' split by HyoKbn, opens the form, and then deletes each sheet or selects it and calls
' MekeTaisyaku, MekeSoneki or MekeSeizou. Those three builders read only the fields that
' OutputEdit has just set, so they must run after it. Each builder writes header texts, styles a
' title row, copies a template detail row once per line and fills columns A:R, plus T:AK on the
' two-sided sheets. SetCellNumberValue is the shared helper for every amount and ratio cell.
Option Strict Off
Option Explicit On

Imports ExcelCreator
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' Report edit control built on ZaiFwEditBase. OutputEdit writes all of its state into the fields
''' below and the sheet builders read it back, so two calls on one instance must not overlap.
''' </summary>
Public Class ZaiGtHokokushikiShisanhyoOutputEditControl_exl
    Inherits ZaiFwEditBase

#Region "フィールド"

    ''' <summary>
    ''' Template name passed to report.FormOpen. The sheet names that OutputEdit passes to Sheet and
    ''' SheetDelete refer to sheets inside this form.
    ''' </summary>
    Private Const Form As String = "ZaiGtHokokushikiShisanhyoOutputEdit"

    ''' <summary>
    ''' ShosaiFugoKbn value that selects a leading minus sign for negative numbers. It is compared
    ''' with String.Equals, so only an exact match counts.
    ''' </summary>
    Private Const MinusFugo As String = "0"

    ''' <summary>
    ''' ShosaiFugoKbn value that sets minusReplacement to True. The format strings do not test this
    ''' constant: they use the triangle for every value other than MinusFugo.
    ''' </summary>
    Private Const SankakuFugo As String = "1"

    ''' <summary>
    ''' The single header row, taken from index 0 of the header table for the chosen HairetsuNumber.
    ''' It supplies the marker, cumulative label, client name, period, as-of date, unit, Fusen and
    ''' ZeirishiName on every sheet.
    ''' </summary>
    Private shisanhyoHakushiA4HeaderRow As CZaiShisanhyoHakushiA4HeaderData.C_ZaiShisanhyoHakushiA4HeaderRow

    ''' <summary>
    ''' HyoKbn 1 detail rows, sorted by GyoRenban, GyoKbn and KamokuCode. They fill the left half
    ''' A:R of the balance sheet.
    ''' </summary>
    Private shisanhyoHakushiA4MeisaiRow1() As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow

    ''' <summary>
    ''' HyoKbn 2 detail rows in the same sort order. They fill the right half T:AK of the balance
    ''' sheet.
    ''' </summary>
    Private shisanhyoHakushiA4MeisaiRow2() As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow

    ''' <summary>
    ''' HyoKbn 3 detail rows for the left half of the profit and loss sheet. When tables 3 and 4
    ''' both have rows, this array also holds one row copied from table 4.
    ''' </summary>
    Private shisanhyoHakushiA4MeisaiRow3() As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow

    ''' <summary>
    ''' HyoKbn 4 detail rows for the right half T:AK of the profit and loss sheet.
    ''' </summary>
    Private shisanhyoHakushiA4MeisaiRow4() As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow

    ''' <summary>
    ''' HyoKbn 5 detail rows, the only table used by the single-block manufacturing cost sheet.
    ''' </summary>
    Private shisanhyoHakushiA4MeisaiRow5() As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow

    ''' <summary>
    ''' Row 0 of the output style table. Its flags control the code prefix, the name line, negative
    ''' ratio display and the manufacturing sheet title.
    ''' </summary>
    Private outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow

    ''' <summary>
    ''' Text colour for the header ranges. It is read from the same colour key as colorBorder, so
    ''' header text and every line share one colour.
    ''' </summary>
    Private colorHederTitle As Integer

    ''' <summary>
    ''' Background colour of the title row on every sheet.
    ''' </summary>
    Private colorTitleAmikake As Integer

    ''' <summary>
    ''' Font colour of the title row on every sheet.
    ''' </summary>
    Private colorTitleFont As Integer

    ''' <summary>
    ''' Background colour for a detail line whose AmikakeKbn is 1.
    ''' </summary>
    Private colorDetailAmikake1 As Integer

    ''' <summary>
    ''' Background colour for a detail line whose AmikakeKbn is 2.
    ''' </summary>
    Private colorDetailAmikake2 As Integer

    ''' <summary>
    ''' Colour passed to every LineSetting call, for frames, separators and the KasenKbn lines.
    ''' </summary>
    Private colorBorder As Integer

    ''' <summary>
    ''' Set in OutputEdit from ShosaiFugoKbn: False for MinusFugo, True for SankakuFugo. Any other
    ''' code leaves the previous value, which is False on a new instance.
    ''' </summary>
    Private minusReplacement As Boolean

    Private outputTaiKbn As Integer

    Private outputSonKbn As Integer

    ''' <summary>
    ''' Format for the debit and credit movement columns. It has no zero section, so the positive
    ''' section #,### applies to zero and the cell shows nothing.
    ''' </summary>
    Private formatHassei As String

    ''' <summary>
    ''' Format for the opening and closing balance columns. It depends on ChohyoKbn as well as on
    ''' the sign style.
    ''' </summary>
    Private formatZandaka As String

    ''' <summary>
    ''' Format for the ratio column, with two decimals. It is only used for non-zero ratios, because
    ''' a zero ratio is written as an empty string.
    ''' </summary>
    Private formatHiritsu As String

#End Region

    ''' <summary>
    ''' OutputEditメソッド
    ''' </summary>
    ''' <param name="report">レポートオブジェクト</param>
    ''' <param name="info">出力用情報</param>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' This category drives both the colour list lookup and the base class ColorSetting call,
        ' so the two always agree.
        Const Category = ZaiFwConst.Category.ZaiNormal

        ' The colour list is read once here and its values are cached in fields, so the sheet
        ' builders never need the list itself.
        Dim categoryColorList As ZaiCategoryColorData() = Me.GetCategoryColorList(Me.GetCategoryColor(Category))
        ColorSetting(report, info, Category)

        colorHederTitle = GetExColor(categoryColorList, "c1")
        colorTitleAmikake = GetExColor(categoryColorList, "b3")
        colorTitleFont = GetExColor(categoryColorList, "c3")
        colorDetailAmikake1 = GetExColor(categoryColorList, "b1")
        colorDetailAmikake2 = GetExColor(categoryColorList, "b2")
        ' colorBorder and colorHederTitle read the same key, so changing one key here changes both
        ' header text and all lines.
        colorBorder = GetExColor(categoryColorList, "c1")

        ' DirectCast throws InvalidCastException unless info.Customize holds this result type.
        ' Every dataset below is taken from its arrays at HairetsuNumber.
        Dim customizeData As ZaiGtHokokushikiShisanhyoA4OutputResultData = DirectCast(info.Customize, ZaiGtHokokushikiShisanhyoA4OutputResultData)

        'Bar用のデータ変換
        Me.shisanhyoHakushiA4MeisaiRow3 = CType(customizeData.ShisanhyoHakushiA4MeisaiDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 3", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow())

        ' Tables 3 and 4 are selected here only to test whether both have rows. All five arrays
        ' are selected again after the possible extra row has been added.
        Me.shisanhyoHakushiA4MeisaiRow4 = CType(customizeData.ShisanhyoHakushiA4MeisaiDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 4", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow())

        ' Set to True only after FormOpen returns. The Finally block therefore calls FormClose
        ' only for a form that was actually opened.
        Dim formOpen As Boolean

        ' When both sides of the profit and loss statement have rows, the last HyoKbn 4 row in
        ' sort order is duplicated into table 3. If either side is empty, nothing is added.
        If 0 < Me.shisanhyoHakushiA4MeisaiRow3.Length AndAlso 0 < Me.shisanhyoHakushiA4MeisaiRow4.Length Then

            Dim meisaiRow As CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow = Nothing
            ' The new row comes from the same typed table, so it has the same columns that the
            ' ItemArray copy below needs.
            meisaiRow = customizeData.ShisanhyoHakushiA4MeisaiDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.NewC_ZaiShisanhyoHakushiA4MeisaiRow()

            ' Copying ItemArray copies every column, including GyoRenban, GyoKbn and KamokuCode.
            ' The copy therefore sorts within table 3 by that row's own keys and does not
            ' necessarily land at the end.
            meisaiRow.ItemArray = Me.shisanhyoHakushiA4MeisaiRow4(Me.shisanhyoHakushiA4MeisaiRow4.Length - 1).ItemArray
            ' Changing HyoKbn after the copy is what makes the later HyoKbn = 3 Select pick the
            ' row up.
            meisaiRow.HyoKbn = 3
            ' The row is added to the dataset held by customizeData, not to a copy, so the table
            ' still contains it after OutputEdit returns.
            customizeData.ShisanhyoHakushiA4MeisaiDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.AddC_ZaiShisanhyoHakushiA4MeisaiRow(meisaiRow)
        End If

        ' The header table must have at least one row, because the DataTable indexer throws for
        ' index 0 on an empty table. Only row 0 is ever used.
        Me.shisanhyoHakushiA4HeaderRow = customizeData.ShisanhyoHakushiA4HeaderDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Header(0)

        ' Each format has a positive and a negative section. With MinusFugo, -1234 prints as
        ' -1,234. With any other code it prints as △1,234, because the quoted triangle is a
        ' literal in the negative section.
        If customizeData.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals(ZaiGtHokokushikiShisanhyoOutputEditControl_exl.MinusFugo) Then
            Me.formatHassei = "#,###;-#,###"
            Me.formatHiritsu = "#####0.00;-####0.00"
            ' With ChohyoKbn 0 the balance format ends in 0, so a zero balance prints 0. With any
            ' other ChohyoKbn it uses #,###, and a zero balance prints blank like the movement
            ' columns.
            If Me.shisanhyoHakushiA4HeaderRow.ChohyoKbn = 0 Then
                Me.formatZandaka = "#,##0;-#,##0"
            Else
                Me.formatZandaka = "#,###;-#,###"
            End If
        Else
            Me.formatHassei = "#,###;""△""#,###"
            Me.formatHiritsu = "#####0.00;""△""###0.00"
            If Me.shisanhyoHakushiA4HeaderRow.ChohyoKbn = 0 Then
                Me.formatZandaka = "#,##0;""△""#,##0"
            Else
                Me.formatZandaka = "#,###;""△""#,###"
            End If
        End If
        ' Final selection of all five tables, using the same filter and sort strings apart from
        ' HyoKbn. Select returns a DataRow array that CType turns into the typed array. A table
        ' with no matches gives a zero-length array, which the sheet checks below rely on.
        Me.shisanhyoHakushiA4MeisaiRow1 = CType(customizeData.ShisanhyoHakushiA4MeisaiDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 1", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow())
        Me.shisanhyoHakushiA4MeisaiRow2 = CType(customizeData.ShisanhyoHakushiA4MeisaiDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 2", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow())
        Me.shisanhyoHakushiA4MeisaiRow3 = CType(customizeData.ShisanhyoHakushiA4MeisaiDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 3", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow())
        Me.shisanhyoHakushiA4MeisaiRow4 = CType(customizeData.ShisanhyoHakushiA4MeisaiDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 4", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow())
        Me.shisanhyoHakushiA4MeisaiRow5 = CType(customizeData.ShisanhyoHakushiA4MeisaiDs(customizeData.HairetsuNumber).C_ZaiShisanhyoHakushiA4Meisai.Select("HyoKbn = 5", "GyoRenban ASC, GyoKbn ASC, KamokuCode ASC"), CZaiShisanhyoHakushiA4MeisaiData.C_ZaiShisanhyoHakushiA4MeisaiRow())

        ' This is the same style row already read for the formats above. It is cached for the
        ' builders' flag checks.
        Me.outputStyleRow = customizeData.OutputStyleDs.M_ZaiOutputStyle(0)
        ' Only the two known codes set minusReplacement. Other codes skip both branches.
        If Me.outputStyleRow.ShosaiFugoKbn.Equals(ZaiGtHokokushikiShisanhyoOutputEditControl_exl.MinusFugo) Then
            Me.minusReplacement = False
        ElseIf Me.outputStyleRow.ShosaiFugoKbn.Equals(ZaiGtHokokushikiShisanhyoOutputEditControl_exl.SankakuFugo) Then
            Me.minusReplacement = True
        End If

        Try
            ' If FormOpen throws, formOpen stays False and nothing is closed in Finally.
            report.FormOpen(Form, True)
            formOpen = True

            '貸借対照表
            If Me.shisanhyoHakushiA4MeisaiRow1.Length = 0 AndAlso Me.shisanhyoHakushiA4MeisaiRow2.Length = 0 Then
                ' A sheet with no rows on either side is removed from the workbook rather than
                ' left as an empty template.
                report.SheetDelete("貸借対照表")
            Else
                ' Sheet selects the target sheet first, because the builders address cells by
                ' address only, with no sheet name.
                report.Sheet("貸借対照表")
                ' Runs only when at least one of tables 1 and 2 has rows. MekeTaisyaku relies on
                ' this when it clears an empty half.
                Me.MekeTaisyaku(report)
            End If

            '損益計算書
            If Me.shisanhyoHakushiA4MeisaiRow3.Length = 0 AndAlso Me.shisanhyoHakushiA4MeisaiRow4.Length = 0 Then
                ' The profit and loss sheet is removed only when both tables 3 and 4 are empty. If
                ' either has rows, it is built.
                report.SheetDelete("損益計算書")
            Else
                report.Sheet("損益計算書")
                ' The extra row added above is already part of shisanhyoHakushiA4MeisaiRow3 by
                ' this point.
                Me.MekeSoneki(report)
            End If

            '製造原価報告書
            If Me.shisanhyoHakushiA4MeisaiRow5.Length = 0 Then
                ' The manufacturing cost sheet depends on table 5 alone.
                report.SheetDelete("製造原価報告書")
            Else
                report.Sheet("製造原価報告書")
                ' MekeSeizou renames this sheet at its end. No later code looks the sheet up by
                ' its template name.
                Me.MekeSeizou(report)
            End If
        Finally
            ' Finally runs even when a builder throws, so the opened form is always closed.
            ' customizeData is only a local reference, so clearing it does not touch the caller's
            ' object.
            If formOpen Then report.FormClose()
            customizeData = Nothing
        End Try
    End Sub

#Region " 貸借対照表作成 "

    ''' <summary>
    ''' Builds the balance sheet. Header texts go in rows 1-4 and the title row is row 5. From row
    ''' 6, table 1 fills A:R and table 2 fills T:AK side by side. report must be an EngineExcel, or
    ''' both casts throw InvalidCastException.
    ''' </summary>
    Private Sub MekeTaisyaku(ByVal report As EngineBase)
        ' xls gives direct cell access. excel is the same object cast again, used for the colour
        ' and line helpers.
        Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim excel As EngineExcel = CType(report, EngineExcel)

        'ヘッダー部
        excel.ForeColorSetting("A1:AK1", Me.colorHederTitle)
        ' The header text colour covers A1:AK1 and parts of row 2. The profit and loss and
        ' manufacturing sheets colour only row 1.
        excel.ForeColorSetting("G2:M2", Me.colorHederTitle)
        excel.ForeColorSetting("T2:AI2", Me.colorHederTitle)

        'ヘッダー部
        xls.Cell("B2").Value = String.Empty
        ' ChohyoKbn 0 leaves B2 blank. Any other value writes the ※精算表※ marker.
        If Me.shisanhyoHakushiA4HeaderRow.ChohyoKbn = 0 Then
            xls.Cell("B2").Value = ""
        Else
            xls.Cell("B2").Value = "※精算表※"
        End If

        '累計
        xls.Cell("A3").Value = String.Empty
        ' The cumulative label is written only when OutputRuiseki is 1 and RuisekiKbn2 is not
        ' null. In every other case A3 stays empty from the line above.
        If Me.shisanhyoHakushiA4HeaderRow.OutputRuiseki = 1 Then
            If Me.shisanhyoHakushiA4HeaderRow.IsRuisekiKbn2Null Then
                xls.Cell("A3").Value = ""
            Else
                xls.Cell("A3").Value = "累計:" + Me.shisanhyoHakushiA4HeaderRow.RuisekiKbn2
            End If
        End If

        'A4 法人名・工務所名
        If Me.outputStyleRow.KomonsakiNumberOutputKbn = False Then
            xls.Cell("A4").Value = Me.shisanhyoHakushiA4HeaderRow.KomonsakiName
        Else
            ' When KomonsakiNumberOutputKbn is True the code comes first, followed by one space.
            ' For example, code 0123 and name ABC give 0123 ABC.
            xls.Cell("A4").Value = String.Format("{0} {1}", Me.shisanhyoHakushiA4HeaderRow.KomonsakiCode, Me.shisanhyoHakushiA4HeaderRow.KomonsakiName)
        End If

        Dim shukeiKikan As String
        ' The {n,2} items right-align month and day in two characters, so month 4, day 1 becomes "
        ' 4月 1日". Both years pass through ReplaceGannen before formatting.
        shukeiKikan = String.Format("事業年度:{0} {1}年{2,2}月{3,2}日～{4} {5}年{6,2}月{7,2}日" _
                    , Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoGengo _
                    , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoNen) _
                    , Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoTsuki _
                    , Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoHi _
                    , Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoGengo _
                    , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoNen) _
                    , Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoTsuki _
                    , Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoHi)
        ' The same period text is written to R3 and AK3, the right edge of each half, so each half
        ' carries its own copy.
        xls.Cell("R3").Value = shukeiKikan
        xls.Cell("AK3").Value = shukeiKikan

        Dim currentDay As String

        ' Kessan 0 gives the plain as-of date. Any other value appends 決算月 to the same date.
        If Me.shisanhyoHakushiA4HeaderRow.Kessan = 0 Then
            currentDay = String.Format("{0} {1}年{2,2}月{3,2}日 現在" _
                , Me.shisanhyoHakushiA4HeaderRow.OutputGengo _
                , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.OutputNen) _
                , Me.shisanhyoHakushiA4HeaderRow.OutputTsuki _
                , Me.shisanhyoHakushiA4HeaderRow.OutputHi)
        Else
            currentDay = String.Format("{0} {1}年{2,2}月{3,2}日 現在 決算月" _
            , Me.shisanhyoHakushiA4HeaderRow.OutputGengo _
            , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.OutputNen) _
            , Me.shisanhyoHakushiA4HeaderRow.OutputTsuki _
            , Me.shisanhyoHakushiA4HeaderRow.OutputHi)

        End If

        ' Like the period, the as-of date is repeated at the right edge of both halves.
        xls.Cell("R4").Value = currentDay
        xls.Cell("AK4").Value = currentDay

        'Zai1,Zai2個別部分 Zai1【金額単位】 Zai2【単位】
        Dim taniString As String
        ' The unit line comes from Tanni and goes to R2 and AK2.
        taniString = String.Format("単位 {0}", Me.shisanhyoHakushiA4HeaderRow.Tanni)
        xls.Cell("R2").Value = taniString
        xls.Cell("AK2").Value = taniString

        'タイトル部
        excel.BackColorSetting("A5:R5", Me.colorTitleAmikake)
        ' Title row 5 of the left half gets the title background and font colours before its
        ' frames are drawn.
        excel.ForeColorSetting("A5:R5", Me.colorTitleFont)

        ' Each title cell first gets its own solid frame. The double frame over A5:R5 is drawn
        ' after these, so it is the one left on the outer edges.
        excel.LineSetting("A5:D5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("E5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("F5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("G5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("H5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("I5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("J5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("K5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("L5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("M5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("N5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("O5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("P5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("Q5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("R5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)

        ' Drawn last, so the outline of the left title row is a double line over the single
        ' frames.
        excel.LineSetting("A5:R5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

        ' The right half T:AK gets the same colouring and the same order of single frames followed
        ' by a double outline.
        excel.BackColorSetting("T5:AK5", Me.colorTitleAmikake)
        excel.ForeColorSetting("T5:AK5", Me.colorTitleFont)
        excel.LineSetting("T5:W5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("X5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("Y5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("Z5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AA5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AB5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AC5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AD5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AE5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AF5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AG5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AH5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AI5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AJ5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AK5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)

        excel.LineSetting("T5:AK5", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

        '明細開始
        '行数の多い方を出力する
        Dim rowCount As Integer
        ' Both halves share the same sheet rows, so rowCount is the larger length. For example, 3
        ' asset rows and 5 liability rows give 5.
        If Me.shisanhyoHakushiA4MeisaiRow1.Length < Me.shisanhyoHakushiA4MeisaiRow2.Length Then
            rowCount = Me.shisanhyoHakushiA4MeisaiRow2.Length
        Else
            rowCount = Me.shisanhyoHakushiA4MeisaiRow1.Length
        End If

        '行挿入
        Dim l As Integer
        ' Copies the template detail row rowCount-1 times, so rowCount 5 leaves five formatted
        ' rows. With rowCount 1 the loop does not run and only the template row remains.
        For l = 1 To rowCount - 1
            xls.RowCopy(5, 5 + l)
        Next l

        '絵クリアー
        xls.Cell("A" & Me.shisanhyoHakushiA4MeisaiRow1.Length + 6 & ":R" & rowCount + 6).Clear()
        xls.Cell("T" & Me.shisanhyoHakushiA4MeisaiRow2.Length + 6 & ":AK" & rowCount + 6).Clear()

        '資産科目
        For l1 As Integer = 0 To Me.shisanhyoHakushiA4MeisaiRow1.Length - 1

            ' Detail lines start at sheet row 6, just below title row 5, so line l1 goes to row
            ' l1+6.
            xls.Cell("A" & l1 + 6).Value = Me.shisanhyoHakushiA4MeisaiRow1(l1).MeishoKakkoHidari

            ' Both cells are emptied before the merge state is set. Depending on GyoKbn, only one
            ' of B and C is filled below.
            xls.Cell("B" & l1 + 6 & ":" & "C" & l1 + 6).Value = String.Empty

            ' A GyoKbn "1" line unmerges B:C, puts "-" in B and HojoName in C, left aligned. Any
            ' other GyoKbn merges B:C and writes KamokuName into B.
            If Me.shisanhyoHakushiA4MeisaiRow1(l1).GyoKbn.Equals("1") Then
                xls.Cell("B" & l1 + 6 & ":" & "C" & l1 + 6).Attr.Joint = False
                xls.Cell("B" & l1 + 6).Value = "-"
                xls.Cell("C" & l1 + 6).Value = Me.shisanhyoHakushiA4MeisaiRow1(l1).HojoName

                xls.Cell("C" & l1 + 6).Attr.PosHorz = xlPosHorz.phLeft

            Else
                xls.Cell("B" & l1 + 6 & ":" & "C" & l1 + 6).Attr.Joint = True
                xls.Cell("B" & l1 + 6).Value = Me.shisanhyoHakushiA4MeisaiRow1(l1).KamokuName

                xls.Cell("B" & l1 + 6).Attr.PosHorz = xlPosHorz.phLeft

            End If

            ' MeishoKakkoHidari and MeishoKakkoMigi go in the narrow columns A and D on either
            ' side of the name.
            xls.Cell("D" & l1 + 6).Value = Me.shisanhyoHakushiA4MeisaiRow1(l1).MeishoKakkoMigi

            ' KamokuCode ZZZZZ is shown as ***. The leading apostrophe is the spreadsheet text
            ' prefix, so the code is kept as text and is not turned into a number.
            If Me.shisanhyoHakushiA4MeisaiRow1(l1).KamokuCode.Equals("ZZZZZ") Then
                xls.Cell("E" & l1 + 6).Value = "'" + "***"
            Else
                xls.Cell("E" & l1 + 6).Value = "'" + Me.shisanhyoHakushiA4MeisaiRow1(l1).KamokuCode 'カコミがなし場合が存在する
            End If

            If Me.shisanhyoHakushiA4MeisaiRow1(l1).GyoKbn.Equals("1") Then
                xls.Cell("F" & l1 + 6).Value = "("
            Else
                xls.Cell("F" & l1 + 6).Value = ""
            End If

            ' G holds ZengetsuZandaka in the balance format. J and M hold the movements in the
            ' movement format, and P holds TogetsuZandaka in the balance format again.
            Me.SetCellNumberValue(xls.Cell("G" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow1(l1).ZengetsuZandaka, Me.formatZandaka)

            '借方科目補助科目残高
            If Me.shisanhyoHakushiA4MeisaiRow1(l1).GyoKbn.Equals("1") Then
                xls.Cell("H" & l1 + 6).Value = ")"
            Else
                xls.Cell("H" & l1 + 6).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow1(l1).GyoKbn.Equals("1") Then
                xls.Cell("I" & l1 + 6).Value = "("
            Else
                xls.Cell("I" & l1 + 6).Value = ""
            End If

            ' With the movement format, a zero debit prints nothing, and the sign style chosen in
            ' OutputEdit decides how a negative value looks.
            Me.SetCellNumberValue(xls.Cell("J" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow1(l1).KarikataHasseiGaku, Me.formatHassei)

            If Me.shisanhyoHakushiA4MeisaiRow1(l1).GyoKbn.Equals("1") Then
                xls.Cell("K" & l1 + 6).Value = ")"
            Else
                xls.Cell("K" & l1 + 6).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow1(l1).GyoKbn.Equals("1") Then
                xls.Cell("L" & l1 + 6).Value = "("
            Else
                xls.Cell("L" & l1 + 6).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("M" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow1(l1).KashikataHasseiGaku, Me.formatHassei)

            '貸方科目補助科目発生額
            If Me.shisanhyoHakushiA4MeisaiRow1(l1).GyoKbn.Equals("1") Then
                xls.Cell("N" & l1 + 6).Value = ")"
            Else
                xls.Cell("N" & l1 + 6).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow1(l1).GyoKbn.Equals("1") Then
                xls.Cell("O" & l1 + 6).Value = "("
            Else
                xls.Cell("O" & l1 + 6).Value = ""
            End If

            ' TogetsuZandaka takes formatZandaka, so its zero display follows ChohyoKbn just as G
            ' does.
            Me.SetCellNumberValue(xls.Cell("P" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow1(l1).TogetsuZandaka, Me.formatZandaka)

            If Me.shisanhyoHakushiA4MeisaiRow1(l1).GyoKbn.Equals("1") Then
                xls.Cell("Q" & l1 + 6).Value = ")"
            Else
                xls.Cell("Q" & l1 + 6).Value = ""
            End If

            '構成比
            If Decimal.Compare(0, Me.shisanhyoHakushiA4MeisaiRow1(l1).Koseihi) < 0 Then '右寄せに指定する
                ' Positive ratios are written as numbers. A negative ratio prints ------ when
                ' ShisanhyoRedKouseihiKbn is False, and otherwise the number through the negative
                ' format section. For example, -12.5 gives ------, or △12.50 in triangle mode with
                ' the flag set.
                Me.SetCellNumberValue(xls.Cell("R" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow1(l1).Koseihi, Me.formatHiritsu)
            ElseIf Decimal.Compare(Me.shisanhyoHakushiA4MeisaiRow1(l1).Koseihi, 0) < 0 Then

                If Me.outputStyleRow.ShisanhyoRedKouseihiKbn = False Then '-の時はマイナスは文字前に短い罫線を出す
                    xls.Cell("R" & l1 + 6).Value = "------"
                Else
                    Me.SetCellNumberValue(xls.Cell("R" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow1(l1).Koseihi, Me.formatHiritsu)
                End If

            Else
                ' A ratio of exactly zero is written as an empty string, not as 0.00.
                xls.Cell("R" & l1 + 6).Value = ""
            End If

            '花線
            If Me.shisanhyoHakushiA4MeisaiRow1(l1).KasenKbn = 0 Then '合計の上に細い罫線を引く
                ' KasenKbn chooses the top border of the line: 0 gives a hairline, 1 a solid line
                ' and 2 a double line. Any other value draws no top line.
                excel.LineSetting("A" & l1 + 6 & ":" & "R" & l1 + 6, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.HairLine, colorBorder)
            ElseIf Me.shisanhyoHakushiA4MeisaiRow1(l1).KasenKbn = 1 Then

                excel.LineSetting("A" & l1 + 6 & ":" & "R" & l1 + 6, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.SolidLine, colorBorder)

            ElseIf Me.shisanhyoHakushiA4MeisaiRow1(l1).KasenKbn = 2 Then

                excel.LineSetting("A" & l1 + 6 & ":" & "R" & l1 + 6, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

            End If

            If l1 = Me.shisanhyoHakushiA4MeisaiRow1.Length - 1 Then
                ' The last line of the half always gets a double top border. Because this runs
                ' after the KasenKbn step, it replaces whatever that step drew.
                excel.LineSetting("A" & l1 + 6 & ":R" & l1 + 6, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            End If

            '網掛け
            If Not Me.shisanhyoHakushiA4MeisaiRow1(l1).AmikakeKbn = 0 Then
                If Me.shisanhyoHakushiA4MeisaiRow1(l1).AmikakeKbn = 1 Then
                    ' AmikakeKbn 1 and 2 choose the two detail colours. 0 or any other value
                    ' leaves the background as copied from the template row.
                    excel.BackColorSetting("A" & l1 + 6 & ":" & "R" & l1 + 6, Me.colorDetailAmikake1)
                ElseIf Me.shisanhyoHakushiA4MeisaiRow1(l1).AmikakeKbn = 2 Then
                    excel.BackColorSetting("A" & l1 + 6 & ":" & "R" & l1 + 6, Me.colorDetailAmikake2)
                End If
            End If

            '罫線処理
            excel.LineSetting("D" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            ' Solid vertical lines separate the name block, the code column and each bracketed
            ' amount group. Double lines on the outer left and right edges continue the double
            ' outline of the title row.
            excel.LineSetting("E" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("E" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("F" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("H" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("I" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("K" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("L" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("N" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("O" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("Q" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("R" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("A" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            excel.LineSetting("R" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

        Next l1

        '負債科目
        xls.Cell("B" & Me.shisanhyoHakushiA4MeisaiRow1.Length + 6).Value = Me.shisanhyoHakushiA4HeaderRow.Fusen
        ' Fusen has just been written to B in the row after the last asset line, which the earlier
        ' clear emptied. The liability loop below mirrors the asset loop, with every column
        ' shifted into T:AK.
        For l1 As Integer = 0 To Me.shisanhyoHakushiA4MeisaiRow2.Length - 1

            xls.Cell("T" & l1 + 6).Value = Me.shisanhyoHakushiA4MeisaiRow2(l1).MeishoKakkoHidari

            xls.Cell("U" & l1 + 6 & ":" & "V" & l1 + 6).Value = String.Empty

            ' The same GyoKbn "1" rule as on the left applies, using U:V instead of B:C.
            If Me.shisanhyoHakushiA4MeisaiRow2(l1).GyoKbn.Equals("1") Then
                xls.Cell("U" & l1 + 6 & ":" & "V" & l1 + 6).Attr.Joint = False
                xls.Cell("U" & l1 + 6).Value = "-"
                xls.Cell("V" & l1 + 6).Value = Me.shisanhyoHakushiA4MeisaiRow2(l1).HojoName

                xls.Cell("V" & l1 + 6).Attr.PosHorz = xlPosHorz.phLeft

            Else
                xls.Cell("U" & l1 + 6 & ":" & "V" & l1 + 6).Attr.Joint = True
                xls.Cell("U" & l1 + 6).Value = Me.shisanhyoHakushiA4MeisaiRow2(l1).KamokuName

                xls.Cell("U" & l1 + 6).Attr.PosHorz = xlPosHorz.phLeft

            End If

            xls.Cell("W" & l1 + 6).Value = Me.shisanhyoHakushiA4MeisaiRow2(l1).MeishoKakkoMigi

            ' Column X repeats the ZZZZZ and text prefix rule of column E.
            If Me.shisanhyoHakushiA4MeisaiRow2(l1).KamokuCode.Equals("ZZZZZ") Then
                xls.Cell("X" & l1 + 6).Value = "'" + "***"
            Else
                xls.Cell("X" & l1 + 6).Value = "'" + Me.shisanhyoHakushiA4MeisaiRow2(l1).KamokuCode 'カコミがなしばあいが存在する
            End If

            ' The bracket columns Y/AA, AB/AD, AE/AG and AH/AJ surround Z, AC, AF and AI on GyoKbn
            ' "1" lines.
            If Me.shisanhyoHakushiA4MeisaiRow2(l1).GyoKbn.Equals("1") Then
                xls.Cell("Y" & l1 + 6).Value = "("
            Else
                xls.Cell("Y" & l1 + 6).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("Z" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow2(l1).ZengetsuZandaka, Me.formatZandaka)

            '借方科目補助科目残高
            If Me.shisanhyoHakushiA4MeisaiRow2(l1).GyoKbn.Equals("1") Then
                xls.Cell("AA" & l1 + 6).Value = ")"
            Else
                xls.Cell("AA" & l1 + 6).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow2(l1).GyoKbn.Equals("1") Then
                xls.Cell("AB" & l1 + 6).Value = "("
            Else
                xls.Cell("AB" & l1 + 6).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("AC" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow2(l1).KarikataHasseiGaku, Me.formatHassei)

            If Me.shisanhyoHakushiA4MeisaiRow2(l1).GyoKbn.Equals("1") Then
                xls.Cell("AD" & l1 + 6).Value = ")"
            Else
                xls.Cell("AD" & l1 + 6).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow2(l1).GyoKbn.Equals("1") Then
                xls.Cell("AE" & l1 + 6).Value = "("
            Else
                xls.Cell("AE" & l1 + 6).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("AF" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow2(l1).KashikataHasseiGaku, Me.formatHassei)

            '貸方科目補助科目発生額
            If Me.shisanhyoHakushiA4MeisaiRow2(l1).GyoKbn.Equals("1") Then
                xls.Cell("AG" & l1 + 6).Value = ")"
            Else
                xls.Cell("AG" & l1 + 6).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow2(l1).GyoKbn.Equals("1") Then
                xls.Cell("AH" & l1 + 6).Value = "("
            Else
                xls.Cell("AH" & l1 + 6).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("AI" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow2(l1).TogetsuZandaka, Me.formatZandaka)

            If Me.shisanhyoHakushiA4MeisaiRow2(l1).GyoKbn.Equals("1") Then
                xls.Cell("AJ" & l1 + 6).Value = ")"
            Else
                xls.Cell("AJ" & l1 + 6).Value = ""
            End If

            '構成比
            If Decimal.Compare(0, Me.shisanhyoHakushiA4MeisaiRow2(l1).Koseihi) < 0 Then
                ' AK follows the same three-way ratio rule as R: positive number, negative dashes
                ' or number, zero empty.
                Me.SetCellNumberValue(xls.Cell("AK" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow2(l1).Koseihi, Me.formatHiritsu)
            ElseIf Decimal.Compare(Me.shisanhyoHakushiA4MeisaiRow2(l1).Koseihi, 0) < 0 Then
                If Me.outputStyleRow.ShisanhyoRedKouseihiKbn = False Then '-の時はマイナスは文字前に短い罫線を出す
                    xls.Cell("AK" & l1 + 6).Value = "------"
                Else
                    Me.SetCellNumberValue(xls.Cell("AK" & l1 + 6), Me.shisanhyoHakushiA4MeisaiRow2(l1).Koseihi, Me.formatHiritsu)
                End If
            Else
                xls.Cell("AK" & l1 + 6).Value = ""
            End If

            '花線
            If Me.shisanhyoHakushiA4MeisaiRow2(l1).KasenKbn = 0 Then '合計の上に細い罫線を引く
                ' The KasenKbn top border spans T:AK for the right half.
                excel.LineSetting("T" & l1 + 6 & ":" & "AK" & l1 + 6, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.HairLine, colorBorder)
            ElseIf Me.shisanhyoHakushiA4MeisaiRow2(l1).KasenKbn = 1 Then
                excel.LineSetting("T" & l1 + 6 & ":" & "AK" & l1 + 6, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.SolidLine, colorBorder)
            ElseIf Me.shisanhyoHakushiA4MeisaiRow2(l1).KasenKbn = 2 Then
                excel.LineSetting("T" & l1 + 6 & ":" & "AK" & l1 + 6, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            End If

            ' The double top border on the last liability line is applied after the KasenKbn
            ' border, as on the left.
            If l1 = Me.shisanhyoHakushiA4MeisaiRow2.Length - 1 Then
                excel.LineSetting("T" & l1 + 6 & ":" & "AK" & l1 + 6, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            End If

            '網掛け
            If Not Me.shisanhyoHakushiA4MeisaiRow2(l1).AmikakeKbn = 0 Then
                If Me.shisanhyoHakushiA4MeisaiRow2(l1).AmikakeKbn = 1 Then
                    excel.BackColorSetting("T" & l1 + 6 & ":" & "AK" & l1 + 6, Me.colorDetailAmikake1)
                ElseIf Me.shisanhyoHakushiA4MeisaiRow2(l1).AmikakeKbn = 2 Then
                    excel.BackColorSetting("T" & l1 + 6 & ":" & "AK" & l1 + 6, Me.colorDetailAmikake2)
                End If
            End If

            '罫線処理
            excel.LineSetting("W" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("X" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("X" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("Y" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AA" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AB" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AD" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AE" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AG" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AH" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AJ" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AK" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("T" & l1 + 6, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            excel.LineSetting("AK" & l1 + 6, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

        Next l1

        'データがない
        If Me.shisanhyoHakushiA4MeisaiRow1.Length = 0 Then
            ' With no asset rows, the left half is cleared as 18 columns from index 0, which also
            ' wipes the Fusen written at B6. It is therefore written again at B6, the row given by
            ' length 0 plus 6.
            xls.ColumnClear(0, 18)
            xls.Cell("B" & Me.shisanhyoHakushiA4MeisaiRow1.Length + 6).Value = Me.shisanhyoHakushiA4HeaderRow.Fusen
        End If

        ' Clears T:AK, 18 columns from index 19, when there are no liability rows. Table 1 is then
        ' non-empty, since this method only runs when a half has data.
        If Me.shisanhyoHakushiA4MeisaiRow2.Length = 0 Then
            xls.ColumnClear(19, 18)
        End If

        '印字所名出力区分の考慮を行う
        If Me.outputStyleRow.JimushoNameOutputKbn = True Then
            ' The name goes in AK one row below the right block, or one row below the left block
            ' when the right block is empty. With 3 and 5 rows it lands in AK11.
            Dim JimushoNameOutputRow As Integer
            If Me.shisanhyoHakushiA4MeisaiRow2.Length = 0 Then
                JimushoNameOutputRow = Me.shisanhyoHakushiA4MeisaiRow1.Length + 6
            Else
                JimushoNameOutputRow = Me.shisanhyoHakushiA4MeisaiRow2.Length + 6
            End If
            ' This runs after the clearing step above, so the cleared columns do not wipe the
            ' name.
            xls.Cell("AK" & JimushoNameOutputRow).Value = Me.shisanhyoHakushiA4HeaderRow.ZeirishiName
            xls.Cell("AK" & JimushoNameOutputRow).Attr.PosHorz = xlPosHorz.phRight
        End If

    End Sub

#End Region

#Region " 損益計算書作成 "

    ''' <summary>
    ''' Builds the profit and loss sheet with the balance sheet layout moved up one row. Header
    ''' texts go in rows 1-3 and the title row is row 4. From row 5, table 3 fills A:R and table 4
    ''' fills T:AK. OutputEdit calls it only when at least one of the two tables has rows.
    ''' </summary>
    Private Sub MekeSoneki(ByVal report As EngineBase)
        ' Same casts as in MekeTaisyaku. A report that is not an EngineExcel throws here.
        Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim excel As EngineExcel = CType(report, EngineExcel)

        'ヘッダー部
        excel.ForeColorSetting("G1:M1", Me.colorHederTitle)
        excel.ForeColorSetting("T1:AI1", Me.colorHederTitle)

        xls.Cell("B1").Value = String.Empty
        ' B1 marker: blank for ChohyoKbn 0, ※精算表※ otherwise.
        If Me.shisanhyoHakushiA4HeaderRow.ChohyoKbn = 0 Then
            xls.Cell("B1").Value = ""
        Else
            xls.Cell("B1").Value = "※精算表※"
        End If

        '累計
        xls.Cell("A2").Value = String.Empty
        ' Same cumulative label rule as the balance sheet, one row higher in A2.
        If Me.shisanhyoHakushiA4HeaderRow.OutputRuiseki = 1 Then
            If Me.shisanhyoHakushiA4HeaderRow.IsRuisekiKbn2Null Then
                xls.Cell("A2").Value = ""
            Else
                xls.Cell("A2").Value = "累計:" + Me.shisanhyoHakushiA4HeaderRow.RuisekiKbn2
            End If
        End If
        'A3 法人名・工務所名
        If Me.outputStyleRow.KomonsakiNumberOutputKbn = False Then
            ' Client name in A3, with the code prefix when KomonsakiNumberOutputKbn is True.
            xls.Cell("A3").Value = Me.shisanhyoHakushiA4HeaderRow.KomonsakiName
        Else
            xls.Cell("A3").Value = String.Format("{0} {1}", Me.shisanhyoHakushiA4HeaderRow.KomonsakiCode, Me.shisanhyoHakushiA4HeaderRow.KomonsakiName)
        End If

        Dim shukeiKikan As String
        ' The period text is built the same way as on the balance sheet and goes to R2 and AK2.
        shukeiKikan = String.Format("事業年度:{0} {1}年{2,2}月{3,2}日～{4} {5}年{6,2}月{7,2}日" _
                    , Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoGengo _
                    , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoNen) _
                    , Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoTsuki _
                    , Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoHi _
                    , Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoGengo _
                    , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoNen) _
                    , Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoTsuki _
                    , Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoHi)
        xls.Cell("R2").Value = shukeiKikan
        xls.Cell("AK2").Value = shukeiKikan

        Dim currentDay As String

        ' The as-of date goes to R3 and AK3, with 決算月 appended when Kessan is not 0.
        If Me.shisanhyoHakushiA4HeaderRow.Kessan = 0 Then
            currentDay = String.Format("{0} {1}年{2,2}月{3,2}日 現在" _
                , Me.shisanhyoHakushiA4HeaderRow.OutputGengo _
                , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.OutputNen) _
                , Me.shisanhyoHakushiA4HeaderRow.OutputTsuki _
                , Me.shisanhyoHakushiA4HeaderRow.OutputHi)
        Else
            currentDay = String.Format("{0} {1}年{2,2}月{3,2}日 現在 決算月" _
            , Me.shisanhyoHakushiA4HeaderRow.OutputGengo _
            , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.OutputNen) _
            , Me.shisanhyoHakushiA4HeaderRow.OutputTsuki _
            , Me.shisanhyoHakushiA4HeaderRow.OutputHi)

        End If
        xls.Cell("R3").Value = currentDay
        xls.Cell("AK3").Value = currentDay

        'Zai1,Zai2個別部分 Zai1【金額単位】 Zai2【単位】
        Dim taniString As String
        taniString = String.Format("単位 {0}", Me.shisanhyoHakushiA4HeaderRow.Tanni)

        ' The unit text goes to R1 and AK1 on this sheet.
        xls.Cell("R1").Value = taniString
        xls.Cell("AK1").Value = taniString

        'タイトル部
        excel.BackColorSetting("A4:R4", Me.colorTitleAmikake)
        excel.ForeColorSetting("A4:R4", Me.colorTitleFont)
        excel.LineSetting("A4:D4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("E4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("F4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("G4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("H4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("I4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("J4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("K4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("L4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("M4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("N4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("O4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("P4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("Q4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("R4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)

        excel.LineSetting("A4:R4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

        ' The right title row T4:AK4 is styled like the left one.
        excel.BackColorSetting("T4:AK4", Me.colorTitleAmikake)
        excel.ForeColorSetting("T4:AK4", Me.colorTitleFont)
        excel.LineSetting("T4:W4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("X4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("Y4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("Z4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AA4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AB4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AC4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AD4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AE4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AF4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AG4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AH4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AI4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AJ4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("AK4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)

        excel.LineSetting("T4:AK4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.DoubleLine2, colorBorder)


        '明細開始
        '行数の多い方を出力する
        Dim rowCount As Integer
        ' rowCount is the larger of the table 3 and table 4 lengths, because both halves share the
        ' same rows.
        If Me.shisanhyoHakushiA4MeisaiRow3.Length < Me.shisanhyoHakushiA4MeisaiRow4.Length Then
            rowCount = Me.shisanhyoHakushiA4MeisaiRow4.Length
        Else
            rowCount = Me.shisanhyoHakushiA4MeisaiRow3.Length
        End If

        '行挿入
        Dim l As Integer
        ' Copies the template detail row so that rowCount formatted rows exist. Nothing is copied
        ' when rowCount is 1.
        For l = 1 To rowCount - 1
            xls.RowCopy(4, 4 + l)
        Next l

        '絵クリアー
        xls.Cell("A" & Me.shisanhyoHakushiA4MeisaiRow3.Length + 5 & ":R" & rowCount + 5).Clear()
        xls.Cell("T" & Me.shisanhyoHakushiA4MeisaiRow4.Length + 5 & ":AK" & rowCount + 5).Clear()

        For l1 As Integer = 0 To Me.shisanhyoHakushiA4MeisaiRow3.Length - 1

            ' Detail lines start at row 5 here, so line l1 goes to row l1+5.
            xls.Cell("A" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow3(l1).MeishoKakkoHidari

            xls.Cell("B" & l1 + 5 & ":" & "C" & l1 + 5).Value = String.Empty

            ' A GyoKbn "1" line splits B:C and shows "-" and HojoName. Other lines merge B:C and
            ' show KamokuName.
            If Me.shisanhyoHakushiA4MeisaiRow3(l1).GyoKbn.Equals("1") Then
                xls.Cell("B" & l1 + 5 & ":" & "C" & l1 + 5).Attr.Joint = False
                xls.Cell("B" & l1 + 5).Value = "-"
                xls.Cell("C" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow3(l1).HojoName

                xls.Cell("C" & l1 + 5).Attr.PosHorz = xlPosHorz.phLeft

            Else
                xls.Cell("B" & l1 + 5 & ":" & "C" & l1 + 5).Attr.Joint = True
                xls.Cell("B" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow3(l1).KamokuName

                xls.Cell("B" & l1 + 5).Attr.PosHorz = xlPosHorz.phLeft

            End If

            xls.Cell("D" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow3(l1).MeishoKakkoMigi

            ' ZZZZZ shows as ***, and every other code gets the text prefix.
            If Me.shisanhyoHakushiA4MeisaiRow3(l1).KamokuCode.Equals("ZZZZZ") Then
                xls.Cell("E" & l1 + 5).Value = "'" + "***"
            Else
                xls.Cell("E" & l1 + 5).Value = "'" + Me.shisanhyoHakushiA4MeisaiRow3(l1).KamokuCode 'カコミがなし場合が存在する
            End If

            ' The bracket columns and amount formats match the balance sheet, one row higher.
            If Me.shisanhyoHakushiA4MeisaiRow3(l1).GyoKbn.Equals("1") Then
                xls.Cell("F" & l1 + 5).Value = "("
            Else
                xls.Cell("F" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("G" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow3(l1).ZengetsuZandaka, Me.formatZandaka)

            '借方科目補助科目残高
            If Me.shisanhyoHakushiA4MeisaiRow3(l1).GyoKbn.Equals("1") Then
                xls.Cell("H" & l1 + 5).Value = ")"
            Else
                xls.Cell("H" & l1 + 5).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow3(l1).GyoKbn.Equals("1") Then
                xls.Cell("I" & l1 + 5).Value = "("
            Else
                xls.Cell("I" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("J" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow3(l1).KarikataHasseiGaku, Me.formatHassei)

            If Me.shisanhyoHakushiA4MeisaiRow3(l1).GyoKbn.Equals("1") Then
                xls.Cell("K" & l1 + 5).Value = ")"
            Else
                xls.Cell("K" & l1 + 5).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow3(l1).GyoKbn.Equals("1") Then
                xls.Cell("L" & l1 + 5).Value = "("
            Else
                xls.Cell("L" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("M" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow3(l1).KashikataHasseiGaku, Me.formatHassei)

            '貸方科目補助科目発生額
            If Me.shisanhyoHakushiA4MeisaiRow3(l1).GyoKbn.Equals("1") Then
                xls.Cell("N" & l1 + 5).Value = ")"
            Else
                xls.Cell("N" & l1 + 5).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow3(l1).GyoKbn.Equals("1") Then
                xls.Cell("O" & l1 + 5).Value = "("
            Else
                xls.Cell("O" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("P" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow3(l1).TogetsuZandaka, Me.formatZandaka)

            If Me.shisanhyoHakushiA4MeisaiRow3(l1).GyoKbn.Equals("1") Then
                xls.Cell("Q" & l1 + 5).Value = ")"
            Else
                xls.Cell("Q" & l1 + 5).Value = ""
            End If

            '構成比
            If Decimal.Compare(0, Me.shisanhyoHakushiA4MeisaiRow3(l1).Koseihi) < 0 Then
                ' A positive ratio is written as a number, a zero ratio as an empty string.
                Me.SetCellNumberValue(xls.Cell("R" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow3(l1).Koseihi, Me.formatHiritsu)
            ElseIf Decimal.Compare(Me.shisanhyoHakushiA4MeisaiRow3(l1).Koseihi, 0) < 0 Then
                ' A negative ratio becomes ------ unless ShisanhyoRedKouseihiKbn is True.
                If Me.outputStyleRow.ShisanhyoRedKouseihiKbn = False Then '-の時はマイナスは文字前に短い罫線を出す
                    xls.Cell("R" & l1 + 5).Value = "------"
                Else
                    Me.SetCellNumberValue(xls.Cell("R" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow3(l1).Koseihi, Me.formatHiritsu)
                End If
            Else
                xls.Cell("R" & l1 + 5).Value = ""
            End If

            '花線
            If Me.shisanhyoHakushiA4MeisaiRow3(l1).KasenKbn = 0 Then '合計の上に細い罫線を引く

                ' The KasenKbn top border is chosen as on the balance sheet: 0 hairline, 1 solid,
                ' 2 double.
                excel.LineSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.HairLine, colorBorder)

            ElseIf Me.shisanhyoHakushiA4MeisaiRow3(l1).KasenKbn = 1 Then

                excel.LineSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.SolidLine, colorBorder)

            ElseIf Me.shisanhyoHakushiA4MeisaiRow3(l1).KasenKbn = 2 Then

                excel.LineSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

            End If

            ' The last table 3 line gets a double top border that replaces the KasenKbn line.
            If l1 = Me.shisanhyoHakushiA4MeisaiRow3.Length - 1 Then
                excel.LineSetting("A" & l1 + 5 & ":R" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            End If

            '網掛け
            If Not Me.shisanhyoHakushiA4MeisaiRow3(l1).AmikakeKbn = 0 Then

                ' Background colour by AmikakeKbn 1 or 2. Other values leave it unchanged.
                If Me.shisanhyoHakushiA4MeisaiRow3(l1).AmikakeKbn = 1 Then
                    excel.BackColorSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, Me.colorDetailAmikake1)
                ElseIf Me.shisanhyoHakushiA4MeisaiRow3(l1).AmikakeKbn = 2 Then
                    excel.BackColorSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, Me.colorDetailAmikake2)
                End If
            End If

            '罫線処理
            excel.LineSetting("D" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            ' The vertical separators and double outer edges are the same as on the balance sheet.
            excel.LineSetting("E" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("E" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("F" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("H" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("I" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("K" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("L" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("N" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("O" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("Q" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("R" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("A" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            excel.LineSetting("R" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

        Next l1

        ' Fusen goes below table 3 only when tables 1 and 2 are both empty, that is, when the
        ' balance sheet was deleted. Fusen therefore appears on the first sheet produced.
        If Me.shisanhyoHakushiA4MeisaiRow1.Length = 0 AndAlso Me.shisanhyoHakushiA4MeisaiRow2.Length = 0 Then
            xls.Cell("B" & Me.shisanhyoHakushiA4MeisaiRow3.Length + 5).Value = Me.shisanhyoHakushiA4HeaderRow.Fusen
        End If

        ' The table 4 loop mirrors the table 3 loop in T:AK.
        For l1 As Integer = 0 To Me.shisanhyoHakushiA4MeisaiRow4.Length - 1

            xls.Cell("T" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow4(l1).MeishoKakkoHidari

            xls.Cell("U" & l1 + 5 & ":V" & l1 + 5).Value = String.Empty

            If Me.shisanhyoHakushiA4MeisaiRow4(l1).GyoKbn.Equals("1") Then
                xls.Cell("U" & l1 + 5 & ":V" & l1 + 5).Attr.Joint = False
                xls.Cell("U" & l1 + 5).Value = "-"
                xls.Cell("V" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow4(l1).HojoName

                xls.Cell("V" & l1 + 5).Attr.PosHorz = xlPosHorz.phLeft

            Else
                xls.Cell("U" & l1 + 5 & ":V" & l1 + 5).Attr.Joint = True
                xls.Cell("U" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow4(l1).KamokuName

                xls.Cell("U" & l1 + 5).Attr.PosHorz = xlPosHorz.phLeft

            End If

            xls.Cell("W" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow4(l1).MeishoKakkoMigi

            ' The code column X uses the same *** substitution and text prefix.
            If Me.shisanhyoHakushiA4MeisaiRow4(l1).KamokuCode.Equals("ZZZZZ") Then
                xls.Cell("X" & l1 + 5).Value = "'" + "***"
            Else
                xls.Cell("X" & l1 + 5).Value = "'" + Me.shisanhyoHakushiA4MeisaiRow4(l1).KamokuCode 'カコミがなし場合が存在する
            End If

            If Me.shisanhyoHakushiA4MeisaiRow4(l1).GyoKbn.Equals("1") Then
                xls.Cell("Y" & l1 + 5).Value = "("
            Else
                xls.Cell("Y" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("Z" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow4(l1).ZengetsuZandaka, Me.formatZandaka)

            '借方科目補助科目残高
            If Me.shisanhyoHakushiA4MeisaiRow4(l1).GyoKbn.Equals("1") Then
                xls.Cell("AA" & l1 + 5).Value = ")"
            Else
                xls.Cell("AA" & l1 + 5).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow4(l1).GyoKbn.Equals("1") Then
                xls.Cell("AB" & l1 + 5).Value = "("
            Else
                xls.Cell("AB" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("AC" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow4(l1).KarikataHasseiGaku, Me.formatHassei)

            If Me.shisanhyoHakushiA4MeisaiRow4(l1).GyoKbn.Equals("1") Then
                xls.Cell("AD" & l1 + 5).Value = ")"
            Else
                xls.Cell("AD" & l1 + 5).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow4(l1).GyoKbn.Equals("1") Then
                xls.Cell("AE" & l1 + 5).Value = "("
            Else
                xls.Cell("AE" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("AF" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow4(l1).KashikataHasseiGaku, Me.formatHassei)

            '貸方科目補助科目発生額
            If Me.shisanhyoHakushiA4MeisaiRow4(l1).GyoKbn.Equals("1") Then
                xls.Cell("AG" & l1 + 5).Value = ")"
            Else
                xls.Cell("AG" & l1 + 5).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow4(l1).GyoKbn.Equals("1") Then
                xls.Cell("AH" & l1 + 5).Value = "("
            Else
                xls.Cell("AH" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("AI" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow4(l1).TogetsuZandaka, Me.formatZandaka)

            If Me.shisanhyoHakushiA4MeisaiRow4(l1).GyoKbn.Equals("1") Then
                xls.Cell("AJ" & l1 + 5).Value = ")"
            Else
                xls.Cell("AJ" & l1 + 5).Value = ""
            End If

            '構成比
            If Decimal.Compare(0, Me.shisanhyoHakushiA4MeisaiRow4(l1).Koseihi) < 0 Then
                ' Same ratio rule in AK.
                Me.SetCellNumberValue(xls.Cell("AK" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow4(l1).Koseihi, Me.formatHiritsu)
            ElseIf Decimal.Compare(Me.shisanhyoHakushiA4MeisaiRow4(l1).Koseihi, 0) < 0 Then
                If Me.outputStyleRow.ShisanhyoRedKouseihiKbn = False Then '-の時はマイナスは文字前に短い罫線を出す
                    xls.Cell("AK" & l1 + 5).Value = "------"
                Else
                    Me.SetCellNumberValue(xls.Cell("AK" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow4(l1).Koseihi, Me.formatHiritsu)
                End If
            Else
                xls.Cell("AK" & l1 + 5).Value = ""
            End If

            '花線
            If Me.shisanhyoHakushiA4MeisaiRow4(l1).KasenKbn = 0 Then '合計の上に細い罫線を引く

                ' The KasenKbn border spans T:AK.
                excel.LineSetting("T" & l1 + 5 & ":" & "AK" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.HairLine, colorBorder)

            ElseIf Me.shisanhyoHakushiA4MeisaiRow4(l1).KasenKbn = 1 Then

                excel.LineSetting("T" & l1 + 5 & ":" & "AK" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.SolidLine, colorBorder)

            ElseIf Me.shisanhyoHakushiA4MeisaiRow4(l1).KasenKbn = 2 Then

                excel.LineSetting("T" & l1 + 5 & ":" & "AK" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

            End If

            ' The double top border on the last table 4 line is applied after the KasenKbn border.
            If l1 = Me.shisanhyoHakushiA4MeisaiRow4.Length - 1 Then
                excel.LineSetting("T" & l1 + 5 & ":" & "AK" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            End If

            '網掛け
            If Not Me.shisanhyoHakushiA4MeisaiRow4(l1).AmikakeKbn = 0 Then

                ' Row background by AmikakeKbn over T:AK.
                If Me.shisanhyoHakushiA4MeisaiRow4(l1).AmikakeKbn = 1 Then
                    excel.BackColorSetting("T" & l1 + 5 & ":" & "AK" & l1 + 5, Me.colorDetailAmikake1)
                ElseIf Me.shisanhyoHakushiA4MeisaiRow4(l1).AmikakeKbn = 2 Then
                    excel.BackColorSetting("T" & l1 + 5 & ":" & "AK" & l1 + 5, Me.colorDetailAmikake2)
                End If
            End If

            '罫線処理
            excel.LineSetting("W" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            ' Right half separators, with double lines at T-left and AK-right.
            excel.LineSetting("X" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("X" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("Y" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AA" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AB" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AD" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AE" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AG" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AH" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AJ" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("AK" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("T" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            excel.LineSetting("AK" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

        Next l1

        '印字所名出力区分の考慮を行う
        If Me.outputStyleRow.JimushoNameOutputKbn = True Then
            ' This starting value is replaced in both branches below. With no table 4 rows the
            ' name goes in R below table 3; otherwise it goes in AK below table 4.
            Dim JimushoNameOutputRow As Integer = Me.shisanhyoHakushiA4MeisaiRow2.Length + 5
            Dim JimushoNameOutputHairetsu As String = "AK"

            If Me.shisanhyoHakushiA4MeisaiRow4.Length = 0 Then
                JimushoNameOutputRow = Me.shisanhyoHakushiA4MeisaiRow3.Length + 5
                JimushoNameOutputHairetsu = "R"
            Else
                JimushoNameOutputRow = Me.shisanhyoHakushiA4MeisaiRow4.Length + 5
                JimushoNameOutputHairetsu = "AK"
            End If

            ' Unlike the balance sheet, the name is written before the empty-half clearing below.
            xls.Cell(JimushoNameOutputHairetsu & JimushoNameOutputRow).Value = Me.shisanhyoHakushiA4HeaderRow.ZeirishiName
            xls.Cell(JimushoNameOutputHairetsu & JimushoNameOutputRow).Attr.PosHorz = xlPosHorz.phRight
        End If

        'データがない
        If Me.shisanhyoHakushiA4MeisaiRow3.Length = 0 Then
            ' The left half is cleared when table 3 has no rows. Table 4 then has rows, so the
            ' name sits in AK outside the cleared range.
            xls.ColumnClear(0, 18)
            ' The clear also wiped any Fusen at B5, so it is written back when the balance sheet
            ' was deleted.
            If Me.shisanhyoHakushiA4MeisaiRow1.Length = 0 AndAlso Me.shisanhyoHakushiA4MeisaiRow2.Length = 0 Then
                xls.Cell("B" & Me.shisanhyoHakushiA4MeisaiRow3.Length + 5).Value = Me.shisanhyoHakushiA4HeaderRow.Fusen
            End If
        End If

        ' The right half is cleared when table 4 has no rows. The name is then in column R,
        ' outside T:AK.
        If Me.shisanhyoHakushiA4MeisaiRow4.Length = 0 Then
            xls.ColumnClear(19, 18)
        End If

    End Sub

#End Region

#Region " 製造原価報告書作成 "

    ''' <summary>
    ''' Builds the manufacturing cost sheet from table 5 alone, as one block in A:R. Header texts go
    ''' in rows 1-3, the title row is row 4 and details start at row 5. OutputEdit calls it only
    ''' when table 5 has rows. At the end it renames the sheet from ShosaiSeizogenkaHyodai.
    ''' </summary>
    Private Sub MekeSeizou(ByVal report As EngineBase)
        ' Same casts as the other builders, so a report that is not an EngineExcel throws here.
        Dim xls As ExcelCreator.XlsCreator = CType(report, EngineExcel).xlsCreator
        Dim excel As EngineExcel = CType(report, EngineExcel)

        'ヘッダー部
        excel.ForeColorSetting("G1:M1", Me.colorHederTitle)

        ' B1 marker by ChohyoKbn, as on the other sheets.
        xls.Cell("B1").Value = String.Empty
        If Me.shisanhyoHakushiA4HeaderRow.ChohyoKbn = 0 Then
            xls.Cell("B1").Value = ""
        Else
            xls.Cell("B1").Value = "※精算表※"
        End If

        '累計
        xls.Cell("A2").Value = String.Empty
        ' Cumulative label in A2 only when OutputRuiseki is 1 and RuisekiKbn2 is not null.
        If Me.shisanhyoHakushiA4HeaderRow.OutputRuiseki = 1 Then
            If Me.shisanhyoHakushiA4HeaderRow.IsRuisekiKbn2Null Then
                xls.Cell("A2").Value = ""
            Else
                xls.Cell("A2").Value = "累計:" + Me.shisanhyoHakushiA4HeaderRow.RuisekiKbn2
            End If
        End If
        'A3 法人名・工務所名
        If Me.outputStyleRow.KomonsakiNumberOutputKbn = False Then
            ' Client name in A3, prefixed by the code when KomonsakiNumberOutputKbn is True.
            xls.Cell("A3").Value = Me.shisanhyoHakushiA4HeaderRow.KomonsakiName
        Else
            xls.Cell("A3").Value = String.Format("{0} {1}", Me.shisanhyoHakushiA4HeaderRow.KomonsakiCode, Me.shisanhyoHakushiA4HeaderRow.KomonsakiName)
        End If

        ' This sheet has a single block, so the period is written only to R2 and not to AK.
        xls.Cell("R2").Value = String.Format("事業年度:{0} {1}年{2,2}月{3,2}日～{4} {5}年{6,2}月{7,2}日" _
                    , Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoGengo _
                    , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoNen) _
                    , Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoTsuki _
                    , Me.shisanhyoHakushiA4HeaderRow.FromJigyoNendoHi _
                    , Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoGengo _
                    , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoNen) _
                    , Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoTsuki _
                    , Me.shisanhyoHakushiA4HeaderRow.ToJigyoNendoHi)

        ' The as-of date goes only to R3, with 決算月 when Kessan is not 0.
        If Me.shisanhyoHakushiA4HeaderRow.Kessan = 0 Then
            xls.Cell("R3").Value = String.Format("{0} {1}年{2,2}月{3,2}日 現在" _
                , Me.shisanhyoHakushiA4HeaderRow.OutputGengo _
                , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.OutputNen) _
                , Me.shisanhyoHakushiA4HeaderRow.OutputTsuki _
                , Me.shisanhyoHakushiA4HeaderRow.OutputHi)
        Else
            xls.Cell("R3").Value = String.Format("{0} {1}年{2,2}月{3,2}日 現在 決算月" _
            , Me.shisanhyoHakushiA4HeaderRow.OutputGengo _
            , Me.ReplaceGannen(Me.shisanhyoHakushiA4HeaderRow.OutputNen) _
            , Me.shisanhyoHakushiA4HeaderRow.OutputTsuki _
            , Me.shisanhyoHakushiA4HeaderRow.OutputHi)

        End If


        'Zai1,Zai2個別部分 Zai1【金額単位】 Zai2【単位】
        xls.Cell("R1").Value = String.Format("単位 {0}", Me.shisanhyoHakushiA4HeaderRow.Tanni)

        ' G1 takes its title from ShosaiSeizogenkaHyodai, the same value that later becomes the
        ' sheet name.
        xls.Cell("G1").Value = Me.outputStyleRow.ShosaiSeizogenkaHyodai

        'タイトル部
        excel.BackColorSetting("A4:R4", Me.colorTitleAmikake)
        ' Title row 4 styling for the single block.
        excel.ForeColorSetting("A4:R4", Me.colorTitleFont)
        ' Single cell frames first, then the double outline over A4:R4.
        excel.LineSetting("A4:D4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("E4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("F4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("G4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("H4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("I4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("J4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("K4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("L4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("M4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("N4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("O4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("P4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("Q4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("R4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.SolidLine, colorBorder)
        excel.LineSetting("A4:R4", FwkConst.xlBoxType.Frame, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

        '明細開始
        Dim rowCount As Integer = Me.shisanhyoHakushiA4MeisaiRow5.Length

        '行挿入
        Dim l As Integer
        ' rowCount is just the table 5 length. For example, 6 rows give five copies of the
        ' template row.
        For l = 1 To rowCount - 1
            xls.RowCopy(4, 4 + l)
        Next l

        '絵クリアー
        xls.Cell("A" & Me.shisanhyoHakushiA4MeisaiRow5.Length + 5 & ":R" & rowCount + 5).Clear()

        '費用科目
        For l1 As Integer = 0 To Me.shisanhyoHakushiA4MeisaiRow5.Length - 1

            ' Because rowCount equals the table length, the clear above covers only the single row
            ' just below the table. The name and Fusen are written to that row afterwards.
            xls.Cell("A" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow5(l1).MeishoKakkoHidari

            ' Both B and C are emptied before the GyoKbn split below.
            xls.Cell("B" & l1 + 5 & ":" & "C" & l1 + 5).Value = String.Empty

            ' A GyoKbn "1" line shows "-" and HojoName in split cells. Other lines show KamokuName
            ' in merged B:C.
            If Me.shisanhyoHakushiA4MeisaiRow5(l1).GyoKbn.Equals("1") Then
                xls.Cell("B" & l1 + 5 & ":" & "C" & l1 + 5).Attr.Joint = False
                xls.Cell("B" & l1 + 5).Value = "-"
                xls.Cell("C" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow5(l1).HojoName

                xls.Cell("C" & l1 + 5).Attr.PosHorz = xlPosHorz.phLeft

            Else
                xls.Cell("B" & l1 + 5 & ":" & "C" & l1 + 5).Attr.Joint = True
                xls.Cell("B" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow5(l1).KamokuName

                xls.Cell("B" & l1 + 5).Attr.PosHorz = xlPosHorz.phLeft

            End If
            xls.Cell("D" & l1 + 5).Value = Me.shisanhyoHakushiA4MeisaiRow5(l1).MeishoKakkoMigi

            ' ZZZZZ shows as ***. The apostrophe keeps other codes as text.
            If Me.shisanhyoHakushiA4MeisaiRow5(l1).KamokuCode.Equals("ZZZZZ") Then
                xls.Cell("E" & l1 + 5).Value = "'" + "***"
            Else
                xls.Cell("E" & l1 + 5).Value = "'" + Me.shisanhyoHakushiA4MeisaiRow5(l1).KamokuCode 'このままだとカコミがない場合、カコミの分だけ、再度入って行ってしまう
            End If

            ' Parentheses for GyoKbn "1" lines, using the same column pairs as the other sheets.
            If Me.shisanhyoHakushiA4MeisaiRow5(l1).GyoKbn.Equals("1") Then
                xls.Cell("F" & l1 + 5).Value = "("
            Else
                xls.Cell("F" & l1 + 5).Value = ""
            End If

            ' The balance columns G and P use formatZandaka, and the movement columns J and M use
            ' formatHassei.
            Me.SetCellNumberValue(xls.Cell("G" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow5(l1).ZengetsuZandaka, Me.formatZandaka)

            '借方科目補助科目残高
            If Me.shisanhyoHakushiA4MeisaiRow5(l1).GyoKbn.Equals("1") Then
                xls.Cell("H" & l1 + 5).Value = ")"
            Else
                xls.Cell("H" & l1 + 5).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow5(l1).GyoKbn.Equals("1") Then
                xls.Cell("I" & l1 + 5).Value = "("
            Else
                xls.Cell("I" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("J" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow5(l1).KarikataHasseiGaku, Me.formatHassei)

            If Me.shisanhyoHakushiA4MeisaiRow5(l1).GyoKbn.Equals("1") Then
                xls.Cell("K" & l1 + 5).Value = ")"
            Else
                xls.Cell("K" & l1 + 5).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow5(l1).GyoKbn.Equals("1") Then
                xls.Cell("L" & l1 + 5).Value = "("
            Else
                xls.Cell("L" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("M" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow5(l1).KashikataHasseiGaku, Me.formatHassei)

            '貸方科目補助科目発生額
            If Me.shisanhyoHakushiA4MeisaiRow5(l1).GyoKbn.Equals("1") Then
                xls.Cell("N" & l1 + 5).Value = ")"
            Else
                xls.Cell("N" & l1 + 5).Value = ""
            End If

            If Me.shisanhyoHakushiA4MeisaiRow5(l1).GyoKbn.Equals("1") Then
                xls.Cell("O" & l1 + 5).Value = "("
            Else
                xls.Cell("O" & l1 + 5).Value = ""
            End If

            Me.SetCellNumberValue(xls.Cell("P" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow5(l1).TogetsuZandaka, Me.formatZandaka)

            If Me.shisanhyoHakushiA4MeisaiRow5(l1).GyoKbn.Equals("1") Then
                xls.Cell("Q" & l1 + 5).Value = ")"
            Else
                xls.Cell("Q" & l1 + 5).Value = ""
            End If

            '構成比
            If Decimal.Compare(0, Me.shisanhyoHakushiA4MeisaiRow5(l1).Koseihi) < 0 Then
                ' A positive ratio is written as a number in R.
                Me.SetCellNumberValue(xls.Cell("R" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow5(l1).Koseihi, Me.formatHiritsu)
            ElseIf Decimal.Compare(Me.shisanhyoHakushiA4MeisaiRow5(l1).Koseihi, 0) < 0 Then
                ' A negative ratio shows as dashes unless the red ratio flag is set.
                If Me.outputStyleRow.ShisanhyoRedKouseihiKbn = False Then '-の時はマイナスは文字前に短い罫線を出す
                    xls.Cell("R" & l1 + 5).Value = "------"
                Else
                    Me.SetCellNumberValue(xls.Cell("R" & l1 + 5), Me.shisanhyoHakushiA4MeisaiRow5(l1).Koseihi, Me.formatHiritsu)
                End If
            Else
                ' A zero ratio is left as an empty string.
                xls.Cell("R" & l1 + 5).Value = ""
            End If

            '花線
            If Me.shisanhyoHakushiA4MeisaiRow5(l1).KasenKbn = 0 Then '合計の上に細い罫線を引く

                ' KasenKbn top border: 0 hairline, 1 solid, 2 double, and none for any other
                ' value.
                excel.LineSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.HairLine, colorBorder)

            ElseIf Me.shisanhyoHakushiA4MeisaiRow5(l1).KasenKbn = 1 Then

                excel.LineSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.SolidLine, colorBorder)

            ElseIf Me.shisanhyoHakushiA4MeisaiRow5(l1).KasenKbn = 2 Then

                excel.LineSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)

            End If

            ' The double top border on the last line is drawn after the KasenKbn border.
            If l1 = Me.shisanhyoHakushiA4MeisaiRow5.Length - 1 Then
                excel.LineSetting("A" & l1 + 5 & ":R" & l1 + 5, FwkConst.LinePosition.Top, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            End If

            '網掛け
            If Not Me.shisanhyoHakushiA4MeisaiRow5(l1).AmikakeKbn = 0 Then

                ' AmikakeKbn 1 or 2 picks the detail background colour.
                If Me.shisanhyoHakushiA4MeisaiRow5(l1).AmikakeKbn = 1 Then
                    excel.BackColorSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, Me.colorDetailAmikake1)
                ElseIf Me.shisanhyoHakushiA4MeisaiRow5(l1).AmikakeKbn = 2 Then
                    excel.BackColorSetting("A" & l1 + 5 & ":" & "R" & l1 + 5, Me.colorDetailAmikake2)
                End If
            End If

            '罫線処理
            excel.LineSetting("D" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            ' Vertical separators, with double lines on the A-left and R-right edges.
            excel.LineSetting("E" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("E" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("F" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("H" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("I" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("K" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("L" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("N" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("O" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("Q" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("R" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.SolidLine, colorBorder)
            excel.LineSetting("A" & l1 + 5, FwkConst.LinePosition.Left, FwkConst.xlLineStyle.DoubleLine2, colorBorder)
            excel.LineSetting("R" & l1 + 5, FwkConst.LinePosition.Right, FwkConst.xlLineStyle.DoubleLine2, colorBorder)


        Next l1

        '印字所名出力区分の考慮を行う
        If Me.outputStyleRow.JimushoNameOutputKbn = False Then
            ' The row below the table in R always gets a value: empty when JimushoNameOutputKbn is
            ' False, ZeirishiName otherwise. Right alignment is set in both cases.
            xls.Cell("R" & Me.shisanhyoHakushiA4MeisaiRow5.Length + 5).Value = String.Empty
        Else
            xls.Cell("R" & Me.shisanhyoHakushiA4MeisaiRow5.Length + 5).Value = Me.shisanhyoHakushiA4HeaderRow.ZeirishiName
        End If
        xls.Cell("R" & Me.shisanhyoHakushiA4MeisaiRow5.Length + 5).Attr.PosHorz = xlPosHorz.phRight

        'データがない
        If Me.shisanhyoHakushiA4MeisaiRow1.Length = 0 AndAlso Me.shisanhyoHakushiA4MeisaiRow2.Length = 0 AndAlso Me.shisanhyoHakushiA4MeisaiRow3.Length = 0 AndAlso Me.shisanhyoHakushiA4MeisaiRow4.Length = 0 Then
            ' Fusen is written here only when tables 1 to 4 are all empty, so this is the first
            ' sheet produced. The sheet is then renamed to the style title.
            xls.Cell("B" & Me.shisanhyoHakushiA4MeisaiRow5.Length + 5).Value = Me.shisanhyoHakushiA4HeaderRow.Fusen
        End If

        'シート名設定
        xls.SheetName = Me.outputStyleRow.ShosaiSeizogenkaHyodai

    End Sub

#End Region

#Region " セル設定処理 "

    ''' <summary>
    ''' Writes the value as a Decimal so the cell stays numeric, right-aligns it and applies the
    ''' format, which alone decides the display. For example, 0 with #,### shows empty, and -1500
    ''' with the triangle movement format shows △1,500.
    ''' </summary>
    Private Sub SetCellNumberValue(ByVal cell As ExcelCreator.XlsCell, ByVal value As Decimal, ByVal format As String)
        cell.Value = value
        cell.Attr.PosHorz = xlPosHorz.phRight
        ' The format is set after the value, and every amount and ratio cell in the three builders
        ' goes through this helper.
        cell.Attr.Format = format
    End Sub

#End Region

End Class
