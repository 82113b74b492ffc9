' Builds the Excel sheet of a three-period comparative cash flow statement through the report
' engine. OutputEdit loads a category color list into the shared _ColorList field, opens the form,
' fills the header through SetHeader, then fills the detail rows through SetKamoku, and closes the
' form in Finally. Both helpers read their colors from _ColorList, so it must be filled before
' either is called. SetHeader writes the client name, calculation period, unit and three
' fiscal-year captions, then draws the header borders. SetKamoku writes one sheet row per detail
' record from row 7 down, with optional shading and an optional note row at the end.
Imports ExcelCreator
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Cf.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports System.Text

''' <summary>
''' 設計書ID:ZaiCf3kiHikakuCFKeisanshoOutputEditコントロールクラス
''' </summary>
''' <remarks></remarks>
<Jalnorex.Ixvorio.Framework.Library.Attribute.ClassVersion("1.3.0")>
Public Class ZaiCf3kiHikakuCFKeisanshoOutputEdit_exl
    Inherits ZaiFwEditBase

#Region "定数"
    ''' <summary>フォーム</summary>
    ''' <remarks></remarks>
    Private Const Form As String = "ZaiCf3kiHikakuCFKeisanshoOutputEdit"

    ''' <summary>自</summary>
    ''' <remarks></remarks>
    Private Const Ji As String = "自 "

    ''' <summary>至</summary>
    ''' <remarks></remarks>
    Private Const Itaru As String = "至 "

    ''' <summary>単位</summary>
    ''' <remarks></remarks>
    Private Const Tanni As String = "単位 "

    ''' <summary>空白</summary>
    ''' <remarks></remarks>
    Private Const Kuhaku As String = " "
#End Region

#Region "メンバ"
    ''' <summary>ExcelcolorListデータリスト</summary>
    ''' <remarks></remarks>
    Private _ColorList As ZaiCategoryColorData()

#End Region


#Region "コントロール処理メソッド"
    ''' <summary>EXCELデータの作成
    ''' </summary>
    ''' <param name="report">レポートクラス</param>
    ''' <param name="info">出力情報アイテムクラス</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' Cast from info.Customize; it carries the header, detail and output-style tables that
        ' both helpers read.
        Dim customInfo As ZaiCf3kiHikakuCFKeisanshoOutputResultData
        ' Guards FormClose in Finally, so the form is closed only once the code has reached the
        ' open step.
        Dim isOpen As Boolean = False

        Try


            'ヘッダ項目・明細項目色取得
            _ColorList = GetCategoryColorList(
                GetCategoryColor(ZaiFwConst.Category.ZaiCfTofunoKimatsuZandaka))

            'フラグの色
            ColorSetting(report, info, ZaiFwConst.Category.Default)


            ' A Customize of another type throws here, before isOpen is set, so Finally then skips
            ' FormClose.
            customInfo = CType(info.Customize, ZaiCf3kiHikakuCFKeisanshoOutputResultData)
            ' isOpen is set before FormOpen runs, so FormClose is still called in Finally if
            ' FormOpen itself throws.
            isOpen = True

            '帳票オープン
            report.FormOpen(Form, True)

            'ヘッダ部の設定
            SetHeader(report, customInfo)

            '明細部の設定
            If customInfo.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn.Equals("0") Then
                ' Flag "0" gives plain grouping, where -1234 shows as -1,234.
                SetKamoku(report, customInfo, "#,##0")
            Else
                ' The second format section applies to negatives, so -1234 shows as △1,234 instead
                ' of carrying a minus sign.
                SetKamoku(report, customInfo, "#,##0;""△""#,##0")
            End If

        Finally
            If isOpen Then
                '帳票クローズ処理
                report.FormClose()
            End If
            ' Cleared in Finally, so the reference is dropped on both success and failure.
            customInfo = Nothing
        End Try

    End Sub

#End Region

