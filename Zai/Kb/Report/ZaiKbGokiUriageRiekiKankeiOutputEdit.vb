' Prints the five-period sales and profit sheet, one page per GraphImageDataHolder in
' info.Customize. Each holder carries its own business data (header, detail rows and output style)
' and its chart images. For each page, PrintReport opens the form, draws it and places the color
' or monochrome chart according to the global color setting. It writes the client from
' UserContext, the fiscal-year range converted to the Japanese era, and the unit label. Detail
' rows sorted by KomokuShikibetsuID then fill the numbered slots #01, #02 and so on with
' unit-converted amounts and their ratios. formOpenFlg lets Finally close a form left open by an
' exception.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' 五期分 売上利益金 印刷部品クラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiKbGokiUriageRiekiKankeiOutputEdit
    Inherits ZaiFwEditBase
    ''' <summary>
    ''' Does nothing; all per-report state lives in local variables of PrintReport.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' 帳票印刷処理を行います。
    ''' </summary>
    ''' <param name="report">帳票制御に使用するレポート制御オブジェクト</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' All work happens in PrintReport; this override only forwards report and info.
        Call PrintReport(report, info)
    End Sub
    ''' <summary>
    ''' 印刷処理を行います。
    ''' </summary>
    ''' <param name="report">帳票制御に使用するレポート制御オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' True only between FormOpen and FormClose of the current page.
        Dim formOpenFlg As Boolean = False
        Try
            ' Both helpers are created once and reused for every page.
            Dim common As New ZaiKbReportCommonUtil
            Dim dateUtility As New DateUtil
            ' Customize must hold a List(Of GraphImageDataHolder), otherwise InvalidCastException
            ' is thrown. Each element becomes one page.
            Dim item As System.Collections.Generic.List(Of GraphImageDataHolder) = _
            CType(info.Customize, System.Collections.Generic.List(Of GraphImageDataHolder))
            Dim bizData As ZaiKb2GokiUriageRiekiKankeiData = Nothing
            Dim headerData As CZaiKb2GokiUriageRiekiKankeiHeaderData = Nothing
            Dim contentsData As CZaiKb2GokiUriageRiekiKankeiData = Nothing
            Dim outputStyle As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = Nothing
            Dim era As JapaneseEra = Nothing
            ' Recomputed for every page from that page's own output style, so pages can differ in
            ' sign display.
            Dim minusReplacement As Boolean = False
            Dim imagePath As String

            Dim code As String
            Dim num As String
            Dim yonkiMaeUriageHi As Decimal
            Dim yonkiMaeUriageHiText As String
            Dim yonkiMaeKingaku As Decimal
            Dim yonkiMaeKingakuText As String
            Dim uriageHi As Decimal
            Dim uriageHiText As String
            Dim zennenHi As Decimal
            Dim zennenHiText As String
            Dim kingaku As Decimal
            Dim kingakuText As String
            Dim sankiMaeKingaku As Decimal
            Dim sankiMaeKingakuText As String
            Dim sankiMaeUriageHi As Decimal
            Dim sankiMaeUriageHiText As String
            Dim zenzenkiKingaku As Decimal
            Dim zenzenkiKingakuText As String
            Dim zenzenkiUriageHi As Decimal
            Dim zenzenkiUriageHiText As String
            Dim zenzenkiZennenHi As Decimal
            Dim zenzenkiZennenHiText As String
            Dim zennenKingaku As Decimal
            Dim zennenKingakuText As String
            Dim zenkiUriageHi As Decimal
            Dim zenkiUriageHiText As String
            Dim zenkiZennenHi As Decimal
            Dim zenkiZennenHiText As String
            Dim conData() As CZaiKb2GokiUriageRiekiKankeiData.C_ZaiKb2GokiUriageRiekiKankeiRow
            Dim sankiMaeZennenHi As Decimal
            Dim sankiMaeZennenHiText As String
            Dim i As Integer
            Dim j As Integer
            ' データ件数分印刷
            For i = 0 To item.Count - 1

                ' BaseData must be this business data type, otherwise the cast throws.
                bizData = CType((item(i).BaseData), ZaiKb2GokiUriageRiekiKankeiData)
                headerData = bizData.Header
                contentsData = bizData.Data
                ' Only the first style row is used; it supplies both the sign class and the unit
                ' class.
                outputStyle = bizData.Style.M_ZaiOutputStyle(0)
                ' The result is passed as the last argument of every RSetFormat call on this page.
                minusReplacement = common.GetMinusReplacement(outputStyle.ShosaiFugoKbn)

                ' The literal equals the class name and is the form opened for each page.
                report.FormOpen("ZaiKbGokiUriageRiekiKankeiOutputEdit", True)
                formOpenFlg = True

                ' レイヤ設定
                report.LayerSet("A,B")

                ' フォーム罫線印字
                Call DrawInfo(report, info, info.ClassName, "", 0D, False)
                Me.PositionSetting(report, info, info.ClassName)

                ' 画像レイアウト
                imagePath = String.Empty
                ' Only the first graph image of the holder is used. The global color setting
                ' chooses between its color path and its monochrome path.
                If Framework.Report.Engine.ReportCommonInfo.Instance.Color Then
                    imagePath = item(i).GraphImages(0).GraphImagePath
                Else
                    imagePath = item(i).GraphImages(0).GraphImagePath_Monochrome
                End If
                ' The chosen path goes through GetCorrectionChartImagePath together with the
                ' page's default chart width and height before it is set on Image01.
                report.ImagePath("Image01", GetCorrectionChartImagePath(imagePath, bizData.DefaltChartWidth, bizData.DefaltChartHeight))

                ' 顧問先ID
                report.Text("KomonsakiID", Me.UserContext.Komonsaki.KomonsakiID)
                ' 顧問先名
                report.Text("KomonsakiName", Me.UserContext.Komonsaki.Name)

                ' Only the first header row is read. The year is passed through ConvertGannen
                ' before printing, while month and day are printed as returned.
                era = dateUtility.ToJapaneseEra(headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiJigyoNendoFrom)
                report.Text("FromJigyoNendoGGG", era.Era)                                       'FROM事業年度Ｇ
                report.Text("FromJigyoNendoYY", common.ConvertGannen(era.Year))                 'FROM事業年度年
                report.Text("FromJigyoNendoMM", era.Month)                                      'FROM事業年度月
                report.Text("FromJigyoNendoDD", era.Day)                                        'FROM事業年度日

                ' This new instance is replaced at once by the result on the next line.
                era = New JapaneseEra
                era = dateUtility.ToJapaneseEra(headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiJigyoNendoTo)
                report.Text("ToJigyoNendoGGG", era.Era)                                         'TO事業年度Ｇ
                report.Text("ToJigyoNendoYY", common.ConvertGannen(era.Year))                  'TO事業年度年
                report.Text("ToJigyoNendoMM", era.Month)                                        'TO事業年度月
                report.Text("ToJigyoNendoDD", era.Day)                                          'TO事業年度日

                ' Uses the same GokiTanniKbn that ConvertTanniKingaku applies to the amounts
                ' below, so the label matches the scaling.
                report.Text("Tanni", common.GetYenTanni(outputStyle.GokiTanniKbn))              '単位

                ' The five headings run from four periods back to the current period and fill
                ' headings 1 to 5, which matches column groups 1 to 5 of the detail slots.
                report.Text("HidukeMidashi1", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderYonkiMae) '年月日見出し1
                report.Text("HidukeMidashi2", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderSankiMae) '年月日見出し2
                report.Text("HidukeMidashi3", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderZenzenki) '年月日見出し3
                report.Text("HidukeMidashi4", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderZenki)   '年月日見出し4
                report.Text("HidukeMidashi5", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderToki)   '年月日見出し5

                ' Reset for each page. Assigning Nothing to a Decimal gives 0, and every value is
                ' reassigned for each row before it is printed.
                code = String.Empty
                num = String.Empty

                yonkiMaeKingaku = Nothing
                yonkiMaeKingakuText = String.Empty

                sankiMaeKingaku = Nothing
                sankiMaeKingakuText = String.Empty

                zenzenkiKingaku = Nothing
                zenzenkiKingakuText = String.Empty

                zennenKingaku = Nothing
                zennenKingakuText = String.Empty

                kingaku = Nothing
                kingakuText = String.Empty

                yonkiMaeUriageHi = Nothing
                yonkiMaeUriageHiText = String.Empty

                sankiMaeUriageHi = Nothing
                sankiMaeUriageHiText = String.Empty

                zenzenkiUriageHi = Nothing
                zenzenkiUriageHiText = String.Empty

                zenkiUriageHi = Nothing
                zenkiUriageHiText = String.Empty

                uriageHi = Nothing
                uriageHiText = String.Empty

                sankiMaeZennenHi = Nothing
                sankiMaeZennenHiText = String.Empty

                zenzenkiZennenHi = Nothing
                zenzenkiZennenHiText = String.Empty

                zenkiZennenHi = Nothing
                zenkiZennenHiText = String.Empty

                zennenHi = Nothing
                zennenHiText = String.Empty

                ' An empty filter selects all rows, sorted by KomokuShikibetsuID ascending.
                ' Position in this sorted array, not any stored row number, decides the slot.
                conData = DirectCast(contentsData.C_ZaiKb2GokiUriageRiekiKankei.Select("", "KomokuShikibetsuID ASC"), CZaiKb2GokiUriageRiekiKankeiData.C_ZaiKb2GokiUriageRiekiKankeiRow())
                For j = 0 To conData.Length - 1
                    ' The slot suffix has two digits, e.g. j = 0 gives "01" and j = 9 gives "10".
                    ' Row 100 would give "100".
                    num = String.Format("{0:00}", j + 1)
                    report.Text("KamokuName#" & num, common.ReplaceSpace(conData(j).HyojiName))
                    ' A blank display name marks the row for the blank-friendly patterns below.
                    code = common.ReplaceSpace(conData(j).HyojiName)

                    ' Amounts are scaled by the unit class before formatting; the ratios are
                    ' printed unscaled.
                    yonkiMaeKingaku = common.ConvertTanniKingaku(conData(j).YonkiMaeKingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        ' For a blank-name row, the all-# pattern is used, so it carries no forced
                        ' digit. A named row uses a pattern ending in 0, so a zero amount prints
                        ' as 0.
                        yonkiMaeKingakuText = Strings.RSetFormat(yonkiMaeKingaku, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        yonkiMaeKingakuText = Strings.RSetFormat(yonkiMaeKingaku, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku1#" & num, yonkiMaeKingakuText)

                    yonkiMaeUriageHi = conData(j).YonkiMaeUriageHi
                    ' Ratios use the all-# pattern when the row name is blank or the ratio is 0.
                    ' Otherwise the pattern forces 0.00, e.g. 0.5 prints as 0.50.
                    If code.Equals(String.Empty) OrElse yonkiMaeUriageHi = 0 Then
                        yonkiMaeUriageHiText = Strings.RSetFormat(yonkiMaeUriageHi, "######.##", 9, minusReplacement)
                    Else
                        yonkiMaeUriageHiText = Strings.RSetFormat(yonkiMaeUriageHi, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi1#" & num, yonkiMaeUriageHiText)

                    ' Column group 2 holds the period three back; it is the first group with a
                    ' prior-year ratio.
                    sankiMaeKingaku = common.ConvertTanniKingaku(conData(j).SankiMaeKingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        sankiMaeKingakuText = Strings.RSetFormat(sankiMaeKingaku, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        sankiMaeKingakuText = Strings.RSetFormat(sankiMaeKingaku, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku2#" & num, sankiMaeKingakuText)

                    sankiMaeUriageHi = conData(j).SankiMaeUriageHi
                    If code.Equals(String.Empty) OrElse sankiMaeUriageHi = 0 Then
                        sankiMaeUriageHiText = Strings.RSetFormat(sankiMaeUriageHi, "######.##", 9, minusReplacement)
                    Else
                        sankiMaeUriageHiText = Strings.RSetFormat(sankiMaeUriageHi, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi2#" & num, sankiMaeUriageHiText)

                    ' Prior-year ratios start at group 2; group 1 has none. The form field names
                    ' are spelled Zennnenhi.
                    sankiMaeZennenHi = conData(j).SankiMaeZennenHi
                    If code.Equals(String.Empty) OrElse sankiMaeZennenHi = 0 Then
                        sankiMaeZennenHiText = Strings.RSetFormat(sankiMaeZennenHi, "######.##", 9, minusReplacement)
                    Else
                        sankiMaeZennenHiText = Strings.RSetFormat(sankiMaeZennenHi, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Zennnenhi2#" & num, sankiMaeZennenHiText)

                    ' Group 3 is two periods back, filled with the same amount, sales-ratio and
                    ' prior-year rules.
                    zenzenkiKingaku = common.ConvertTanniKingaku(conData(j).ZenzenkiKingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        zenzenkiKingakuText = Strings.RSetFormat(zenzenkiKingaku, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        zenzenkiKingakuText = Strings.RSetFormat(zenzenkiKingaku, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku3#" & num, zenzenkiKingakuText)

                    zenzenkiUriageHi = conData(j).ZenzenkiUriageHi
                    If code.Equals(String.Empty) OrElse zenzenkiUriageHi = 0 Then
                        zenzenkiUriageHiText = Strings.RSetFormat(zenzenkiUriageHi, "######.##", 9, minusReplacement)
                    Else
                        zenzenkiUriageHiText = Strings.RSetFormat(zenzenkiUriageHi, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi3#" & num, zenzenkiUriageHiText)

                    zenzenkiZennenHi = conData(j).ZenzenkiZennenHi
                    If code.Equals(String.Empty) OrElse zenzenkiZennenHi = 0 Then
                        zenzenkiZennenHiText = Strings.RSetFormat(zenzenkiZennenHi, "######.##", 9, minusReplacement)
                    Else
                        zenzenkiZennenHiText = Strings.RSetFormat(zenzenkiZennenHi, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Zennnenhi3#" & num, zenzenkiZennenHiText)

                    ' Group 4 takes its amount from ZennenKingaku but its ratios from the Zenki
                    ' columns.
                    zennenKingaku = common.ConvertTanniKingaku(conData(j).ZennenKingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        zennenKingakuText = Strings.RSetFormat(zennenKingaku, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        zennenKingakuText = Strings.RSetFormat(zennenKingaku, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku4#" & num, zennenKingakuText)

                    zenkiUriageHi = conData(j).ZenkiUriageHi
                    If code.Equals(String.Empty) OrElse zenkiUriageHi = 0 Then
                        zenkiUriageHiText = Strings.RSetFormat(zenkiUriageHi, "######.##", 9, minusReplacement)
                    Else
                        zenkiUriageHiText = Strings.RSetFormat(zenkiUriageHi, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi4#" & num, zenkiUriageHiText)

                    zenkiZennenHi = conData(j).ZenkiZennenHi
                    If code.Equals(String.Empty) OrElse zenkiZennenHi = 0 Then
                        zenkiZennenHiText = Strings.RSetFormat(zenkiZennenHi, "######.##", 9, minusReplacement)
                    Else
                        zenkiZennenHiText = Strings.RSetFormat(zenkiZennenHi, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Zennnenhi4#" & num, zenkiZennenHiText)

                    ' Group 5 is the current period.
                    kingaku = common.ConvertTanniKingaku(conData(j).Kingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        kingakuText = Strings.RSetFormat(kingaku, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        kingakuText = Strings.RSetFormat(kingaku, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku5#" & num, kingakuText)

                    uriageHi = conData(j).UriageHi
                    If code.Equals(String.Empty) OrElse uriageHi = 0 Then
                        uriageHiText = Strings.RSetFormat(uriageHi, "######.##", 9, minusReplacement)
                    Else
                        uriageHiText = Strings.RSetFormat(uriageHi, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi5#" & num, uriageHiText)
                    ' The current period's prior-year ratio fills the last Zennnenhi slot of the
                    ' row.
                    zennenHi = conData(j).ZennenHi
                    If code.Equals(String.Empty) OrElse zennenHi = 0 Then
                        zennenHiText = Strings.RSetFormat(zennenHi, "######.##", 9, minusReplacement)
                    Else
                        zennenHiText = Strings.RSetFormat(zennenHi, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Zennnenhi5#" & num, zennenHiText)
                Next

                ' フォームを閉じる
                report.FormClose()
                ' Cleared after the normal close, so Finally does not close this page's form
                ' again.
                formOpenFlg = False

            Next

        Catch ex As Exception
            ' Rethrows the same exception unchanged; Finally still runs before it leaves the
            ' method.
            Throw
        Finally
            ' Reached with the flag still True only when an exception came between FormOpen and
            ' the normal FormClose.
            If formOpenFlg Then
                report.FormClose()
            End If
        End Try
    End Sub
End Class
