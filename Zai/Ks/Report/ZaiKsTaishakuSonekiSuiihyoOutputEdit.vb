' Fills an Excel report template with monthly balance-sheet and profit-and-loss trends,
' five-period 12-month moving averages, a warning-value sheet and work sheets. OutputEdit loads
' the category colors into the fields, opens the form and passes the result data to SheetSetData.
' SheetSetData selects each template sheet by a name built from the account-system label, writes
' values through Pos coordinates and calls the styling helpers. The return value of SetHeaderData
' sets the first month that gets a value on every sheet. The color fields must be set before any
' helper runs, because every border and fill reads them.
Option Strict On
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Data.FwkConst
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

''' <summary>
''' 在庫貸借損益推移表出力クラス
''' </summary>
''' <remarks>在庫貸借損益推移表出力クラス</remarks>
Public Class ZaiKsTaishakuSonekiSuiihyoOutputEdit
    Inherits ZaiFwEditBase

#Region "メンバー変数"

    '表題
    Private ColorHederTitle As Integer
    ''' <summary>
    ''' Color for header-row backgrounds, set from code "b3" in OutputEdit.
    ''' </summary>
    Private ColorTitleAmikake As Integer
    ''' <summary>
    ''' Set from code "c3" in OutputEdit but not read by any method in this class.
    ''' </summary>
    Private ColorTitleFont As Integer

    '詳細項目色
    Private ColorDetailAmikake1 As Integer
    ''' <summary>
    ''' Fill for detail rows of type 21, set from code "b2". ColorDetailAmikake1 ("b1") covers the
    ''' other shaded detail rows.
    ''' </summary>
    Private ColorDetailAmikake2 As Integer

    '罫線
    Private ColorBorder As Integer

    ''' <summary>
    ''' Labels indexed by KamokuTaikeiID. They become part of each template sheet name, so an ID
    ''' outside 0 to 4 throws when SheetSetData indexes this array.
    ''' </summary>
    Private KamokuTaikeiName As String()

#End Region

#Region "コンストラクタ"


    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks>コンストラクタ</remarks>         
    Public Sub New()
        ' The order of these five labels must match the KamokuTaikeiID values, because the ID is
        ' used directly as the array index.
        KamokuTaikeiName = New String() {"一般法人", "一般個人", "医業法人", "医業個人", "建設法人"}
    End Sub

#End Region