#Region "コントロール内部処理メソッド"

    ''' <summary>ヘッダ部を設定する</summary>
    ''' <param name="report">レポートクラス</param>
    ''' <param name="customInfo">出力情報Customizeオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetHeader(ByVal report As EngineBase, ByVal customInfo As ZaiCf3kiHikakuCFKeisanshoOutputResultData)

        ' report must be an EngineExcel, or DirectCast throws. The raw XlsCreator handles cell
        ' values and attributes, and the engine wrapper handles colors and borders.
        Dim XC As XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        Dim EE As EngineExcel = DirectCast(report, EngineExcel)
        Dim topHeader As Integer
        Dim top1 As Integer
        Dim toukiNitizi As Integer

        '配色設定
        toukiNitizi = GetExColor(_ColorList, "b3")
        ' The keys "b3", "c3" and "c1" pick entries from _ColorList. c1 is used for every border
        ' color on the sheet.
        topHeader = GetExColor(_ColorList, "c3")
        top1 = GetExColor(_ColorList, "c1")

        ' Row 1, columns D to J, gets the header text color and a thin underline in the border
        ' color.
        EE.ForeColorSetting("D1:J1", topHeader)


        EE.LineSetting("D1:J1", FwkConst.xlBoxType.Bottom, FwkConst.xlLineStyle.Thin, top1)
        ' Rows 5 and 6 across columns A to N form the column-caption band, with the same text
        ' color as row 1.
        EE.BackColorSetting("A5:N6", toukiNitizi)
        EE.ForeColorSetting("A5:N6", topHeader)


        ' Only the first header row is read. An empty header table throws here.
        With customInfo.ZaiCf3kiHikakuCFKeisanshoOutputHeaderDs.C_ZaiCf3kiHikakuCFKeisanshoOutputHeader(0)

            'ヘッダ部の設定
            'タイトル
            XC.Cell("A4").Value = UserContext.Komonsaki.KomonsakiID & Kuhaku & UserContext.Komonsaki.Name

            XC.Cell("A4").Attr.PosHorz = ExcelCreator.xlPosHorz.xlLeft
            ' {1,2} pads the year to two characters, so year 1 becomes " 1年", which Replace turns
            ' into "元年". With era text G, year 1, month 4 and day 1, the result "自 G 1年 4月 1日"
            ' becomes "自 G元年 4月 1日". Two-digit years are left unchanged.
            XC.Cell("L3").Value = String.Format(Ji & "{0}{1,2}年{2,2}月{3,2}日", _
                                                 .FromKeisanKikanGGG, .FromKeisanKikanYY, _
                                                 .FromKeisanKikanMM, .FromKeisanKikanDD).Replace(" 1年", "元年")
            XC.Cell("L3").Attr.PosHorz = ExcelCreator.xlPosHorz.xlRight
            XC.Cell("L4").Value = String.Format(Itaru & "{0}{1,2}年{2,2}月{3,2}日", _
                                                  .ToKeisanKikanGGG, .ToKeisanKikanYY, _
                                                  .ToKeisanKikanMM, .ToKeisanKikanDD).Replace(" 1年", "元年")
            XC.Cell("L4").Attr.PosHorz = ExcelCreator.xlPosHorz.xlRight
            ' Unit caption, prefixed with "単位 ".
            XC.Cell("N4").Value = Tanni & .Tanni
            XC.Cell("N4").Attr.PosHorz = ExcelCreator.xlPosHorz.xlRight

            '自の事業年度
            XC.Cell("F5").Attr.PosHorz = ExcelCreator.xlPosHorz.xlCenter
            XC.Cell("F5").Value = .FromJigyoNendo1
            XC.Cell("F6").Attr.PosHorz = ExcelCreator.xlPosHorz.xlCenter
            XC.Cell("F6").Value = .ToJigyoNendo1


            '自の事業年度2
            XC.Cell("I5").Attr.PosHorz = ExcelCreator.xlPosHorz.xlCenter
            XC.Cell("I5").Value = .FromJigyoNendo2
            XC.Cell("I6").Attr.PosHorz = ExcelCreator.xlPosHorz.xlCenter
            XC.Cell("I6").Value = .ToJigyoNendo2
            '自の事業年度3
            XC.Cell("L5").Attr.PosHorz = ExcelCreator.xlPosHorz.xlCenter
            XC.Cell("L5").Value = .FromJigyoNendo3
            XC.Cell("L6").Attr.PosHorz = ExcelCreator.xlPosHorz.xlCenter
            XC.Cell("L6").Value = .ToJigyoNendo3

        End With

        ' Fixed sheet name for the output workbook.
        XC.SheetName = "３期比較キャッシュ・フロー計算書"

        '罫線
        EE.LineSetting("A5:A6", FwkConst.LinePosition.Left, FwkConst.xlLineStyle.TopThin, top1)
        EE.LineSetting("A6:E6", FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.TopThin, top1)
        EE.LineSetting("F6:N6", FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.TopThin, top1)
        EE.LineSetting("A5:E5", FwkConst.LinePosition.Top, FwkConst.xlLineStyle.TopThin, top1)
        EE.LineSetting("F5:N5", FwkConst.LinePosition.Top, FwkConst.xlLineStyle.TopThin, top1)

        EE.LineSetting("N5:N6", FwkConst.LinePosition.Right, FwkConst.xlLineStyle.TopThin, top1)

        ' Thin lines under row 4 and over row 7 separate the title area and the first detail row
        ' from the band.
        EE.LineSetting("A4:N4", FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.TopThin, top1)
        EE.LineSetting("A7:N7", FwkConst.LinePosition.Top, FwkConst.xlLineStyle.TopThin, top1)

        ' Thick verticals split the label block A:E from the three period blocks F:H, I:K and L:N.
        ' SetKamoku repeats these on every detail row.
        EE.LineSetting("A5:E6", FwkConst.LinePosition.Right, FwkConst.xlLineStyle.Thick, top1)

        EE.LineSetting("F5:H6", FwkConst.LinePosition.Left, FwkConst.xlLineStyle.Thick, top1)
        EE.LineSetting("F5:H6", FwkConst.LinePosition.Right, FwkConst.xlLineStyle.Thick, top1)

        EE.LineSetting("I5:K6", FwkConst.LinePosition.Left, FwkConst.xlLineStyle.Thick, top1)
        EE.LineSetting("I5:K6", FwkConst.LinePosition.Right, FwkConst.xlLineStyle.Thick, top1)

        EE.LineSetting("L5:N6", FwkConst.LinePosition.Left, FwkConst.xlLineStyle.Thick, top1)

    End Sub
    ''' <summary>明細部を設定する</summary>
    ''' <param name="report">レポートクラス</param>
    ''' <param name="customInfo">出力情報Customizeオブジェクト</param>
    ''' <remarks></remarks>
    Private Sub SetKamoku(ByVal report As EngineBase, ByVal customInfo As ZaiCf3kiHikakuCFKeisanshoOutputResultData, ByVal format As String)

        Dim XC As XlsCreator = DirectCast(report, EngineExcel).xlsCreator
        Dim EE As EngineExcel = DirectCast(report, EngineExcel)
        Dim top1 As Integer
        Dim rowCnt As Int32
        Dim sb As StringBuilder

        '配色設定
        Dim toukiKamoku As Integer
        Dim sonotaKamoku As Integer

        ' The colors for "b1" and "b2" shade rows whose AmikakeKbn is "1" or "2". c1 is again the
        ' border color.
        toukiKamoku = GetExColor(_ColorList, "b1")
        sonotaKamoku = GetExColor(_ColorList, "b2")
        top1 = GetExColor(_ColorList, "c1")

        ' Starts at 6 and is incremented before each write, so the first record lands on row 7,
        ' just below caption rows 5 and 6.
        rowCnt = 6

        For Each C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow As CZaiCf3kiHikakuCFKeisanshoOutputMeisaiData.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow _
            In customInfo.ZaiCf3kiHikakuCFKeisanshoOutputMeisaiDs.C_ZaiCf3kiHikakuCFKeisanshoOutputMeisai

            rowCnt = rowCnt + 1


            ' B and C are cleared first, so a record with an empty name leaves a blank cell rather
            ' than earlier content.
            XC.Cell("B" & rowCnt.ToString()).Clear()
            XC.Cell("C" & rowCnt.ToString()).Clear()

            ' Each name is written only when it is not an empty string.
            If Not String.Empty.Equals(C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.KamokuName1) Then
                XC.Cell("B" & rowCnt.ToString()).Value = C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.KamokuName1
                XC.Cell("B" & rowCnt.ToString()).Attr.FontPoint = 10
                XC.Cell("B" & rowCnt.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.xlLeft
            End If

            If Not String.Empty.Equals(C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.KamokuName2) Then
                XC.Cell("C" & rowCnt.ToString()).Value = C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.KamokuName2
                XC.Cell("C" & rowCnt.ToString()).Attr.FontPoint = 10
                XC.Cell("C" & rowCnt.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.xlLeft
            End If

            '明細部の設定
            '自事業年度　前前期
            XC.Cell("F" & rowCnt.ToString() & ":G" & rowCnt.ToString()).Value = C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.ZenzenkiKingaku
            XC.Cell("F" & rowCnt.ToString() & ":G" & rowCnt.ToString()).Attr.FontPoint = 10
            XC.Cell("F" & rowCnt.ToString() & ":G" & rowCnt.ToString()).Attr.Joint = True
            XC.Cell("F" & rowCnt.ToString() & ":G" & rowCnt.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.xlRight
            ' When the nullable source column is DBNull, "#,###" is used. That format shows a zero
            ' value as blank, while the caller's format shows it as 0.
            If C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.NZenzenkiKingaku Is System.DBNull.Value Then
                XC.Cell("F" & rowCnt.ToString() & ":G" & rowCnt.ToString()).Attr.Format = "#,###"
            Else
                XC.Cell("F" & rowCnt.ToString() & ":G" & rowCnt.ToString()).Attr.Format = format
            End If


            '自事業年度　前期
            XC.Cell("I" & rowCnt.ToString() & ":J" & rowCnt.ToString()).Value = C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.ZenkiKingaku
            XC.Cell("I" & rowCnt.ToString() & ":J" & rowCnt.ToString()).Attr.FontPoint = 10
            XC.Cell("I" & rowCnt.ToString() & ":J" & rowCnt.ToString()).Attr.Joint = True
            XC.Cell("I" & rowCnt.ToString() & ":J" & rowCnt.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.xlRight
            ' Same DBNull rule for the previous period.
            If C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.NZenkiKingaku Is System.DBNull.Value Then
                XC.Cell("I" & rowCnt.ToString() & ":J" & rowCnt.ToString()).Attr.Format = "#,###"
            Else
                XC.Cell("I" & rowCnt.ToString() & ":J" & rowCnt.ToString()).Attr.Format = format
            End If
            '自事業年度　当期
            XC.Cell("L" & rowCnt.ToString() & ":M" & rowCnt.ToString()).Value = C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.TokiKingaku
            XC.Cell("L" & rowCnt.ToString() & ":M" & rowCnt.ToString()).Attr.FontPoint = 10
            XC.Cell("L" & rowCnt.ToString() & ":M" & rowCnt.ToString()).Attr.Joint = True
            XC.Cell("L" & rowCnt.ToString() & ":M" & rowCnt.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.xlRight
            ' Same DBNull rule for the current period.
            If C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.NTokiKingaku Is System.DBNull.Value Then
                XC.Cell("L" & rowCnt.ToString() & ":M" & rowCnt.ToString()).Attr.Format = "#,###"
            Else
                XC.Cell("L" & rowCnt.ToString() & ":M" & rowCnt.ToString()).Attr.Format = format
            End If

            '罫線
            EE.LineSetting("A" & rowCnt.ToString(), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.TopThin, top1)
            EE.LineSetting("F" & rowCnt.ToString(), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.Thick, top1)
            EE.LineSetting("I" & rowCnt.ToString(), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.Thick, top1)
            EE.LineSetting("L" & rowCnt.ToString(), FwkConst.LinePosition.Left, FwkConst.xlLineStyle.Thick, top1)
            EE.LineSetting("N" & rowCnt.ToString(), FwkConst.LinePosition.Right, FwkConst.xlLineStyle.TopThin, top1)
            EE.LineSetting("A" & rowCnt.ToString() & ":N" & rowCnt.ToString(), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.Thick, top1)

            ' "0" and any unlisted value leave the row unshaded.
            Select Case C_ZaiCf3kiHikakuCFKeisanshoOutputMeisaiRow.AmikakeKbn
                Case "0"
                Case "1"
                    EE.BackColorSetting("A" & rowCnt.ToString() & ":N" & rowCnt.ToString(), toukiKamoku)
                Case "2"
                    EE.BackColorSetting("A" & rowCnt.ToString() & ":N" & rowCnt.ToString(), sonotaKamoku)
            End Select

        Next

        '罫線
        EE.LineSetting("A" & rowCnt.ToString() & ":N" & rowCnt.ToString(), FwkConst.LinePosition.Bottom, FwkConst.xlLineStyle.TopThin, top1)
        ' Reads the first header row again for the note condition.
        With customInfo.ZaiCf3kiHikakuCFKeisanshoOutputHeaderDs.C_ZaiCf3kiHikakuCFKeisanshoOutputHeader(0)

            '計算期間区分が1以外の時、追加表示有り
            If .KeisanKikanKbn <> 1 Then
                '行追加
                sb = New StringBuilder()
                ' The note goes one row below the last detail row, right aligned in column M. With
                ' FromChushakuTsuki "4" and ToChushakuTsuki "9", it reads "当期のデータ4～9のものです".
                rowCnt = rowCnt + 1
                sb.Append("当期のデータ")
                sb.Append(.FromChushakuTsuki)
                sb.Append("～")
                sb.Append(.ToChushakuTsuki)
                sb.Append("のものです")
                XC.Cell("M" & rowCnt.ToString()).Value = sb
                XC.Cell("M" & rowCnt.ToString()).Attr.PosHorz = ExcelCreator.xlPosHorz.xlRight

            End If
        End With
    End Sub

#End Region

End Class
