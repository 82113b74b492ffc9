' Fills a chart report form, one page per GraphImageDataHolder in info.Customize. Each page takes
' its chart data, made up of header, detail rows and output style. It places the color or
' monochrome chart image and writes the client from the user context and the period start and end
' dates in era form. It also writes the unit label, twelve month labels, forecast markers and a
' grid of unit-converted amounts. ZaiKbReportCommonUtil supplies the minus-sign flag, era-year
' conversion, unit label and amount conversion. A flag tracks whether a page is open, so the
' Finally block closes a form left open by an exception.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Library.DateUtil

Public Class ZaiKbZChartOutputEdit

    Inherits ZaiFwEditBase

    ''' <summary>
    ''' No state is kept on the instance; everything is read from info inside PrintReport.
    ''' </summary>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        PrintReport(report, info)
    End Sub

    ''' <summary>
    ''' 帳票のレイアウトに従ってデータをセット
    ''' </summary>
    ''' <param name="report">ActiveReportエンジン</param>
    ''' <param name="info">帳票出力情報</param>
    ''' <remarks>ページ番号は出力順に振る。</remarks>
    Private Sub PrintReport(ByVal report As EngineBase, _
                            ByVal info As OutputInfoItem)

        '----------------------------------------------------------------------------------
        Const FORM As String = "ZaiKbZChartOutputEdit"                           'フォーム名
        ' True only between FormOpen and FormClose, so the Finally block closes a page interrupted
        ' by an exception exactly once.
        Dim FormBefore As Boolean = False

        Try

            '----------------------------------------------------------------------------------
            Dim utility As New ZaiKbReportCommonUtil

            ' This DateUtil instance is used only for ToJapaneseEra and is unrelated to the info
            ' parameter.
            Dim info_ As New DateUtil

            ' Zカートデータの取得
            Dim customize As List(Of GraphImageDataHolder) _
                = DirectCast(info.Customize, List(Of GraphImageDataHolder))

            ' These are declared once and reassigned on every page, so no value carries over in a
            ' meaningful way.
            Dim zChartData As ZaiKb2ZChartData = Nothing
            Dim zChartHeaderData As CZaiKb2ZChartHeaderData = Nothing
            Dim zChartMeisaiData As CZaiKb2ZChartData = Nothing
            Dim i As Integer
            Dim outputStyleRow As ZaiOutputStyleData.M_ZaiOutputStyleRow = Nothing
            Dim jE As JapaneseEra = Nothing
            'マイナス符号表示に関する処理追加
            Dim minusShowFugo As Boolean = False

            ' Each holder in the list becomes one page. An empty list opens no form.
            For i = 0 To customize.Count - 1

                ' BaseData must be a ZaiKb2ZChartData, or DirectCast throws InvalidCastException.
                ' The inner cast only restates the list's own type.
                zChartData = DirectCast( _
                         DirectCast(customize, List(Of GraphImageDataHolder))( _
                             i).BaseData, ZaiKb2ZChartData)

                'プロパティーよりデータコピー、ヘッダー、明細データ
                zChartHeaderData = zChartData.Header
                zChartMeisaiData = zChartData.Data
                ' Only the first style row is read, and it is read per page, so each page uses its
                ' own unit and minus settings.
                outputStyleRow = zChartData.Style.M_ZaiOutputStyle(0)
                ' Recomputed for every page from that page's style, unlike a per-report setting.
                minusShowFugo = utility.GetMinusReplacement(outputStyleRow.ShosaiFugoKbn)

                'レポートの開始
                report.FormOpen(FORM, True)
                ' Set right after FormOpen so every later failure on this page is covered by the
                ' Finally close.
                FormBefore = True

                ' ImageFile設定
                report.LayerSet("A,B")

                '※全てのレイアウトレイヤーに、必ず「GIF,透かし文字」が存在すること。②行目
                DrawInfo(report, info, info.ClassName, "", 0D, False)                  '透かしの書き出し

                '共通コマンドの書き出し
                PositionSetting(report, info, info.ClassName)           '共通コマンド

                Dim strGraph As String = String.Empty

                ' The shared color setting picks the color or monochrome path, always of the first
                ' image in the holder.
                If ReportCommonInfo.Instance.Color Then
                    strGraph = customize(i).GraphImages(0).GraphImagePath
                Else
                    strGraph = customize(i).GraphImages(0).GraphImagePath_Monochrome
                End If

                ' The chosen path is first passed through GetCorrectionChartImagePath together
                ' with the chart's default width and height, and the result is placed in Image01.
                report.ImagePath("Image01", _
                                 GetCorrectionChartImagePath(strGraph, _
                                 zChartData.DefaltChartWidth, _
                                 zChartData.DefaltChartHeight))

                ' Client ID and name come from the current user context, not from the chart
                ' header, so every page shows the same client.
                report.Text("KomonsakiID", UserContext.Komonsaki.KomonsakiID)
                report.Text("KomonsakiName", UserContext.Komonsaki.Name) 'コンテキストに変更

                '事業年度（自）
                jE = info_.ToJapaneseEra(zChartHeaderData.C_ZaiKb2ZChartHeader(0).HyojiJigyoNendoFrom)
                ' The start date is split into era, year, month and day; only the year goes
                ' through ConvertGannen.
                report.Text("FromJigyoNendoGGG", jE.Era)  '元号
                report.Text("FromJigyoNendoYY", utility.ConvertGannen(jE.Year)) '年
                report.Text("FromJigyoNendoMM", jE.Month) '月
                report.Text("FromJigyoNendoDD", jE.Day) '日

                '事業年度（至)
                jE = info_.ToJapaneseEra(zChartHeaderData.C_ZaiKb2ZChartHeader(0).HyojiJigyoNendoTo)
                ' The end date is split the same way, reusing jE.
                report.Text("ToJigyoNendoGGG", jE.Era)  '元号
                report.Text("ToJigyoNendoYY", utility.ConvertGannen(jE.Year)) '年
                report.Text("ToJigyoNendoMM", jE.Month) '月
                report.Text("ToJigyoNendoDD", jE.Day) '日

                '単位
                report.Text("Tanni", utility.GetYenTanni(outputStyleRow.ZchartTanniKbn)) '単位

                ' The twelve month labels are copied as stored from the first header row.
                report.Text("Tsuki01", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki1)
                report.Text("Tsuki02", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki2)
                report.Text("Tsuki03", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki3)
                report.Text("Tsuki04", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki4)
                report.Text("Tsuki05", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki5)
                report.Text("Tsuki06", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki6)
                report.Text("Tsuki07", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki7)
                report.Text("Tsuki08", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki8)
                report.Text("Tsuki09", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki9)
                report.Text("Tsuki10", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki10)
                report.Text("Tsuki11", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki11)
                report.Text("Tsuki12", zChartHeaderData.C_ZaiKb2ZChartHeader(0).Tsuki12)

                Dim tsuki As String = String.Empty
                ' Marks each month x from 2 to 12 with "*" when YosokuchiKaishiTsukisu is at most
                ' x. Example: a value of 10 marks Yosoku10, Yosoku11 and Yosoku12. A value of 1 or
                ' less marks 2 through 12, a value above 12 marks none, and Yosoku01 is never
                ' written.
                For x As Integer = 2 To 12
                    ' Two-digit zero padding, so 5 becomes "05" to match the field names.
                    tsuki = String.Format("{0:00}", x)

                    If zChartHeaderData.C_ZaiKb2ZChartHeader(0).YosokuchiKaishiTsukisu <= x Then
                        report.Text("Yosoku" & tsuki, "*")
                    End If
                Next

                ' Assigning Nothing to a Decimal gives 0. Each of these is overwritten before it
                ' is written, so the initial value is never shown.
                Dim Kingaku01 As Decimal = Nothing
                Dim StringKingaku01 As String = String.Empty
                Dim Kingaku02 As Decimal = Nothing
                Dim StringKingaku02 As String = String.Empty
                Dim Kingaku03 As Decimal = Nothing
                Dim StringKingaku03 As String = String.Empty
                Dim Kingaku04 As Decimal = Nothing
                Dim StringKingaku04 As String = String.Empty
                Dim Kingaku05 As Decimal = Nothing
                Dim StringKingaku05 As String = String.Empty
                Dim Kingaku06 As Decimal = Nothing
                Dim StringKingaku06 As String = String.Empty
                Dim Kingaku07 As Decimal = Nothing
                Dim StringKingaku07 As String = String.Empty
                Dim Kingaku08 As Decimal = Nothing
                Dim StringKingaku08 As String = String.Empty
                Dim Kingaku09 As Decimal = Nothing
                Dim StringKingaku09 As String = String.Empty
                Dim Kingaku10 As Decimal = Nothing
                Dim StringKingaku10 As String = String.Empty
                Dim Kingaku11 As Decimal = Nothing
                Dim StringKingaku11 As String = String.Empty
                Dim Kingaku12 As Decimal = Nothing
                Dim StringKingaku12 As String = String.Empty

                'KomokuShikibetsuIDでソートするため
                Dim zChartDataRow() As CZaiKb2ZChartData.C_ZaiKb2ZChartRow _
                    = DirectCast(zChartMeisaiData.C_ZaiKb2ZChart.Select("", "KomokuShikibetsuID ASC"), _
                                 CZaiKb2ZChartData.C_ZaiKb2ZChartRow())

                ' Detail rows are sorted ascending by KomokuShikibetsuID, and sorted row x fills
                ' suffix x+1. Example: the third row writes its twelfth amount to "Kingaku12#03".
                For x As Integer = 0 To zChartDataRow.Length - 1

                    tsuki = String.Format("{0:00}", x + 1)

                    ' Each amount is first converted by the style's unit code, then right-aligned
                    ' in a width of 17 with thousands grouping, and the page's minus flag controls
                    ' how negatives look.
                    Kingaku01 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku1, outputStyleRow.ZchartTanniKbn)
                    StringKingaku01 = _
                        Strings.RSetFormat(Kingaku01, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku01#" & tsuki, StringKingaku01)

                    Kingaku02 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku2, outputStyleRow.ZchartTanniKbn)
                    StringKingaku02 = _
                        Strings.RSetFormat(Kingaku02, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku02#" & tsuki, StringKingaku02)

                    Kingaku03 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku3, outputStyleRow.ZchartTanniKbn)
                    StringKingaku03 = _
                        Strings.RSetFormat(Kingaku03, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku03#" & tsuki, StringKingaku03)

                    Kingaku04 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku4, outputStyleRow.ZchartTanniKbn)
                    StringKingaku04 = _
                        Strings.RSetFormat(Kingaku04, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku04#" & tsuki, StringKingaku04)

                    Kingaku05 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku5, outputStyleRow.ZchartTanniKbn)
                    StringKingaku05 = _
                        Strings.RSetFormat(Kingaku05, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku05#" & tsuki, StringKingaku05)

                    Kingaku06 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku6, outputStyleRow.ZchartTanniKbn)
                    StringKingaku06 = _
                        Strings.RSetFormat(Kingaku06, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku06#" & tsuki, StringKingaku06)

                    Kingaku07 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku7, outputStyleRow.ZchartTanniKbn)
                    StringKingaku07 = _
                        Strings.RSetFormat(Kingaku07, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku07#" & tsuki, StringKingaku07)

                    Kingaku08 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku8, outputStyleRow.ZchartTanniKbn)
                    StringKingaku08 = _
                        Strings.RSetFormat(Kingaku08, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku08#" & tsuki, StringKingaku08)

                    Kingaku09 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku9, outputStyleRow.ZchartTanniKbn)
                    StringKingaku09 = _
                        Strings.RSetFormat(Kingaku09, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku09#" & tsuki, StringKingaku09)

                    Kingaku10 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku10, outputStyleRow.ZchartTanniKbn)
                    StringKingaku10 = _
                        Strings.RSetFormat(Kingaku10, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku10#" & tsuki, StringKingaku10)

                    Kingaku11 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku11, outputStyleRow.ZchartTanniKbn)
                    StringKingaku11 = _
                        Strings.RSetFormat(Kingaku11, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku11#" & tsuki, StringKingaku11)

                    ' The twelfth amount uses the same conversion and format as the other eleven.
                    Kingaku12 = utility.ConvertTanniKingaku(zChartDataRow(x).Kingaku12, outputStyleRow.ZchartTanniKbn)
                    StringKingaku12 = _
                        Strings.RSetFormat(Kingaku12, "#####,###,###,###", 17, minusShowFugo)
                    report.Text("Kingaku12#" & tsuki, StringKingaku12)

                Next

                ' フォーム終了
                report.FormClose()
                ' Cleared after a normal close so the Finally block does not close the form again.
                FormBefore = False

            Next

        Catch ex As Exception
            ' Rethrows with the original stack trace; the Finally block still closes any page left
            ' open.
            Throw
        Finally
            ' True only if an exception came after FormOpen and before that page's FormClose.
            If FormBefore Then
                report.FormClose()
            End If
        End Try
    End Sub
End Class
