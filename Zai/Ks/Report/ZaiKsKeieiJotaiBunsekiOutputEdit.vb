' Fills the management-analysis Excel workbook from a ZaiKsBunsekihyoResultData by selecting
' template sheets in a fixed order: cover, one of four summary-table variants, one of two
' indicator-explanation sheets, the optional balance-sheet, income-statement, cost-report and
' cash-flow sheets, then Work. OutputEdit loads the category colors into private fields and opens
' the form. Before each Make method it calls report.Sheet, so each Make method writes to the
' current sheet. Every Make method casts the engine to EngineExcel. OutputEdit sets TargetHyoKbn
' just before each MakeBSPLSeizoMeisai call, which reads it. Presence flags for the optional
' sheets go to Work last.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Ks.UI.ServiceGateway

<ClassVersion("10.3.0")>
Public Class ZaiKsKeieiJotaiBunsekiOutputEdit : Inherits ZaiFwEditBase

    ''' <summary>
    ''' Text color for header titles, read from key "c1" of the category color list; ColorBorder
    ''' reads the same key, so both always hold the same color.
    ''' </summary>
    Private ColorHederTitle As Integer
    ''' <summary>
    ''' Background fill for heading cells (key "b3"); it is always applied to the same ranges that
    ''' take ColorTitleFont.
    ''' </summary>
    Private ColorTitleAmikake As Integer
    ''' <summary>
    ''' Text color for heading cells (key "c3"); also used for the label column of the
    ''' indicator-explanation sheet.
    ''' </summary>
    Private ColorTitleFont As Integer
    ''' <summary>
    ''' First band fill (key "b1"). It is used for detail rows whose AmikakeKbn is "1" and for fixed
    ''' row numbers on the summary sheet.
    ''' </summary>
    Private ColorDetailAmikake1 As Integer
    ''' <summary>
    ''' Second band fill (key "b2"). It is used for AmikakeKbn "2" rows, the TargetRow line and
    ''' other fixed rows on the summary sheet.
    ''' </summary>
    Private ColorDetailAmikake2 As Integer
    ''' <summary>
    ''' Color of every border drawn by this class, including the bottom rules chosen in
    ''' SetUnderLien.
    ''' </summary>
    Private ColorBorder As Integer
    ''' <summary>
    ''' Comma list of HyoKbn values put inside an IN filter. OutputEdit assigns it before testing
    ''' for rows, and MakeBSPLSeizoMeisai reads it again to fetch those same rows, so it must be set
    ''' before each call of that method.
    ''' </summary>
    Private TargetHyoKbn As String

    ' ****************************************************************
    '  機能      : 経営分析表出力帳票
    ' 
    '  更新履歴  : 2013/07/03
    '              : 2014/12/17
    ' ****************************************************************
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Declared outside Try so the Finally block can drop it. Every sheet is chosen by
        ' report.Sheet and filled by the Make call that follows.
        Dim customInfo As ZaiKsBunsekihyoResultData = Nothing
        ' Tells Finally whether FormClose must run; it stays False if one of the color lookups
        ' throws, so such a failure skips FormClose.
        Dim formOpend As Boolean

        ' There is no Catch: an exception from any sheet still reaches the caller, but only after
        ' the Finally block has run.
        Try

            ' 色設定
            Dim ColorList As ZaiCategoryColorData() = GetCategoryColorList(GetCategoryColor(ZaiFwConst.Category.KeieiJotaiBunsekiZai))
            ' ColorSetting is given the same category whose color list was just fetched. The lines
            ' below then pick single entries from ColorList by key.
            ColorSetting(report, info, ZaiFwConst.Category.KeieiJotaiBunsekiZai)
            ColorHederTitle = GetExColor(ColorList, "c1")
            ColorTitleAmikake = GetExColor(ColorList, "b3")
            ColorTitleFont = GetExColor(ColorList, "c3")
            ColorDetailAmikake1 = GetExColor(ColorList, "b1")
            ColorDetailAmikake2 = GetExColor(ColorList, "b2")
            ColorBorder = GetExColor(ColorList, "c1")
            ' Set after the color lookups and before FormOpen, so from here on every exit path,
            ' normal or exceptional, runs FormClose in Finally.
            formOpend = True

            'ﾚﾎﾟｰトへの出力開始宣言 (エディタ名称を設定してください)
            report.FormOpen("ZaiKsKeieiJotaiBunsekiOutputEdit", True)

            ' The customization payload must be a ZaiKsBunsekihyoResultData, or CType throws
            ' InvalidCastException; a Nothing payload fails when MakeHyoshi first reads a member
            ' of it.
            customInfo = CType(info.Customize, ZaiKsBunsekihyoResultData)

            '＜表紙＞
            report.Sheet("表紙")
            ' The cover is always written, with no check on the data.
            MakeHyoshi(report, customInfo)

            '＜総合分析表＞
            Dim BunsekiHyouName As String = "総合分析表(法人)"
            Dim BunsekiHyouKojinName As String = "総合分析表(個人)"
            Dim BunsekiHyouIkouName As String = "総合分析表(法人医業)"
            Dim BunsekiHyouKojinIkouName As String = "総合分析表(個人医業)"

            '勘定体系が「個人」かつ「標準」場合
            If customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.Personal Then
                report.Sheet(BunsekiHyouKojinName)
                '勘定体系が「医業」かつ「医科」場合
            ElseIf customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.Ikou Then
                ' Ikou gets its own summary variant.
                report.Sheet(BunsekiHyouIkouName)
                '勘定体系が「医業」かつ「医科開業医」場合
            ElseIf customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.IkouKaigyoui Then
                ' IkouKaigyoui uses the fourth variant.
                report.Sheet(BunsekiHyouKojinIkouName)
            Else
                ' Any KamokuTaikeiID not matched above falls back to this sheet.
                report.Sheet(BunsekiHyouName)
            End If

            ' MakeBunsekiHyo also branches on KamokuTaikeiID and on the client's Hojin
            ' classification. Its fixed row numbers depend on both, so they must agree with the
            ' sheet picked here.
            MakeBunsekiHyo(report, customInfo)

            '＜分析指標説明＞

            If customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.Ikou OrElse _
               customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.IkouKaigyoui Then
                ' Both medical account systems share one explanation sheet; every other value,
                ' Personal included, uses the general one.
                report.Sheet("分析指標説明(医業)")
            Else
                report.Sheet("分析指標説明(一般)")
            End If

            ' MakeShihyoSetsumei repeats this same two-way test to choose how far down it shades
            ' the label column, so the two tests must change together.
            MakeShihyoSetsumei(report, customInfo)

            ' Presence flags for the four optional sheets. Each starts at 1 and drops to 0 when
            ' its data is empty. All four are passed to MakeWork at the end.
            Dim BSOutputKbn As Integer = 1
            Dim PLOutputKbn As Integer = 1
            Dim GenkaOutputKbn As Integer = 1
            Dim CFOutputKbn As Integer = 1

            '＜貸借対照表明細＞
            Dim bunsekiHyo() As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow

            '集計表区分：1,2
            TargetHyoKbn = "1,2"
            ' With TargetHyoKbn "1,2" the filter becomes "HyoKbn in (1,2)", sorted by HyoKbn then
            ' GyoRenban. DataTable.Select returns an empty array when nothing matches, so the
            ' Length test makes the decision.
            bunsekiHyo = CType(customInfo.BunsekiHyoMeisaiData.C_ZaiKsBunsekihyo.Select(String.Format("HyoKbn in ({0})", TargetHyoKbn), "HyoKbn,GyoRenban"), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
            ' The sheet is selected and filled only when rows exist; otherwise it is left as the
            ' template has it and the flag records the absence.
            If Not bunsekiHyo Is Nothing AndAlso bunsekiHyo.Length > 0 Then
                report.Sheet("貸借対照表")
                ' shoriKbn "0" selects the single as-of date header; inside, the rows are fetched
                ' again through TargetHyoKbn.
                MakeBSPLSeizoMeisai(report, customInfo, "0")
            Else
                ' 0 tells the Work sheet that the balance-sheet detail had no rows.
                BSOutputKbn = 0
            End If

            '＜損益計算書明細＞
            '集計表区分：3
            TargetHyoKbn = "3"
            ' The field is overwritten here, so the MakeBSPLSeizoMeisai call below reads "3" and
            ' not the earlier "1,2".
            bunsekiHyo = CType(customInfo.BunsekiHyoMeisaiData.C_ZaiKsBunsekihyo.Select(String.Format("HyoKbn in ({0})", TargetHyoKbn), "HyoKbn,GyoRenban"), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
            If Not bunsekiHyo Is Nothing AndAlso bunsekiHyo.Length > 0 Then
                report.Sheet("損益計算書")
                ' shoriKbn "1" writes a from/to period header in place of an as-of date.
                MakeBSPLSeizoMeisai(report, customInfo, "1")
            Else
                PLOutputKbn = 0
            End If

            '＜製造原価報告書明細＞
            '集計表区分：5
            TargetHyoKbn = "5"
            ' HyoKbn 5 feeds the cost-report sheet. HyoKbn 4 is selected by none of the three
            ' detail queries.
            bunsekiHyo = CType(customInfo.BunsekiHyoMeisaiData.C_ZaiKsBunsekihyo.Select(String.Format("HyoKbn in ({0})", TargetHyoKbn), "HyoKbn,GyoRenban"), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
            If Not bunsekiHyo Is Nothing AndAlso bunsekiHyo.Length > 0 Then
                report.Sheet("製造原価報告書")
                ' shoriKbn "2" also writes the period header. For the two medical account systems
                ' it also renames the sheet and replaces its title.
                MakeBSPLSeizoMeisai(report, customInfo, "2")
            Else
                GenkaOutputKbn = 0
            End If

            '＜キャッシュ・フロー計算書＞
            If Not customInfo.CFMeisaiData Is Nothing AndAlso customInfo.CFMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.Rows.Count > 0 Then
                ' The cash-flow data is a separate dataset, so it is checked for Nothing before
                ' its table's row count is read.
                report.Sheet("キャッシュ・フロー計算書")
                MakeCFMeisai(report, customInfo)
            Else
                ' A missing dataset and an empty table both give 0.
                CFOutputKbn = 0
            End If

            '＜Work＞
            report.Sheet("Work")
            ' Work is written last, when all four flags have their final values.
            MakeWork(report, customInfo, BSOutputKbn, PLOutputKbn, GenkaOutputKbn, CFOutputKbn)

        Finally
            ' Runs only when formOpend was set, so a failure during the color setup closes
            ' nothing.
            If formOpend Then report.FormClose()
            ' Clearing the local reference leaves the object held by info.Customize untouched.
            customInfo = Nothing
        End Try

    End Sub

    ''' <summary>帳票の表紙ブロックを設定。</summary>
    Private Sub MakeHyoshi(ByVal report As EngineBase, ByVal customInfo As ZaiKsBunsekihyoResultData)
        ' Writes straight to fixed template cells. The engine must be an EngineExcel, or
        ' DirectCast throws InvalidCastException.
        Dim xls As ExcelCreator.XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        ' The client name comes from the user context, not from customInfo, and is followed by a
        ' full-width space and the honorific.
        xls.Cell("C3").Str = MyBase.UserContext.Komonsaki.Name & "　様"
        ' The end-date text is written here as-is; the other sheets strip the " （決算）" suffix from
        ' it.
        xls.Cell("E15").Str = "自 " & customInfo.FromDateStr
        xls.Cell("E16").Str = "至 " & customInfo.ToDataStr
        ' The office name is printed only for users who are not client users. For client users E54
        ' keeps whatever the template holds.
        If MyBase.UserContext.User.IsKomonsakiUser = False Then
            xls.Cell("E54").Str = customInfo.JimushoName
        End If
        ' VB string comparison treats Nothing as equal to String.Empty, so a missing creation date
        ' and an empty one both leave G56 untouched.
        If customInfo.CreateDateStr <> String.Empty Then
            xls.Cell("G56").Str = customInfo.CreateDateStr & " 作成"
        End If
    End Sub

    ''' <summary>分析指標説明ブロックを設定。</summary>
    Private Sub MakeShihyoSetsumei(ByVal report As EngineBase, ByVal customInfo As ZaiKsBunsekihyoResultData)
        ' Only colors are applied on this sheet; all of its text comes from the template. The
        ' title row A1:G1 gets the heading colors in every case.
        Dim xls As ExcelCreator.XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        Dim eng = DirectCast(report, EngineExcel)
        eng.ForeColorSetting("A1:G1", ColorTitleFont)
        eng.BackColorSetting("A1:G1", ColorTitleAmikake)
        If customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.Ikou OrElse _
            customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.IkouKaigyoui Then
            ' The medical explanation sheet has labels down to row 42 and the general one down to
            ' row 48, so the shaded length of column A differs.
            eng.ForeColorSetting("A2:A42", ColorTitleFont)
            eng.BackColorSetting("A2:A42", ColorDetailAmikake1)
        Else
            eng.ForeColorSetting("A2:A48", ColorTitleFont)
            eng.BackColorSetting("A2:A48", ColorDetailAmikake1)
        End If

    End Sub

    ''' <summary>総合分析表ブロックを設定。</summary>
    Private Sub MakeBunsekiHyo(ByVal report As EngineBase, ByVal customInfo As ZaiKsBunsekihyoResultData)
        ' Fills the summary sheet. It has three side-by-side blocks: BS in B–K, PL in N–V and the
        ' ＧＥ block in Y–AC, with a two-period block in rows 43–60 below. Borders and fills are
        ' drawn first. Values then go to the sheet row given by each data row's GyoRenban, so
        ' GyoRenban must match the template's row numbers.
        Dim xls As ExcelCreator.XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        Dim engExcel = DirectCast(report, EngineExcel)
        ' HanteiEriaKbn is the last row of the BS box. PlAreaKbn, BPlAreaUnderline,
        ' PlAreaUnderline and TargetRow place the two PL boxes; all five are chosen below from the
        ' client classification and the account system.
        Dim HanteiEriaKbn, PlAreaKbn, TargetRow, PlAreaUnderline, BPlAreaUnderline As Integer
        '背景色設定
        engExcel.ForeColorSetting("O1:V2", ColorHederTitle)
        ' The rule is set as the bottom of row 2 and again as the top of row 3. Setting a shared
        ' edge from both neighbouring ranges is repeated throughout this class.
        engExcel.LineSetting("O2:V2", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)
        engExcel.LineSetting("O3:V3", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)
        ' Heading blocks: the small boxes in rows 5–7 (H–K and S–V) and rows 5–6 (Z–AC), the
        ' column headings in rows 9–10 of each table, and H43:K44 above the two-period block.
        engExcel.ForeColorSetting("H5:J6", ColorTitleFont)
        engExcel.ForeColorSetting("H7:I7", ColorTitleFont)
        engExcel.ForeColorSetting("B9:K10", ColorTitleFont)
        engExcel.ForeColorSetting("S5:U6", ColorTitleFont)
        engExcel.ForeColorSetting("S7:T7", ColorTitleFont)
        engExcel.ForeColorSetting("N9:V10", ColorTitleFont)
        engExcel.ForeColorSetting("Z5:AB6", ColorTitleFont)
        engExcel.ForeColorSetting("Y9:AC10", ColorTitleFont)
        engExcel.ForeColorSetting("H43:J44", ColorTitleFont)
        engExcel.ForeColorSetting("B46:K46", ColorTitleFont)
        engExcel.ForeColorSetting("B47:C60", ColorTitleFont)

        ' The single cells above each table take only the header color, with no fill.
        engExcel.ForeColorSetting("B8", ColorHederTitle)
        engExcel.ForeColorSetting("B45", ColorHederTitle)

        engExcel.ForeColorSetting("N8", ColorHederTitle)
        engExcel.ForeColorSetting("Y8", ColorHederTitle)
        ' The fills mirror the font ranges above, so heading text and background stay paired.
        ' B47:C60 takes the first band color instead of the heading fill.
        engExcel.BackColorSetting("H5:J6", ColorTitleAmikake)
        engExcel.BackColorSetting("H7:I7", ColorTitleAmikake)
        engExcel.BackColorSetting("B9:K10", ColorTitleAmikake)
        engExcel.BackColorSetting("S5:U6", ColorTitleAmikake)
        engExcel.BackColorSetting("S7:T7", ColorTitleAmikake)
        engExcel.BackColorSetting("N9:V10", ColorTitleAmikake)
        engExcel.BackColorSetting("Z5:AB6", ColorTitleAmikake)
        engExcel.BackColorSetting("Y9:AC10", ColorTitleAmikake)
        engExcel.BackColorSetting("B46:K46", ColorTitleAmikake)
        engExcel.BackColorSetting("H43:J44", ColorTitleAmikake)
        engExcel.BackColorSetting("B47:C60", ColorDetailAmikake1)

        'DQ
        engExcel.LineSetting("H5:K7", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        engExcel.LineSetting("J5:J6", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("K5:K6", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("I7", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("J7", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("H5:K5", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H6:K6", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H6:K6", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H7:K7", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)


        ' The BS box height depends on the client classification: it ends at row 37 for Hojin
        ' clients and row 36 otherwise. The same numbers appear again as the closing-row cases in
        ' the HyoKbn 0 loop.
        If MyBase.UserContext.Komonsaki.Kubun = Komonsaki.KubunNo.Hojin Then
            HanteiEriaKbn = 37
        Else
            HanteiEriaKbn = 36
        End If

        'ＢＳ
        engExcel.LineSetting("B9:E10", Framework.Data.FwkConst.LinePosition.xlDiagonalDown, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        ' Outer frame of the BS table from heading row 9 down to HanteiEriaKbn, for example B9:K37
        ' for a Hojin client.
        engExcel.LineSetting("B9:K" & HanteiEriaKbn, Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("E9:E" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("F9:F" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("F9:F" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("G10:G" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("G9:G" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("H9:H" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H9:H" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("I10:I" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("I9:I" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("J9:J" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("J9:J" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("K9:K" & HanteiEriaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("F9:I9", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("F10:I10", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        ' Frame-style border closing the heading rows, set from both row 10 and row 11.
        engExcel.LineSetting("B10:K10", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("B11:K11", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        'PL

        If MyBase.UserContext.Komonsaki.Kubun = Komonsaki.KubunNo.Hojin Then
            ' The four layouts, as PlAreaKbn/TargetRow/BPlAreaUnderline/PlAreaUnderline, are:
            ' Hojin medical 22/35/25/27, Hojin other 26/35/29/31, non-Hojin medical 19/31/22/24
            ' and non-Hojin other 23/32/26/28. In each, BPlAreaUnderline is PlAreaKbn+3 and
            ' PlAreaUnderline is BPlAreaUnderline+2, so the second box's caption sits at
            ' PlAreaKbn+2.
            If customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.Ikou OrElse _
             customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.IkouKaigyoui Then
                PlAreaKbn = 22
                TargetRow = 35
                BPlAreaUnderline = 25
                PlAreaUnderline = 27
            Else
                PlAreaKbn = 26
                TargetRow = 35
                BPlAreaUnderline = 29
                PlAreaUnderline = 31
            End If
        Else
            If customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.Ikou OrElse _
                customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.IkouKaigyoui Then
                PlAreaKbn = 19
                TargetRow = 31
                BPlAreaUnderline = 22
                PlAreaUnderline = 24
            Else
                PlAreaKbn = 23
                TargetRow = 32
                BPlAreaUnderline = 26
                PlAreaUnderline = 28
            End If
        End If

        ' Frame and dotted dividers of the S5:V7 box on the PL side, drawn in the same pattern as
        ' H5:K7.
        engExcel.LineSetting("S5:V7", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("U5:U6", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("V5:V6", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("T7", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("U7", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("S5:V5", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("S6:V6", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("S6:V6", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("S7:V7", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        ' Upper PL box: a diagonal in the label corner and a frame from N9 to V at PlAreaKbn. It
        ' has the same dotted/hairline column pattern as the BS box; here Q–T receive the previous
        ' and current amount/ratio pairs.
        engExcel.LineSetting("N9:P10", Framework.Data.FwkConst.LinePosition.xlDiagonalDown, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("N9:V" & PlAreaKbn, Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        engExcel.LineSetting("P9:P" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("Q9:Q" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("Q10:Q" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("R10:R" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("R9:R" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("S9:S" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("S10:S" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("T10:T" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("T9:T" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("U9:U" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("U9:U" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("V9:V" & PlAreaKbn, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("Q9:T9", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("Q10:T10", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("N10:V10", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("N11:V11", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        ' The second PL box starts here. For example, with non-Hojin other (BPlAreaUnderline 26),
        ' N25 gets the header color, N26:V27 becomes the heading band and the frame runs N26:V32,
        ' ending at TargetRow.
        engExcel.ForeColorSetting("N" & (BPlAreaUnderline - 1).ToString(), ColorHederTitle)
        engExcel.BackColorSetting("N" & BPlAreaUnderline.ToString() & ":V" & (BPlAreaUnderline + 1).ToString(), ColorTitleAmikake)
        engExcel.ForeColorSetting("N" & BPlAreaUnderline.ToString() & ":V" & (BPlAreaUnderline + 1).ToString(), ColorTitleFont)

        ' Diagonal across the label corner of the second box's heading, in the same place as
        ' N9:P10 in the upper box.
        engExcel.LineSetting("N" & BPlAreaUnderline.ToString() & ":P" & (BPlAreaUnderline + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlDiagonalDown, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("N" & BPlAreaUnderline.ToString() & ":V" & TargetRow.ToString(), Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        engExcel.LineSetting("P" & BPlAreaUnderline.ToString() & ":P" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("Q" & BPlAreaUnderline.ToString() & ":Q" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        ' The hairlines between Q/R and on T's left begin at PlAreaUnderline, below the two
        ' heading rows. The dotted column lines start at BPlAreaUnderline, so they run through the
        ' headings as well.
        engExcel.LineSetting("Q" & PlAreaUnderline.ToString() & ":Q" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("R" & PlAreaUnderline.ToString() & ":R" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("R" & BPlAreaUnderline.ToString() & ":R" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("S" & BPlAreaUnderline.ToString() & ":S" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("S" & BPlAreaUnderline.ToString() & ":S" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("T" & PlAreaUnderline.ToString() & ":T" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("T" & BPlAreaUnderline.ToString() & ":T" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("U" & BPlAreaUnderline.ToString() & ":U" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("U" & BPlAreaUnderline.ToString() & ":U" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("V" & BPlAreaUnderline.ToString() & ":V" & TargetRow.ToString(), Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        ' Dotted rule between the second box's two heading rows over Q–T, mirroring Q9:T10 in the
        ' upper box.
        engExcel.LineSetting("Q" & BPlAreaUnderline.ToString() & ":T" & BPlAreaUnderline, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("Q" & (BPlAreaUnderline + 1).ToString() & ":T" & (BPlAreaUnderline + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)


        ' PlAreaUnderline-1 is the second heading row of the lower box; it gets its own hairlines
        ' between Q/R and S/T.
        engExcel.LineSetting("Q" & (PlAreaUnderline - 1).ToString() & ":Q" & (PlAreaUnderline - 1).ToString(), Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("R" & (PlAreaUnderline - 1).ToString() & ":R" & (PlAreaUnderline - 1).ToString(), Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("S" & (PlAreaUnderline - 1).ToString() & ":S" & (PlAreaUnderline - 1).ToString(), Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("T" & (PlAreaUnderline - 1).ToString() & ":T" & (PlAreaUnderline - 1).ToString(), Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        ' Frame-style rule closing the second box's heading, set below row PlAreaUnderline-1 and
        ' above row PlAreaUnderline.
        engExcel.LineSetting("N" & (PlAreaUnderline - 1).ToString() & ":V" & (PlAreaUnderline - 1).ToString(), Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("N" & PlAreaUnderline.ToString() & ":V" & PlAreaUnderline.ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        'ＧＥ
        engExcel.LineSetting("Z5:AC6", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        ' Inner lines of the Z5:AC6 box: a dotted line between AB and AC and a dotted rule between
        ' rows 5 and 6.
        engExcel.LineSetting("AB5:AB6", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("AC5:AC6", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("Z5:AC5", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("Z6:AC6", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        ' The ＧＥ table has a fixed height. Its frame is Y9:AC33 whatever the client classification
        ' or account system, and its rows are styled by the fixed 11–33 loop further down.
        engExcel.LineSetting("Y9:Y10", Framework.Data.FwkConst.LinePosition.xlDiagonalDown, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("Y9:AC33", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("Y9:Y33", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("Z9:Z33", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("Z9:Z33", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("AA9:AA33", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("AA9:AA33", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("AB9:AB33", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("AB9:AB33", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("AC9:AC33", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        ' Dotted split between the heading rows over Z–AA, the columns that later receive the
        ' HyoKbn 3 amounts.
        engExcel.LineSetting("Z9:AA9", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("Z10:AA10", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        ' Frame-style rule closing the ＧＥ heading.
        engExcel.LineSetting("Y10:AC10", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("Y11:AC11", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        '前期末・当期末

        'DQ
        engExcel.LineSetting("H43:K44", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        ' Two-row heading box H43:K44, styled like H5:K7 but without a third row.
        engExcel.LineSetting("J43:J44", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("K43:K44", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("H43:K43", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H44:K44", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        'GE+DQ
        engExcel.LineSetting("B46:E46", Framework.Data.FwkConst.LinePosition.xlDiagonalDown, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        ' Two-period block B46:K60 with a fixed frame and dotted column dividers. Hairline row
        ' rules run over D–K for rows 47–60, and dotted separators after rows 50 and 56 are drawn
        ' after those hairlines.
        engExcel.LineSetting("B46:K60", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        engExcel.LineSetting("C47:C60", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("D47:D60", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E46:E60", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("F46:F60", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("G46:G60", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H46:H60", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("I46:I60", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("J46:J60", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("J46:J60", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("K46:K60", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("B46:K60", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("B47:K47", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("D47:K59", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("D48:K60", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("B50:K50", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("B51:K51", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("B56:K56", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("B57:K57", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        ' Header dates. The " （決算）" suffix is removed from the end-date text, and AB3 adds a "現在"
        ' suffix.
        xls.Cell("AB1").Str = customInfo.FromDateStr
        xls.Cell("AB2").Str = customInfo.ToDataStr.Replace(" （決算）", "")
        xls.Cell("AB3").Str = customInfo.ToDataStr.Replace(" （決算）", "") & " 現在"

        Dim BunsekihHyo As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow()
        ' HyoKbn 0 rows are the BS summary. Each is written at sheet row GyoRenban, so GyoRenban
        ' 15 fills F15:I15. Sorting affects only the write order, not where a row lands.
        BunsekihHyo = CType(customInfo.BunsekiHyoData.C_ZaiKsBunsekihyo.Select("HyoKbn=0", "GyoRenban"), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
        For Each bunsekihHyoRow As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow In BunsekihHyo
            ' Comparing with Nothing compares with the type's default value, which for a numeric
            ' column is zero. A zero amount therefore leaves both the amount and its ratio blank.
            ' The ratio is stored divided by 100, so 12.5 becomes 0.125.
            If bunsekihHyoRow.ZenkiKingaku <> Nothing Then
                xls.Cell("F" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.ZenkiKingaku
                xls.Cell("G" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.ZenkiKoseiHi / 100
            End If
            If bunsekihHyoRow.TokiKingaku <> Nothing Then
                xls.Cell("H" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.TokiKingaku
                xls.Cell("I" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.TokiKoseiHi / 100
            End If

            ' Banding and rule styles are keyed to fixed GyoRenban values. These differ between
            ' Hojin and other clients, whose templates have different rows, so a change to either
            ' template means changing these case lists.
            If MyBase.UserContext.Komonsaki.Kubun = Komonsaki.KubunNo.Hojin Then
                Select Case bunsekihHyoRow.GyoRenban
                    Case 16, 20, 21, 28, 32
                        engExcel.BackColorSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake1)
                    Case 22, 33, 36, 37
                        engExcel.BackColorSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake2)
                End Select

                '罫線色設定
                Select Case bunsekihHyoRow.GyoRenban
                    ' Each case sets a row's bottom edge and the next row's top edge. Listed rows
                    ' get hairlines and row 22 gets a solid rule. Row 37, equal to HanteiEriaKbn
                    ' here, gets only a frame-style bottom edge. Every other row is dotted.
                    Case 11, 12, 13, 14, 17, 18, 23, 24, 25, 26, 29, 30, 34
                        engExcel.LineSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                        engExcel.LineSetting("B" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":K" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                    Case 22
                        engExcel.LineSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)
                        engExcel.LineSetting("B" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":K" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)
                    Case 37
                        engExcel.LineSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
                    Case Else
                        engExcel.LineSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                        engExcel.LineSetting("B" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":K" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                End Select
            Else
                Select Case bunsekihHyoRow.GyoRenban
                    ' Non-Hojin layout with its own band rows.
                    Case 16, 20, 28, 31
                        engExcel.BackColorSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake1)
                    Case 22, 32, 35, 36
                        engExcel.BackColorSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake2)
                End Select

                Select Case bunsekihHyoRow.GyoRenban
                    Case 11, 12, 13, 14, 17, 18, 23, 24, 25, 26, 29, 33
                        engExcel.LineSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                        engExcel.LineSetting("B" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":K" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                    Case 22
                        engExcel.LineSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)
                        engExcel.LineSetting("B" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":K" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)
                    ' Row 36 is the last BS row for non-Hojin clients, so it gets only the closing
                    ' bottom edge.
                    Case 36
                        engExcel.LineSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
                    Case Else
                        engExcel.LineSetting("B" & bunsekihHyoRow.GyoRenban & ":K" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                        engExcel.LineSetting("B" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":K" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                End Select
            End If

        Next

        ' HyoKbn 1 and 2 rows fill PL columns Q–T at their GyoRenban rows, with the same zero-skip
        ' and divide-by-100 rules as the BS loop.
        BunsekihHyo = CType(customInfo.BunsekiHyoData.C_ZaiKsBunsekihyo.Select("HyoKbn=1 or HyoKbn=2", "GyoRenban"), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
        For Each bunsekihHyoRow As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow In BunsekihHyo
            If bunsekihHyoRow.ZenkiKingaku <> Nothing Then
                xls.Cell("Q" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.ZenkiKingaku
                xls.Cell("R" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.ZenkiKoseiHi / 100
            End If
            If bunsekihHyoRow.TokiKingaku <> Nothing Then
                xls.Cell("S" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.TokiKingaku
                xls.Cell("T" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.TokiKoseiHi / 100
            End If
            ' HyoKbn 1 rows follow one of four hard-coded band and rule patterns. In each, the
            ' final case (22, 26, 19 or 23) equals that layout's PlAreaKbn and only sets the
            ' frame-style top edge of the row below, where the upper PL box ends.
            If bunsekihHyoRow.HyoKbn = 1 Then
                If MyBase.UserContext.Komonsaki.Kubun = Komonsaki.KubunNo.Hojin Then
                    If customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.Ikou OrElse _
                        customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.IkouKaigyoui Then
                        Select Case bunsekihHyoRow.GyoRenban
                            Case 11, 12, 14, 15, 17, 18
                                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake1)
                            Case 13, 16, 19, 22
                                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake2)
                        End Select

                        '罫線色設定
                        Select Case bunsekihHyoRow.GyoRenban
                            ' In the Hojin medical pattern only row 20 gets hairline rules; row 22
                            ' closes the upper box.
                            Case 20
                                engExcel.LineSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                            Case 22
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
                            Case Else
                                engExcel.LineSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                        End Select
                    Else
                        Select Case bunsekihHyoRow.GyoRenban
                            Case 11, 12, 16, 18, 19, 21, 22
                                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake1)
                            Case 13, 17, 20, 23, 26
                                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake2)
                        End Select

                        '罫線色設定
                        Select Case bunsekihHyoRow.GyoRenban
                            ' Rows 14 and 24 get hairlines; row 26 closes the upper box.
                            Case 14, 24
                                engExcel.LineSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                            Case 26
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
                            Case Else
                                engExcel.LineSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                        End Select
                    End If
                Else
                    If customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.Ikou OrElse _
                       customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.IkouKaigyoui Then
                        Select Case bunsekihHyoRow.GyoRenban
                            Case 11, 12, 14, 15, 17, 18
                                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake1)
                            Case 13, 16, 19
                                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake2)
                        End Select

                        '罫線色設定
                        Select Case bunsekihHyoRow.GyoRenban
                            ' Non-Hojin medical: row 19 closes the upper box and every other row
                            ' is dotted.
                            Case 19
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
                            Case Else
                                engExcel.LineSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                        End Select
                    Else
                        Select Case bunsekihHyoRow.GyoRenban
                            Case 11, 12, 16, 18, 19, 21, 22
                                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake1)
                            Case 13, 17, 20, 23
                                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake2)
                        End Select

                        '罫線色設定
                        Select Case bunsekihHyoRow.GyoRenban
                            ' Non-Hojin other: row 14 gets hairlines and row 23 closes the upper
                            ' box.
                            Case 14
                                engExcel.LineSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                            Case 23
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
                            Case Else
                                engExcel.LineSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                        End Select
                    End If
                End If
            ElseIf bunsekihHyoRow.GyoRenban = TargetRow Then
                '当期純利益
                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake2)
                ' The HyoKbn 2 row at TargetRow is the last row of the second box, where its frame
                ' ends. It gets the second band color and a frame-style top edge on the row below.
                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

            Else
                ' Every other HyoKbn 2 row gets the first band color and dotted separators.
                engExcel.BackColorSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, ColorDetailAmikake1)
                engExcel.LineSetting("N" & bunsekihHyoRow.GyoRenban & ":V" & bunsekihHyoRow.GyoRenban, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                engExcel.LineSetting("N" & (bunsekihHyoRow.GyoRenban + 1).ToString() & ":V" & (bunsekihHyoRow.GyoRenban + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
            End If


        Next

        ' The ＧＥ block layout does not depend on the data: rows 11–33 are styled from fixed lists
        ' whatever rows are present.
        For i As Integer = 11 To 33
            Select Case i
                ' Rows 19, 25 and 29–33 get the second band color.
                Case 19, 25, 29, 30, 31, 32, 33
                    engExcel.BackColorSetting("Y" & i & ":AC" & i, ColorDetailAmikake2)
            End Select

            Select Case i
                Case 11, 12, 13, 14, 15, 16, 17, 20, 21, 22, 23, 26, 27
                    engExcel.LineSetting("Y" & i & ":AC" & i, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
                    engExcel.LineSetting("Y" & (i + 1).ToString() & ":AC" & (i + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

                ' Row 33 is the last row of the Y9:AC33 frame, so only its bottom edge is set, in
                ' the frame style.
                Case 33
                    engExcel.LineSetting("Y" & i & ":AC" & i, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
                Case Else
                    engExcel.LineSetting("Y" & i & ":AC" & i, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
                    engExcel.LineSetting("Y" & (i + 1).ToString() & ":AC" & (i + 1).ToString(), Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)


            End Select

        Next

        '参考データ
        For Each bunsekihHyoRow As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow In CType(customInfo.BunsekiHyoData.C_ZaiKsBunsekihyo.Select("HyoKbn=3", "GyoRenban"), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())
            ' HyoKbn 3 rows carry amounts only: previous in Z and current in AA, at row GyoRenban.
            ' No ratios or styling are written, and zero amounts stay blank.
            If bunsekihHyoRow.ZenkiKingaku <> Nothing Then
                xls.Cell("Z" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.ZenkiKingaku
            End If
            If bunsekihHyoRow.TokiKingaku <> Nothing Then
                xls.Cell("AA" & bunsekihHyoRow.GyoRenban).Value = bunsekihHyoRow.TokiKingaku
            End If
        Next

    End Sub

    ''' <summary>貸借対照表明細ブロックを設定。</summary>
    Private Sub MakeBSPLSeizoMeisai(ByVal report As EngineBase, ByVal customInfo As ZaiKsBunsekihyoResultData, ByVal shoriKbn As String)
        ' Fills one of the three detail sheets chosen by the caller. shoriKbn picks the header
        ' text. The rows come again from BunsekiHyoMeisaiData through the TargetHyoKbn field, so
        ' the caller must set that field first. Rows are placed one after another from row 11, not
        ' by GyoRenban.
        Dim xls As ExcelCreator.XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        Dim engExcel = DirectCast(report, EngineExcel)
        ' Title area E1:I2, with a solid rule between rows 2 and 3 like the summary sheet's O1:V2.
        engExcel.ForeColorSetting("E1:I2", ColorHederTitle)
        engExcel.LineSetting("E2:I2", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)
        engExcel.LineSetting("E3:I3", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)

        ' The H5:N7 box holds the thresholds that the formulas below read from K6/K7 and M6/M7.
        ' Moving this box breaks those absolute references.
        engExcel.ForeColorSetting("H5:N5", ColorTitleFont)
        engExcel.ForeColorSetting("H6:J7", ColorTitleFont)
        engExcel.ForeColorSetting("B9:N10", ColorTitleFont)
        engExcel.BackColorSetting("H5:N5", ColorTitleAmikake)
        engExcel.BackColorSetting("H6:J7", ColorTitleAmikake)
        engExcel.BackColorSetting("B9:N10", ColorTitleAmikake)

        'DQ
        engExcel.LineSetting("H5:J5", Framework.Data.FwkConst.LinePosition.xlDiagonalDown, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H5:N7", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("J5:J7", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("K5:K7", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("L5:L7", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("M5:M7", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("H5:N5", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("H6:N6", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H6:N6", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("H7:N7", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        ' Heading rows 9–10 of the detail table; the body borders are drawn per row inside the
        ' loop.
        engExcel.LineSetting("B9:N10", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        '結合前BS
        engExcel.LineSetting("D9:D10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E9:E10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E9:E10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("F9:F10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        ' On the second heading row, hairlines split F/G, H/I, J/K and L/M under shared row-9
        ' headings.
        engExcel.LineSetting("F10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("G10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("G9:G10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H9:H10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("I10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("I9:I10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("J9:J10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("J10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("K10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("L10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("M10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("F9:N9", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("F10:N10", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)


        ' "0" shows a single as-of date in N4. "1" and "2" show the from/to period in N3 and N4.
        If shoriKbn = "0" Then
            xls.Cell("N4").Str = customInfo.ToDataStr.Replace(" （決算）", "") & " 現在"
        Else
            xls.Cell("N3").Str = "集計期間(自) " & customInfo.FromDateStr
            xls.Cell("N4").Str = "(至) " & customInfo.ToDataStr.Replace(" （決算）", "")
            If shoriKbn = "2" Then
                ' Only for the cost-report call with a medical account system: the sheet is
                ' renamed through xls.SheetName and its E1 title is replaced.
                If customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.Ikou OrElse _
                   customInfo.KamokuTaikeiID = ZaiFwConst.KamokuTaikei.IkouKaigyoui Then
                    xls.SheetName = "医業費用明細書"
                    xls.Cell("E1").Str = "二期比較医業費用明細書"
                End If
            End If
        End If

        'ＤＢ
        Dim bsplMeisai() As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow
        ' Same filter and sort as the emptiness test in OutputEdit. Sorting by HyoKbn first puts
        ' the HyoKbn 1 rows ahead of the HyoKbn 2 rows on the balance-sheet sheet.
        bsplMeisai = CType(customInfo.BunsekiHyoMeisaiData.C_ZaiKsBunsekihyo.Select(String.Format("HyoKbn in ({0})", TargetHyoKbn), "HyoKbn,GyoRenban"), CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow())

        '行数カウント（明細開始の行）
        Dim RowNo As Integer = 11
        ' RowNo starts at 11, the first row below the heading, and advances once per data row, so
        ' the Nth row lands on sheet row 10+N.
        For Each bunsekihHyoRow As CZaiKsBunsekihyoData.C_ZaiKsBunsekihyoRow In bsplMeisai
            ' NameKakkoL, HyojiName and NameKakkoR fill B, C and D.
            xls.Cell("B" & RowNo).Str = bunsekihHyoRow.NameKakkoL
            xls.Cell("C" & RowNo).Str = bunsekihHyoRow.HyojiName
            xls.Cell("C" & RowNo).Attr.PosHorz = 27
            xls.Cell("D" & RowNo).Str = bunsekihHyoRow.NameKakkoR
            ' A KamokuCode of exactly "****" is written with a leading apostrophe; every other
            ' code, empty included, is written unchanged.
            If bunsekihHyoRow.KamokuCode = "****" Then
                xls.Cell("E" & RowNo).Str = "'****"
            Else
                xls.Cell("E" & RowNo).Str = bunsekihHyoRow.KamokuCode
            End If
            ' Same rule as the summary sheet: a default (zero for a numeric column) amount leaves
            ' both cells blank, and the ratio is divided by 100.
            If bunsekihHyoRow.ZenkiKingaku <> Nothing Then
                xls.Cell("F" & RowNo).Value = bunsekihHyoRow.ZenkiKingaku
                xls.Cell("G" & RowNo).Value = bunsekihHyoRow.ZenkiKoseiHi / 100
            End If
            If bunsekihHyoRow.TokiKingaku <> Nothing Then
                xls.Cell("H" & RowNo).Value = bunsekihHyoRow.TokiKingaku
                xls.Cell("I" & RowNo).Value = bunsekihHyoRow.TokiKoseiHi / 100
            End If
            ' J is the current minus the previous amount, so F=100 and H=150 give 50. It stays
            ' blank when either amount cell is blank.
            xls.Cell("J" & RowNo).Value = "=IF(OR(H" & RowNo & "=""" & """, F" & RowNo & "=""" & """),""" & """,H" & RowNo & "-F" & RowNo & ")"
            ' K is the change rate (H−F)/ABS(F). F=100, H=150 gives 0.5, and F=−200, H=−100 also
            ' gives 0.5, since ABS keeps the sign tied to the direction of change. Both zero gives
            ' 0%. F=0 with H non-zero is a division error, which ISERROR turns into a blank.
            xls.Cell("K" & RowNo).Value = "=IF(OR(H" & RowNo & "=""" & """,F" & RowNo & "=""" & """),""" & """,IF(AND(H" & RowNo & "=0,F" & RowNo & "=0),0%,IF(ISERROR((H" & RowNo & "-F" & RowNo & ")/ABS(F" & RowNo & ")),""" & """,(H" & RowNo & "-F" & RowNo & ")/ABS(F" & RowNo & "))))"
            ' L shows ↑ when the rate reaches K6 and ↓ when it is at or below minus K7. With
            ' K6=0.1 and K7=0.1, a rate of −0.2 shows ↓ and 0.05 shows nothing. The $ keeps every
            ' row pointing at the threshold rows.
            xls.Cell("L" & RowNo).Value = "=IF(K" & RowNo & "=""" & """,""" & """,IF(K" & RowNo & ">=K$6,""↑"",IF(K" & RowNo & "<=K$7*-1,""↓"","""")))"
            xls.Cell("L" & RowNo).Attr.FontStyle = &H1
            ' M is the change in composition ratio, I−G, and is blank when either ratio is blank.
            ' N applies the same arrow test against M6 and M7.
            xls.Cell("M" & RowNo).Value = "=IF(OR(I" & RowNo & "=""" & """,G" & RowNo & "=""" & """),""" & """,I" & RowNo & "-G" & RowNo & ")"
            xls.Cell("N" & RowNo).Value = "=IF(M" & RowNo & "=""" & """,""" & """,IF(M" & RowNo & ">=M$6,""↑"",IF(M" & RowNo & "<=M$7*-1,""↓"","""")))"
            xls.Cell("N" & RowNo).Attr.FontStyle = &H1

            ' Per-row vertical borders rebuild the column dividers for each detail row. The
            ' frame-style left edge of column O closes the table on the right.
            engExcel.LineSetting("B" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
            engExcel.LineSetting("E" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
            engExcel.LineSetting("F" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
            engExcel.LineSetting("G" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
            engExcel.LineSetting("H" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
            engExcel.LineSetting("I" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
            engExcel.LineSetting("J" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
            engExcel.LineSetting("K" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
            engExcel.LineSetting("M" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
            engExcel.LineSetting("O" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

            ' The bottom border style comes from the row's KasenKbn and the fill from AmikakeKbn.
            ' Codes not handled here leave the template's formatting as it is.
            SetUnderLien(bunsekihHyoRow.KasenKbn, "B" & RowNo & ":N" & RowNo, engExcel)

            If bunsekihHyoRow.AmikakeKbn = "1" Then
                engExcel.BackColorSetting("B" & RowNo & ":N" & RowNo, ColorDetailAmikake1)
            ElseIf bunsekihHyoRow.AmikakeKbn = "2" Then
                engExcel.BackColorSetting("B" & RowNo & ":N" & RowNo, ColorDetailAmikake2)
            End If

            RowNo = RowNo + 1
        Next

    End Sub

    ''' <summary>キャッシュフロー計算書ブロックを設定。</summary>
    Private Sub MakeCFMeisai(ByVal report As EngineBase, ByVal customInfo As ZaiKsBunsekihyoResultData)
        ' Fills the cash-flow sheet from CFMeisaiData, a different typed table from the detail
        ' sheets. The layout is narrower: previous amount in E, current in F, then difference,
        ' rate and arrow in G–I. Rows are placed from row 11 in SortNumber order.
        Dim xls As ExcelCreator.XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        Dim engExcel = DirectCast(report, EngineExcel)
        ' The heading setup mirrors MakeBSPLSeizoMeisai, moved to columns B–I; the E5:I7 box holds
        ' the thresholds that the arrow formula reads.
        engExcel.ForeColorSetting("D1:F2", ColorHederTitle)
        engExcel.LineSetting("D2:F2", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)
        engExcel.LineSetting("D3:F3", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlContinuous, ColorBorder)

        engExcel.ForeColorSetting("E5:I5", ColorTitleFont)
        engExcel.ForeColorSetting("E6:G7", ColorTitleFont)
        engExcel.ForeColorSetting("B9:I10", ColorTitleFont)
        engExcel.BackColorSetting("E5:I5", ColorTitleAmikake)
        engExcel.BackColorSetting("E6:G7", ColorTitleAmikake)
        engExcel.BackColorSetting("B9:I10", ColorTitleAmikake)

        'DQ
        engExcel.LineSetting("E5:G5", Framework.Data.FwkConst.LinePosition.xlDiagonalDown, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E5:I7", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("G5:G7", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("H5:H7", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E5:I5", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E6:I6", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E6:I6", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E7:I7", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)

        engExcel.LineSetting("B9:I10", Framework.Data.FwkConst.xlBoxType.xlBoxBorder, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        '結合前BS
        engExcel.LineSetting("D9:D10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E9:E10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("E9:E10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("F9:F10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("F9:F10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("G9:G10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
        engExcel.LineSetting("G10", Framework.Data.FwkConst.LinePosition.xlRight, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("H10", Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
        engExcel.LineSetting("E9:I9", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("E10:I10", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)

        engExcel.LineSetting("B10:I10", Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        engExcel.LineSetting("B11:I11", Framework.Data.FwkConst.LinePosition.xlTop, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

        '集計期間	自	2014年04月01日　　至	2014年09月30日
        If customInfo.CFKeisanKikanFromStr IsNot Nothing Then xls.Cell("I3").Str = "計算期間(自) " & customInfo.CFKeisanKikanFromStr
        ' Each period label is written on its own. If its value is Nothing the cell keeps the
        ' template text, while an empty string still overwrites the cell with just the prefix.
        If customInfo.CFKeisanKikanToStr IsNot Nothing Then xls.Cell("I4").Str = "(至) " & customInfo.CFKeisanKikanToStr

        '行数カウント（明細開始の行）
        Dim RowNo As Integer = 11

        'ＤＢ
        Dim bsplMeisai() As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow
        ' An empty filter selects every row, and SortNumber fixes the order, so each row's sheet
        ' row is its index plus 11.
        bsplMeisai = CType(customInfo.CFMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai.Select("", "SortNumber"), CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow())

        For Each cashFlowMeisaiRow As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow In bsplMeisai
            xls.Cell("B" & RowNo).Str = cashFlowMeisaiRow.KamokuName1
            ' KamokuName2 is read only after IsKamokuName2Null, because a typed row's getter
            ' throws on a DBNull column. Blank names leave C empty.
            If cashFlowMeisaiRow.IsKamokuName2Null = False AndAlso cashFlowMeisaiRow.KamokuName2 <> "" Then
                xls.Cell("C" & RowNo).Str = cashFlowMeisaiRow.KamokuName2
            End If

            '前期
            If cashFlowMeisaiRow.ZenkiKingaku <> Nothing Then
                xls.Cell("E" & RowNo).Value = cashFlowMeisaiRow.ZenkiKingaku
            End If

            '当期
            If cashFlowMeisaiRow.TokiKingaku <> Nothing Then
                xls.Cell("F" & RowNo).Value = cashFlowMeisaiRow.TokiKingaku
            End If

            ' The column roles are reversed from the detail sheets: E is previous and F is
            ' current, so G = F−E. For example, E=300, F=250 gives −50, and H = (F−E)/ABS(E) gives
            ' about −0.167.
            xls.Cell("G" & RowNo).Value = "=IF(OR(E" & RowNo & "=""" & """,F" & RowNo & "=""" & """),""" & """,F" & RowNo & "-E" & RowNo & ")"
            xls.Cell("H" & RowNo).Value = "=IF(OR(E" & RowNo & "=""" & """,F" & RowNo & "=""" & """),""" & """,IF(AND(E" & RowNo & "=0,F" & RowNo & "=0),0%,IF(ISERROR((F" & RowNo & "-E" & RowNo & ")/ABS(E" & RowNo & ")),""" & """,(F" & RowNo & "-E" & RowNo & ")/ABS(E" & RowNo & "))))"
            ' On this sheet the thresholds are in H6 and H7, the same rows as K6/K7 on the
            ' detail sheets. These references must follow the header block if it moves.
            xls.Cell("I" & RowNo).Value = "=IF(H" & RowNo & "=""" & """,""" & """,IF(H" & RowNo & ">=H$6,""↑"",IF(H" & RowNo & "<=H$7*-1,""↓"","""")))"

            ' Per-row dividers, ending with the frame-style left edge of column J that closes the
            ' table on the right.
            engExcel.LineSetting("B" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
            engExcel.LineSetting("E" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder) '区切
            engExcel.LineSetting("F" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
            engExcel.LineSetting("G" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
            engExcel.LineSetting("H" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
            engExcel.LineSetting("J" & RowNo, Framework.Data.FwkConst.LinePosition.xlLeft, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)

            '下線とか
            SetUnderLien(cashFlowMeisaiRow.KasenKbn, "B" & RowNo & ":I" & RowNo, engExcel)

            ' The fill uses the same AmikakeKbn codes as the detail sheets; any other value keeps
            ' the template fill.
            If cashFlowMeisaiRow.AmikakeKbn = "1" Then
                engExcel.BackColorSetting("B" & RowNo & ":I" & RowNo, ColorDetailAmikake1)
            ElseIf cashFlowMeisaiRow.AmikakeKbn = "2" Then
                engExcel.BackColorSetting("B" & RowNo & ":I" & RowNo, ColorDetailAmikake2)
            End If
            RowNo = RowNo + 1
        Next
    End Sub

    ''' <summary>ワークブロックを設定。</summary>
    Private Sub MakeWork(ByVal report As EngineBase, ByVal customInfo As ZaiKsBunsekihyoResultData, ByVal bsOutputKbn As Integer, ByVal plOutputKbn As Integer, ByVal genkaOutputKbn As Integer, ByVal cfOutputKbn As Integer)
        ' Writes the account system and the four presence flags as strings into fixed cells B20
        ' and B22–B25; B21 is not touched. Each flag is 1 when its sheet was filled and 0 when its
        ' data was empty.
        Dim xls As ExcelCreator.XlsCreator = DirectCast(report, EngineExcel).xlsCreator

        '勘定体系
        xls.Cell("B20").Str = customInfo.KamokuTaikeiID.ToString
        ' Same order as OutputEdit's flags: balance sheet, income statement, cost report, cash
        ' flow.
        xls.Cell("B22").Str = bsOutputKbn.ToString()
        xls.Cell("B23").Str = plOutputKbn.ToString()
        xls.Cell("B24").Str = genkaOutputKbn.ToString()
        xls.Cell("B25").Str = cfOutputKbn.ToString()
    End Sub

    ''' <summary>下線色設定。</summary>
    Private Sub SetUnderLien(ByVal kasenKbn As String, ByVal CellPos As String, ByVal engExcel As EngineExcel)
        ' Draws the bottom edge of the given range: KasenKbn "0" gives a hairline, "1" a dotted
        ' line and "2" the frame style. Any other code, including empty, Nothing or padded text
        ' such as " 1", matches no case and draws nothing.
        Select Case kasenKbn
            Case "0"
                engExcel.LineSetting(CellPos, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlHairline, ColorBorder)
            Case "1"
                engExcel.LineSetting(CellPos, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlDot, ColorBorder)
            Case "2"
                engExcel.LineSetting(CellPos, Framework.Data.FwkConst.LinePosition.xlBottom, Framework.Data.FwkConst.xlLineStyle.xlColor_, ColorBorder)
        End Select
    End Sub

End Class