#Region "メソッド"

    ''' <summary>
    ''' 出力
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Typed result data taken from info.Customize. It is cleared in Finally once the sheets
        ' are written.
        Dim customInfo As Data.ZaiKsTaishakuSonekiSuiihyoResultData
        Dim formOpened As Boolean = False
        ' Colors are read and stored before the form opens, so every SetXxxColor helper called
        ' later sees the values for the KEISAN category.
        Try
            '色設定----------------------
            '色取得
            Dim catColors As ZaiCategoryColorData() = GetCategoryColorList(GetCategoryColor(ZaiFwConst.Category.KEISAN))
            '出力時の色設定を行う
            ColorSetting(report, info, ZaiFwConst.Category.KEISAN)

            '表題
            ColorHederTitle = GetExColor(catColors, "c1")
            ' Both the title fill and the header row fill use "b3". ColorHederTitle ("c1") is used
            ' as the font color on those same ranges.
            ColorTitleAmikake = GetExColor(catColors, "b3")
            ColorTitleFont = GetExColor(catColors, "c3")

            '詳細項目色
            ColorDetailAmikake1 = GetExColor(catColors, "b1")
            ' Only detail rows of type 21 use this second fill.
            ColorDetailAmikake2 = GetExColor(catColors, "b2")
            '罫線
            ColorBorder = GetExColor(catColors, "c1")
            '-----------------------------------------
            formOpened = True
            ' The flag is raised just before this call. The Finally block therefore closes the
            ' form whenever opening was attempted, but not when the color setup above threw first.
            report.FormOpen("ZaiKsTaishakuSonekiSuiihyoOutputEdit", True)
            ' The cast throws if Customize holds another type, and the Finally still closes the
            ' form.
            customInfo = DirectCast(info.Customize, Data.ZaiKsTaishakuSonekiSuiihyoResultData)
            SheetSetData(report, customInfo)
        Finally
            If formOpened Then
                ' FormClose runs on success and on failure, once SheetSetData has been reached.
                report.FormClose()
            End If
            customInfo = Nothing
        End Try
    End Sub

    Private Sub SheetSetData(ByVal report As EngineBase, ByVal customInfo As Data.ZaiKsTaishakuSonekiSuiihyoResultData)
        ' SheetSetData needs the Excel engine: the report must be an EngineExcel or this cast
        ' throws before anything is written.
        Dim xls As ExcelCreator.XlsCreator = DirectCast(report, Framework.Report.Engine.EngineExcel).xlsCreator
        Dim engExcel As Framework.Report.Engine.EngineExcel = DirectCast(report, Framework.Report.Engine.EngineExcel)

        ' The account-system label is used to find the template sheet of each group, e.g.
        ' KamokuTaikeiID 2 selects the sheets suffixed "(医業法人)".
        Dim kamokuTaikei As String = KamokuTaikeiName(customInfo.zaiBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID)
        ' The trailing comma in this Excel format shows amounts in thousands. For example, 1234567
        ' displays as 1,235 and -1234567 as -1,235.
        Dim printStyle As String = "#,##0,;-#,##0,"
        If (customInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn = "1") Then
            ' When ShosaiFugoKbn is "1", negatives use a △ prefix instead, so -1234567 shows as
            ' △1,235.
            printStyle = "#,##0,;""△""#,##0,"
        End If

        ' Months before minIdx and after maxIdx get only the number format, not a value. Tsukisu
        ' 13 is capped at 12, so the thirteenth column never receives a value.
        Dim minIdx As Integer = 1
        Dim maxIdx As Integer = If(customInfo.Tsukisu = 13, 12, customInfo.Tsukisu)

        '貸借推移表の作成
        report.Sheet("貸借推移表(" & kamokuTaikei & ")")
        ' On this sheet the last month column is Q, which is month 12 at zero-based column 16.
        SetTitleColor(engExcel, "Q", "J1:L1")
        ' minIdx is 1 plus the number of leading empty header labels. For example, headers "", "",
        ' then a month label give minIdx 3, so months 1 and 2 stay blank on every sheet.
        minIdx = SetHeaderData(xls, customInfo.HeaderYMData)
        ' Pos takes zero-based column and row here. Pos(i + 4, startRow - 1) therefore addresses
        ' the same sheet row as Cell("B" & startRow), with month 1 in column F.
        xls.Cell("P4").Value = String.Format("{0}  {1}", customInfo.TitleNendoInfo.Genzai, customInfo.TitleNendoInfo.KonkiTsukime)
        Dim startRow As Integer
        '当期貸借
        startRow = 6
        ' Each data row takes one sheet row, starting at row 6. Styling is applied first, so the
        ' value cells below keep their borders and fills.
        For Each r As Data.CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow In customInfo.TokiTaishakuData.C_ZaiTaishakuSonekiSuiihyo.Rows
            SetMeisaiColor(engExcel, startRow, r.RowType, "Q")
            ' Rows with KamokuKbn 9 get no name or values, only the number format across the 12
            ' month cells. They still take up a sheet row.
            If r.KamokuKbn = 9 Then
                For i As Integer = 1 To 12
                    xls.Pos(i + 4, startRow - 1).Attr.Format = printStyle
                Next
            Else
                xls.Cell("B" & startRow).Value = r.HyojiName
                ' Only rows with KamokuKbn 0 show the account code in column E.
                If r.KamokuKbn = 0 Then xls.Cell("E" & startRow).Value = r.KamokuCode
                For i As Integer = 1 To 12
                    ' Example: with minIdx 3 and maxIdx 8, Kingaku3 to Kingaku8 are written to
                    ' columns H to M, and the other months are left empty.
                    If i >= minIdx AndAlso i <= maxIdx Then xls.Pos(i + 4, startRow - 1).Value = r.Item("Kingaku" & i)
                    xls.Pos(i + 4, startRow - 1).Attr.Format = printStyle
                Next
            End If
            startRow += 1
        Next
        ' The sheet is renamed after filling. The long name is used only to select this sheet
        ' above.
        xls.SheetName = "貸借推移表"
        '損益推移
        report.Sheet("損益推移表(" & kamokuTaikei & ")")
        ' The P&L sheet has 13 month columns, so its header and detail styling extend to column R.
        SetTitleColor(engExcel, "R", "J1:L1")
        ' The return value is ignored. minIdx from the balance-sheet header also limits the P&L
        ' values.
        SetHeaderData(xls, customInfo.HeaderYMData)
        'titlecontol
        xls.Cell("P3").Value = String.Format("自 {0}  {1}", customInfo.TitleNendoInfo.JigyoDataFrom, customInfo.TitleNendoInfo.TsukiBun)
        xls.Cell("P4").Value = String.Format("至 {0}  {1}", customInfo.TitleNendoInfo.JigyoDataTo, customInfo.TitleNendoInfo.KonkiTsukime)
        '当期損益
        startRow = 6
        For Each r As Data.CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow In customInfo.TokiSonekiData.C_ZaiTaishakuSonekiSuiihyo.Rows
            SetMeisaiColor(engExcel, startRow, r.RowType, "R")
            If r.KamokuKbn = 9 Then
                ' Column 13 (R) is formatted here like the other months.
                For i As Integer = 1 To 13
                    xls.Pos(i + 4, startRow - 1).Attr.Format = printStyle
                Next
                ' Together with the increment after End If, a KamokuKbn 9 row advances two sheet
                ' rows on the P&L sheet, compared with one on the balance-sheet sheet.
                startRow += 1
            Else
                xls.Cell("B" & startRow).Value = r.HyojiName
                If r.KamokuKbn = 0 Then xls.Cell("E" & startRow).Value = r.KamokuCode
                For i As Integer = 1 To 13
                    ' Because maxIdx is at most 12, Kingaku13 is never written and column R only
                    ' carries the format.
                    If i >= minIdx AndAlso i <= maxIdx Then xls.Pos(i + 4, startRow - 1).Value = r.Item("Kingaku" & i)
                    xls.Pos(i + 4, startRow - 1).Attr.Format = printStyle
                Next
            End If
            startRow += 1
        Next
        xls.SheetName = "損益推移表"
        '貸借推移3
        report.Sheet("貸借推移表(12ヶ月移動平均５年推移)")
        SetTitleColor(engExcel, "P", "I1:K1")
        ' Styles three blocks of six rows starting at rows 6, 12 and 18 across A to P. These match
        ' rows with OutKbn 1 to 3 below.
        SetAverageMeisaiColor(engExcel, "P")
        xls.Cell("A4").Value = String.Format("{0}  {1} 様", UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.Name)
        xls.Cell("E5").Value = customInfo.TokiFastTsukiDate
        'titlecontol
        xls.Cell("O4").Value = String.Format("{0}  {1}", customInfo.TitleNendoInfo.Genzai, customInfo.TitleNendoInfo.KonkiTsukime)
        ' Each row with OutKbn n goes to the block starting at sheet row 6n. Its name goes in
        ' column B of that header row. Rows with OutKbn 0 are skipped here and written to the
        ' moving-average work sheet instead.
        For Each r As Data.CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow In customInfo.AverageTaishakuData.C_ZaiTaishakuSonekiSuiihyoGokiAve.Rows
            If r.OutKbn = 0 Then Continue For
            xls.Pos(1, r.OutKbn * 6 - 1).Value = r.HyojiName
            For i As Integer = 1 To 12
                ' KiKbn 1 is limited to the minIdx to maxIdx months like the trend sheets. Other
                ' periods always write all 12 months.
                If r.KiKbn <> 1 OrElse (r.KiKbn = 1 AndAlso i >= minIdx AndAlso i <= maxIdx) Then
                    ' The sheet row is 6n + 6 - KiKbn. For example, OutKbn 1 with KiKbn 5 lands on
                    ' row 7 and with KiKbn 1 on row 11, so older periods sit above the current
                    ' one. Month 1 goes in column E.
                    xls.Pos(i + 3, r.OutKbn * 6 + (6 - r.KiKbn) - 1).Value = r.Item("Kingaku" & i)
                End If
                xls.Pos(i + 3, r.OutKbn * 6 + (6 - r.KiKbn) - 1).Attr.Format = printStyle
            Next
        Next
        '損益推移3
        report.Sheet("損益推移表(12ヶ月移動平均５年推移)")
        ' The P&L average sheet has 13 month columns, ending at Q instead of P.
        SetTitleColor(engExcel, "Q", "J1:L1")
        SetAverageMeisaiColor(engExcel, "Q")
        xls.Cell("A4").Value = String.Format("{0}  {1} 様", UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.Name)
        xls.Cell("E5").Value = customInfo.TokiFastTsukiDate
        'titlecontol
        xls.Cell("O3").Value = String.Format("自 {0}  {1}", customInfo.TitleNendoInfo.JigyoDataFrom, customInfo.TitleNendoInfo.TsukiBun)
        xls.Cell("O4").Value = String.Format("至 {0}  {1}", customInfo.TitleNendoInfo.JigyoDataTo, customInfo.TitleNendoInfo.KonkiTsukime)

        For Each r As Data.CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow In customInfo.AverageSonekiData.C_ZaiTaishakuSonekiSuiihyoGokiAve.Rows
            If r.OutKbn = 0 Then Continue For
            ' Rows with OutKbn 1 get no name written in column B. The template keeps whatever that
            ' cell already holds.
            If r.OutKbn <> 1 Then xls.Pos(1, r.OutKbn * 6 - 1).Value = r.HyojiName
            For i As Integer = 1 To 13
                ' Month 13 never receives a value but is still formatted below.
                If i >= 13 Then
                    '1ｶ月平均No13は行わない
                    '今の所、特定の条件下のみ、一緒なので変数定義はせず。
                ElseIf r.KiKbn <> 1 OrElse (r.KiKbn = 1 AndAlso i >= minIdx AndAlso i <= maxIdx) Then
                    xls.Pos(i + 3, r.OutKbn * 6 + (6 - r.KiKbn) - 1).Value = r.Item("Kingaku" & i)
                End If
                xls.Pos(i + 3, r.OutKbn * 6 + (6 - r.KiKbn) - 1).Attr.Format = printStyle
            Next
        Next

        'ワークシートの作成------------------------------------------------------------------------
        '警告値設定の作成
        report.Sheet("警告値設定(" & kamokuTaikei & ")")
        ' Frames the two-row heading B2:D3 with a thin divider under row 2 and before columns C
        ' and D.
        engExcel.LineSetting("B2:D3", xlBoxType.xlBox, xlLineStyle.xlContinuous, ColorBorder)
        engExcel.LineSetting("B2:D2", xlBoxType.xlBottom, xlLineStyle.xlThin, ColorBorder)
        engExcel.LineSetting("C2:D2", LinePosition.xlLeft, xlLineStyle.xlThin, ColorBorder)
        engExcel.BackColorSetting("B2:D3", ColorTitleAmikake)
        engExcel.ForeColorSetting("B2:D3", ColorHederTitle)

        ' Balance-sheet rows start at row 4, in the same order as the trend sheet.
        startRow = 4
        For Each row As Data.CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow In customInfo.TokiTaishakuData.C_ZaiTaishakuSonekiSuiihyo.Rows
            SetWarrningMeisaiColor(engExcel, startRow, row.RowType)
            ' A KamokuKbn 9 row does not advance. The next row's styling lands on the same sheet
            ' row, so this sheet has no gap rows.
            startRow += If(row.KamokuKbn = 9, 0, 1)
        Next
        ' After the balance rows comes one heading-styled row, then the P&L rows start directly
        ' below it.
        engExcel.LineSetting(String.Format("B{0}:D{0}", startRow), xlBoxType.xlBox, xlLineStyle.xlContinuous, ColorBorder)
        engExcel.BackColorSetting(String.Format("B{0}:D{0}", startRow), ColorTitleAmikake)
        engExcel.ForeColorSetting(String.Format("B{0}:D{0}", startRow), ColorHederTitle)
        startRow += 1

        For Each row As Data.CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow In customInfo.TokiSonekiData.C_ZaiTaishakuSonekiSuiihyo.Rows
            SetWarrningMeisaiColor(engExcel, startRow, row.RowType)
            startRow += If(row.KamokuKbn = 9, 0, 1)
        Next
        xls.SheetName = "警告値設定"

        'work
        report.Sheet("work(" & kamokuTaikei & ")")

        '当期前月貸借
        startRow = 4
        For Each row As Data.CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow In customInfo.ZenkiTaishakuData.C_ZaiTaishakuSonekiSuiihyo.Rows
            For i As Integer = 1 To 12
                ' Month 1 goes to zero-based column 4, which is column E.
                xls.Pos(i + 3, startRow - 1).Value = row.Item("Kingaku" & i)
            Next
            startRow += 1
        Next

        '今期前年月損益
        startRow = 59
        For Each row As Data.CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow In customInfo.ZenkiSonekiData.C_ZaiTaishakuSonekiSuiihyo.Rows
            For i As Integer = 1 To 12
                xls.Pos(i + 3, startRow - 1).Value = row.Item("Kingaku" & i)
            Next
            startRow += 1
        Next

        '月次予算
        startRow = 155
        For Each row As Data.CZaiTaishakuSonekiSuiihyoData.C_ZaiTaishakuSonekiSuiihyoRow In customInfo.YosanData.C_ZaiTaishakuSonekiSuiihyo.Rows
            For i As Integer = 1 To 12
                xls.Pos(i + 3, startRow - 1).Value = row.Item("Kingaku" & i)
            Next
            startRow += 1
        Next

        'work移動平均
        report.Sheet("work(移動平均)")
        ' Puts the account-system label and the creation date string in O3 and O4 of the
        ' moving-average work sheet.
        xls.Cell("O3").Value = kamokuTaikei
        xls.Cell("O4").Value = customInfo.CreateDateStr

        ' Only rows with OutKbn 0 are taken, sorted by No. Each goes to sheet row No + 69, and the
        ' row with No 1 gets values but no name.
        For Each row As Data.CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow In customInfo.AverageSonekiData.C_ZaiTaishakuSonekiSuiihyoGokiAve.Select("OutKbn=0", "No ASC")
            If row.No <> 1 Then xls.Pos(2, row.No + 69 - 1).Value = row.HyojiName

            For i As Integer = 1 To 12
                If row.KiKbn <> 1 OrElse (row.KiKbn = 1 AndAlso i >= minIdx AndAlso i <= maxIdx) Then
                    ' The five periods sit side by side in 12-column blocks. KiKbn 5 starts at
                    ' zero-based column 3 (D) and KiKbn 1 at column 51. For example, KiKbn 2,
                    ' month 1 gives 48 + 1 - 10 = 39.
                    xls.Pos((6 - row.KiKbn) * 12 + i - 10, row.No + 69 - 1).Value = row.Item("Kingaku" & i)
                End If
            Next
        Next

        '月次予算
        For Each row As Data.CZaiTaishakuSonekiSuiihyoGokiAveData.C_ZaiTaishakuSonekiSuiihyoGokiAveRow In customInfo.AverageYosanData.C_ZaiTaishakuSonekiSuiihyoGokiAve.Rows
            For i As Integer = 1 To 12
                ' Month 1 goes to column D. Rows are No + 154 for No 1 and 2, then one row lower
                ' from No 3 on, e.g. No 2 goes to row 156 and No 3 to row 158.
                xls.Pos(i + 2, row.No + If(row.No < 3, 0, 1) + 154 - 1).Value = row.Item("Kingaku" & i)
            Next
        Next

    End Sub

    ''' <summary>
    ''' Writes the client line in A4 and the header labels from F5 rightward. It returns 1 plus the
    ''' count of empty labels before the first non-empty one. An empty array returns 1, and twelve
    ''' empty labels return 13.
    ''' </summary>
    Private Function SetHeaderData(ByVal xls As ExcelCreator.XlsCreator, ByVal headerData As String()) As Integer

        xls.Cell("A4").Value = String.Format("{0}  {1} 様", UserContext.Komonsaki.KomonsakiID, UserContext.Komonsaki.Name)
        Dim ret As Integer = 1
        Dim bl As Boolean = True
        For i As Integer = 0 To headerData.Length - 1
            xls.Pos(5 + i, 4).Value = headerData(i)
            ' bl turns False at the first non-empty label. Empty labels after that point do not
            ' add to the count.
            If headerData(i) = String.Empty AndAlso bl Then
                ret += 1
            Else
                bl = False
            End If
        Next

        Return ret
    End Function

    ''' <summary>
    ''' lastCell is the final month column of the sheet, and titelCell is the title range, which
    ''' gets the header font color and a dash-dot underline.
    ''' </summary>
    Private Sub SetTitleColor(ByVal engExcel As EngineExcel, ByVal lastCell As String, ByVal titelCell As String)

        engExcel.ForeColorSetting(titelCell, ColorHederTitle)
        engExcel.LineSetting(titelCell, LinePosition.xlBottom, xlLineStyle.xlDAshDOt, ColorBorder)

        '見出し
        engExcel.LineSetting(String.Format("A5:{0}5", lastCell), xlBoxType.xlBox, xlLineStyle.xlContinuous, ColorBorder)
        ' Header row 5 is boxed from A to lastCell, with thin dividers before each column from E
        ' on.
        engExcel.LineSetting(String.Format("E5:{0}5", lastCell), LinePosition.xlLeft, xlLineStyle.xlThin, ColorBorder)
        engExcel.BackColorSetting(String.Format("A5:{0}5", lastCell), ColorTitleAmikake)
        engExcel.ForeColorSetting(String.Format("A5:{0}5", lastCell), ColorHederTitle)

    End Sub

    ''' <summary>
    ''' Draws the outer left and right edges of one detail row and the thin month dividers. Then it
    ''' adds borders and fills by rowType, and types not listed get only these edges.
    ''' </summary>
    Private Sub SetMeisaiColor(ByVal engExcel As EngineExcel, ByVal row As Integer, ByVal rowType As Integer, ByVal lastCell As String)
        '線と色の指定
        engExcel.LineSetting(String.Format("A{0}", row), LinePosition.xlLeft, xlLineStyle.xlContinuous, ColorBorder)
        engExcel.LineSetting(String.Format("{1}{0}", row, lastCell), LinePosition.xlRight, xlLineStyle.xlContinuous, ColorBorder)
        engExcel.LineSetting(String.Format("E{0}:{1}{0}", row, lastCell), LinePosition.xlLeft, xlLineStyle.xlThin, ColorBorder)

        Select Case rowType
            Case 0
                engExcel.LineSetting(String.Format("B{0}:C{0}", row), LinePosition.xlLeft, xlLineStyle.xlThin, ColorBorder)
                engExcel.BackColorSetting(String.Format("A{0}", row), ColorDetailAmikake1)
                ' Type 0 shades only column A and double-underlines B to the last column.
                engExcel.LineSetting(String.Format("B{0}:{1}{0}", row, lastCell), LinePosition.xlBottom, xlLineStyle.xlDouble, ColorBorder)
            Case 10, 11, 12, 13
                engExcel.BackColorSetting(String.Format("A{0}:{1}{0}", row, lastCell), ColorDetailAmikake1)
                ' Type 12 is lined above and below across the full width. Types 10, 11 and 13 are
                ' underlined from B, and 11 also gets a top line from A.
                If rowType = 12 Then
                    engExcel.LineSetting(String.Format("A{0}:{1}{0}", row, lastCell), LinePosition.xlTop, xlLineStyle.xlThin, ColorBorder)
                    engExcel.LineSetting(String.Format("A{0}:{1}{0}", row, lastCell), LinePosition.xlBottom, xlLineStyle.xlThin, ColorBorder)
                Else
                    engExcel.LineSetting(String.Format("B{0}:{1}{0}", row, lastCell), LinePosition.xlBottom, xlLineStyle.xlThin, ColorBorder)
                    If rowType = 11 Then
                        engExcel.LineSetting(String.Format("A{0}:{1}{0}", row, lastCell), LinePosition.xlTop, xlLineStyle.xlThin, ColorBorder)
                    ElseIf rowType = 13 Then
                        engExcel.LineSetting(String.Format("B{0}:C{0}", row), LinePosition.xlLeft, xlLineStyle.xlThin, ColorBorder)
                    End If
                End If
            Case 20, 21
                engExcel.LineSetting(String.Format("A{0}:{1}{0}", row, lastCell), LinePosition.xlTop, xlLineStyle.xlContinuous, ColorBorder)
                engExcel.LineSetting(String.Format("A{0}:{1}{0}", row, lastCell), LinePosition.xlBottom, xlLineStyle.xlThin, ColorBorder)
                ' Types 20 and 21 share the borders and differ only in fill: type 20 uses the
                ' first detail fill and type 21 the second.
                If rowType = 20 Then
                    engExcel.BackColorSetting(String.Format("A{0}:{1}{0}", row, lastCell), ColorDetailAmikake1)
                Else
                    engExcel.BackColorSetting(String.Format("A{0}:{1}{0}", row, lastCell), ColorDetailAmikake2)
                End If
            Case 90
                engExcel.LineSetting(String.Format("A{0}:{1}{0}", row, lastCell), LinePosition.xlBottom, xlLineStyle.xlContinuous, ColorBorder)
            Case 91
                engExcel.LineSetting(String.Format("A{0}:{1}{0}", row, lastCell), LinePosition.xlTop, xlLineStyle.xlThin, ColorBorder)
                ' Type 91 also frames the next sheet row (bottom, outer edges and month dividers),
                ' so that row is outlined whatever record is written there.
                engExcel.LineSetting(String.Format("A{0}:{1}{0}", row + 1, lastCell), LinePosition.xlBottom, xlLineStyle.xlContinuous, ColorBorder)
                engExcel.LineSetting(String.Format("E{0}:{1}{0}", row + 1, lastCell), LinePosition.xlLeft, xlLineStyle.xlThin, ColorBorder)
                engExcel.LineSetting(String.Format("A{0}", row + 1), LinePosition.xlLeft, xlLineStyle.xlContinuous, ColorBorder)
                engExcel.LineSetting(String.Format("{1}{0}", row + 1, lastCell), LinePosition.xlRight, xlLineStyle.xlContinuous, ColorBorder)
        End Select
    End Sub

    ''' <summary>
    ''' Works like SetMeisaiColor but only over columns B to D of the warning-value sheet.
    ''' </summary>
    Private Sub SetWarrningMeisaiColor(ByVal engExcel As EngineExcel, ByVal row As Integer, ByVal rowType As Integer)

        '線と色の指定
        If rowType < 90 Then
            ' Types 90 and above get no side edges on their own row.
            engExcel.LineSetting(String.Format("B{0}", row), LinePosition.xlLeft, xlLineStyle.xlContinuous, ColorBorder)
            engExcel.LineSetting(String.Format("D{0}", row), LinePosition.xlRight, xlLineStyle.xlContinuous, ColorBorder)
            engExcel.LineSetting(String.Format("C{0}:D{0}", row), LinePosition.xlLeft, xlLineStyle.xlThin, ColorBorder)
        End If

        Select Case rowType
            Case 0
                engExcel.LineSetting(String.Format("B{0}:D{0}", row), LinePosition.xlBottom, xlLineStyle.xlDouble, ColorBorder)

            Case 10, 11, 12, 13
                engExcel.BackColorSetting(String.Format("B{0}:D{0}", row), ColorDetailAmikake1)
                engExcel.LineSetting(String.Format("B{0}:D{0}", row), LinePosition.xlBottom, xlLineStyle.xlThin, ColorBorder)
                If rowType = 11 OrElse rowType = 12 Then
                    engExcel.LineSetting(String.Format("B{0}:D{0}", row), LinePosition.xlTop, xlLineStyle.xlThin, ColorBorder)
                End If
            Case 20, 21
                engExcel.LineSetting(String.Format("B{0}:D{0}", row), LinePosition.xlTop, xlLineStyle.xlContinuous, ColorBorder)
                engExcel.LineSetting(String.Format("B{0}:D{0}", row), LinePosition.xlBottom, xlLineStyle.xlThin, ColorBorder)
                If rowType = 20 Then
                    engExcel.BackColorSetting(String.Format("B{0}:D{0}", row), ColorDetailAmikake1)
                Else
                    engExcel.BackColorSetting(String.Format("B{0}:D{0}", row), ColorDetailAmikake2)
                End If
            Case 90, 91
                ' Types 90 and 91 close the previous row with a bottom line. Because KamokuKbn 9
                ' rows do not advance the row counter, this line can sit directly above styling
                ' that the next record then applies to the same row.
                engExcel.LineSetting(String.Format("B{0}:D{0}", row - 1), LinePosition.xlBottom, xlLineStyle.xlContinuous, ColorBorder)
        End Select

    End Sub
    ''' <summary>
    ''' For blocks i = 1 to 3, shades the header row 6i and column A of rows 6i+1 to 6i+5. It
    ''' double-underlines the detail rows, adds month dividers from E and boxes the block. For
    ''' example, i = 2 covers A12 to lastCell17.
    ''' </summary>
    Private Sub SetAverageMeisaiColor(ByVal engExcel As EngineExcel, ByVal lastCell As String)

        For i As Integer = 1 To 3
            engExcel.BackColorSetting(String.Format("A{0}:{1}{0}", i * 6, lastCell), ColorDetailAmikake1)
            engExcel.LineSetting(String.Format("B{0}:{1}{0}", i * 6 + 1, lastCell), LinePosition.xlTop, xlLineStyle.xlThin, ColorBorder)
            engExcel.LineSetting(String.Format("B{0}:B{1}", i * 6 + 1, i * 6 + 5), LinePosition.xlLeft, xlLineStyle.xlThin, ColorBorder)
            engExcel.BackColorSetting(String.Format("A{0}:A{1}", i * 6 + 1, i * 6 + 5), ColorDetailAmikake1)
            engExcel.LineSetting(String.Format("B{0}:{2}{1}", i * 6 + 1, i * 6 + 5, lastCell), LinePosition.xlBottom, xlLineStyle.xlDouble, ColorBorder)
            engExcel.LineSetting(String.Format("E{0}:{2}{1}", i * 6 + 1, i * 6 + 5, lastCell), LinePosition.xlLeft, xlLineStyle.xlThin, ColorBorder)
            engExcel.LineSetting(String.Format("A{0}:{2}{1}", i * 6, i * 6 + 5, lastCell), xlBoxType.xlBox, xlLineStyle.xlContinuous, ColorBorder)

        Next
    End Sub

#End Region

End Class
