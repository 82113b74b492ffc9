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
    ''' Empty constructor; no state is set up here.
    ''' </summary>
    Public Sub New()

    End Sub

    ''' <summary>
    ''' 帳票印刷処理を行います。
    ''' </summary>
    ''' <param name="report">帳票制御に使用するレポート制御オブジェクト</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As EngineBase, ByVal info As OutputInfoItem)

        ' No data is cast here; PrintReport reads everything from info.Customize.
        Call PrintReport(report, info)
    End Sub
    ''' <summary>
    ''' 印刷処理を行います。
    ''' </summary>
    ''' <param name="report">帳票制御に使用するレポート制御オブジェクト</param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As EngineBase, ByVal info As OutputInfoItem)
        ' Tracks whether a form is open, so the Finally block closes it only when an exception
        ' leaves it open.
        Dim formOpenFlg As Boolean = False
        Try
            Dim common As New ZaiKbReportCommonUtil
            Dim dateUtility As New DateUtil
            ' info.Customize must be a List(Of GraphImageDataHolder). Each holder yields one
            ' page, and an empty list prints nothing.
            Dim item As System.Collections.Generic.List(Of GraphImageDataHolder) = _
            CType(info.Customize, System.Collections.Generic.List(Of GraphImageDataHolder))
            Dim bizData As ZaiKb2GokiUriageRiekiKankeiData = Nothing
            Dim headerData As CZaiKb2GokiUriageRiekiKankeiHeaderData = Nothing
            Dim contentsData As CZaiKb2GokiUriageRiekiKankeiData = Nothing
            Dim outputStyle As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = Nothing
            Dim era As JapaneseEra = Nothing
            Dim minusReplacement As Boolean = False
            Dim imagePath As String

            Dim code As String
            Dim num As String
            Dim shortKamoku As Decimal
            Dim shortKamokus As String
            Dim jodanhi_4kirokkokingaku_mae As Decimal
            Dim jodanhi_4kirokkoSashihiki_mae As String
            Dim shukin_mae As Decimal
            Dim shukin_maes As String
            Dim zstukin_mae As Decimal
            Dim zstukin_maes As String
            Dim hikaku As Decimal
            Dim hikakus As String
            Dim jodanhi_3kirokkokingaku_mae As Decimal
            Dim jodanhi_3kirokkoSashihiki_mae As String
            Dim shukin_mae_3 As Decimal
            Dim shukin_maes_3 As String
            Dim jodanhi_2kirokkokingaku As Decimal
            Dim jodanhi_2kirokkoSashihiki As String
            Dim shukin As Decimal
            Dim shukins As String
            Dim zstukin As Decimal
            Dim zstukins As String
            Dim jodanhi_1kirokkokingaku As Decimal
            Dim jodanhi_1kirokkoSashihiki As String
            Dim shukin_1 As Decimal
            Dim shukin_1s As String
            Dim zstukin_1 As Decimal
            Dim zstukin_1s As String
            Dim conData() As CZaiKb2GokiUriageRiekiKankeiData.C_ZaiKb2GokiUriageRiekiKankeiRow
            Dim ztuki As Decimal
            Dim ztukis As String
            Dim i As Integer
            Dim j As Integer
            ' データ件数分印刷
            For i = 0 To item.Count - 1

                ' Each holder's BaseData must be a ZaiKb2GokiUriageRiekiKankeiData. It
                ' supplies this page's header, rows and output style.
                bizData = CType((item(i).BaseData), ZaiKb2GokiUriageRiekiKankeiData)
                headerData = bizData.Header
                contentsData = bizData.Data
                ' The style is read per page, so pages in one run can differ in sign setting
                ' and amount unit.
                outputStyle = bizData.Style.M_ZaiOutputStyle(0)
                minusReplacement = common.GetMinusReplacement(outputStyle.ShosaiFugoKbn)

                report.FormOpen("ZaiKbGokiUriageRiekiKankeiOutputEdit", True)
                formOpenFlg = True

                ' レイヤ設定
                report.LayerSet("A,B")

                ' フォーム罫線印字
                Call DrawInfo(report, info, info.ClassName, "", 0D, False)
                Me.PositionSetting(report, info, info.ClassName)

                ' 画像レイアウト
                imagePath = String.Empty
                ' The colour setting picks between the colour and the monochrome chart file.
                ' Only the first graph image of each holder is used.
                If Framework.Report.Engine.ReportCommonInfo.Instance.Color Then
                    imagePath = item(i).GraphImages(0).GraphImagePath
                Else
                    imagePath = item(i).GraphImages(0).GraphImagePath_Monochrome
                End If
                ' The path goes through GetCorrectionChartImagePath with the data's default
                ' chart width and height before it is set on Image01.
                report.ImagePath("Image01", GetCorrectionChartImagePath(imagePath, bizData.DefaltChartWidth, bizData.DefaltChartHeight))

                ' 顧問先ID
                report.Text("KomonsakiID", Me.UserContext.Komonsaki.KomonsakiID)
                ' 顧問先名
                report.Text("KomonsakiName", Me.UserContext.Komonsaki.Name)

                ' Period start and end print as Japanese era, year, month and day.
                ' ConvertGannen is applied to the year only.
                era = dateUtility.ToJapaneseEra(headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiJigyoNendoFrom)
                report.Text("FromJigyoNendoGGG", era.Era)                                       'FROM事業年度Ｇ
                report.Text("FromJigyoNendoYY", common.ConvertGannen(era.Year))                 'FROM事業年度年
                report.Text("FromJigyoNendoMM", era.Month)                                      'FROM事業年度月
                report.Text("FromJigyoNendoDD", era.Day)                                        'FROM事業年度日

                era = New JapaneseEra
                era = dateUtility.ToJapaneseEra(headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiJigyoNendoTo)
                report.Text("ToJigyoNendoGGG", era.Era)                                         'TO事業年度Ｇ
                report.Text("ToJigyoNendoYY", common.ConvertGannen(era.Year))                  'TO事業年度年
                report.Text("ToJigyoNendoMM", era.Month)                                        'TO事業年度月
                report.Text("ToJigyoNendoDD", era.Day)                                          'TO事業年度日

                ' The same GokiTanniKbn drives ConvertTanniKingaku below, so the unit label
                ' matches the scaled amounts.
                report.Text("Tanni", common.GetYenTanni(outputStyle.GokiTanniKbn))              '単位

                ' Headings run from oldest to newest: four periods back, three back, two back,
                ' previous and current. They match columns 1 to 5 below.
                report.Text("HidukeMidashi1", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderYonkiMae) '年月日見出し1
                report.Text("HidukeMidashi2", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderSankiMae) '年月日見出し2
                report.Text("HidukeMidashi3", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderZenzenki) '年月日見出し3
                report.Text("HidukeMidashi4", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderZenki)   '年月日見出し4
                report.Text("HidukeMidashi5", headerData.C_ZaiKb2GokiUriageRiekiKankeiHeader(0).HyojiHeaderToki)   '年月日見出し5

                ' Per-page reset. Nothing assigned to a Decimal gives 0.
                code = String.Empty
                num = String.Empty

                jodanhi_4kirokkokingaku_mae = Nothing
                jodanhi_4kirokkoSashihiki_mae = String.Empty

                jodanhi_3kirokkokingaku_mae = Nothing
                jodanhi_3kirokkoSashihiki_mae = String.Empty

                jodanhi_2kirokkokingaku = Nothing
                jodanhi_2kirokkoSashihiki = String.Empty

                jodanhi_1kirokkokingaku = Nothing
                jodanhi_1kirokkoSashihiki = String.Empty

                hikaku = Nothing
                hikakus = String.Empty

                shortKamoku = Nothing
                shortKamokus = String.Empty

                shukin_mae_3 = Nothing
                shukin_maes_3 = String.Empty

                shukin = Nothing
                shukins = String.Empty

                shukin_1 = Nothing
                shukin_1s = String.Empty

                shukin_mae = Nothing
                shukin_maes = String.Empty

                ztuki = Nothing
                ztukis = String.Empty

                zstukin = Nothing
                zstukins = String.Empty

                zstukin_1 = Nothing
                zstukin_1s = String.Empty

                zstukin_mae = Nothing
                zstukin_maes = String.Empty

                ' The empty filter selects every row, and sorting by KomokuShikibetsuID fixes
                ' the print order. A row's slot is its position in that order, not its ID.
                conData = DirectCast(contentsData.C_ZaiKb2GokiUriageRiekiKankei.Select("", "KomokuShikibetsuID ASC"), CZaiKb2GokiUriageRiekiKankeiData.C_ZaiKb2GokiUriageRiekiKankeiRow())
                For j = 0 To conData.Length - 1
                    ' Two-digit slot suffix: j = 0 gives "01", and j = 9 gives "10".
                    num = String.Format("{0:00}", j + 1)
                    report.Text("KamokuName#" & num, common.ReplaceSpace(conData(j).HyojiName))
                    ' An empty display name after ReplaceSpace switches every value on the
                    ' line to masks with no required digits, so a zero amount is not forced to
                    ' print. On named lines a zero amount prints as 0.
                    code = common.ReplaceSpace(conData(j).HyojiName)

                    ' Amounts are scaled to the style's unit before formatting. The length 19
                    ' equals the length of both amount masks.
                    jodanhi_4kirokkokingaku_mae = common.ConvertTanniKingaku(conData(j).YonkiMaeKingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        jodanhi_4kirokkoSashihiki_mae = Strings.RSetFormat(jodanhi_4kirokkokingaku_mae, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        jodanhi_4kirokkoSashihiki_mae = Strings.RSetFormat(jodanhi_4kirokkokingaku_mae, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku1#" & num, jodanhi_4kirokkoSashihiki_mae)

                    shortKamoku = conData(j).YonkiMaeUriageHi
                    ' A ratio uses the mask without required digits when the line has no name
                    ' or the ratio is 0. Otherwise it prints two decimals with a leading zero
                    ' within 9 characters, so 0.5 becomes 0.50.
                    If code.Equals(String.Empty) OrElse shortKamoku = 0 Then
                        shortKamokus = Strings.RSetFormat(shortKamoku, "######.##", 9, minusReplacement)
                    Else
                        shortKamokus = Strings.RSetFormat(shortKamoku, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi1#" & num, shortKamokus)

                    jodanhi_3kirokkokingaku_mae = common.ConvertTanniKingaku(conData(j).SankiMaeKingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        jodanhi_3kirokkoSashihiki_mae = Strings.RSetFormat(jodanhi_3kirokkokingaku_mae, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        jodanhi_3kirokkoSashihiki_mae = Strings.RSetFormat(jodanhi_3kirokkokingaku_mae, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku2#" & num, jodanhi_3kirokkoSashihiki_mae)

                    shukin_mae_3 = conData(j).SankiMaeUriageHi
                    If code.Equals(String.Empty) OrElse shukin_mae_3 = 0 Then
                        shukin_maes_3 = Strings.RSetFormat(shukin_mae_3, "######.##", 9, minusReplacement)
                    Else
                        shukin_maes_3 = Strings.RSetFormat(shukin_mae_3, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi2#" & num, shukin_maes_3)

                    ' Prior-year ratios start at the second column. The oldest column has only
                    ' an amount and a sales ratio.
                    ztuki = conData(j).SankiMaeZennenHi
                    If code.Equals(String.Empty) OrElse ztuki = 0 Then
                        ztukis = Strings.RSetFormat(ztuki, "######.##", 9, minusReplacement)
                    Else
                        ztukis = Strings.RSetFormat(ztuki, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Zennnenhi2#" & num, ztukis)

                    jodanhi_2kirokkokingaku = common.ConvertTanniKingaku(conData(j).ZenzenkiKingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        jodanhi_2kirokkoSashihiki = Strings.RSetFormat(jodanhi_2kirokkokingaku, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        jodanhi_2kirokkoSashihiki = Strings.RSetFormat(jodanhi_2kirokkokingaku, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku3#" & num, jodanhi_2kirokkoSashihiki)

                    shukin = conData(j).ZenzenkiUriageHi
                    If code.Equals(String.Empty) OrElse shukin = 0 Then
                        shukins = Strings.RSetFormat(shukin, "######.##", 9, minusReplacement)
                    Else
                        shukins = Strings.RSetFormat(shukin, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi3#" & num, shukins)

                    zstukin = conData(j).ZenzenkiZennenHi
                    If code.Equals(String.Empty) OrElse zstukin = 0 Then
                        zstukins = Strings.RSetFormat(zstukin, "######.##", 9, minusReplacement)
                    Else
                        zstukins = Strings.RSetFormat(zstukin, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Zennnenhi3#" & num, zstukins)

                    ' Fourth column: the amount comes from ZennenKingaku, and the ratios come
                    ' from ZenkiUriageHi and ZenkiZennenHi.
                    jodanhi_1kirokkokingaku = common.ConvertTanniKingaku(conData(j).ZennenKingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        jodanhi_1kirokkoSashihiki = Strings.RSetFormat(jodanhi_1kirokkokingaku, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        jodanhi_1kirokkoSashihiki = Strings.RSetFormat(jodanhi_1kirokkokingaku, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku4#" & num, jodanhi_1kirokkoSashihiki)

                    shukin_1 = conData(j).ZenkiUriageHi
                    If code.Equals(String.Empty) OrElse shukin_1 = 0 Then
                        shukin_1s = Strings.RSetFormat(shukin_1, "######.##", 9, minusReplacement)
                    Else
                        shukin_1s = Strings.RSetFormat(shukin_1, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi4#" & num, shukin_1s)

                    zstukin_1 = conData(j).ZenkiZennenHi
                    If code.Equals(String.Empty) OrElse zstukin_1 = 0 Then
                        zstukin_1s = Strings.RSetFormat(zstukin_1, "######.##", 9, minusReplacement)
                    Else
                        zstukin_1s = Strings.RSetFormat(zstukin_1, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Zennnenhi4#" & num, zstukin_1s)

                    ' The fifth column holds the current period's Kingaku, UriageHi and
                    ' ZennenHi.
                    hikaku = common.ConvertTanniKingaku(conData(j).Kingaku, outputStyle.GokiTanniKbn)
                    If code.Equals(String.Empty) Then
                        hikakus = Strings.RSetFormat(hikaku, "###,###,###,###,###", 19, minusReplacement)
                    Else
                        hikakus = Strings.RSetFormat(hikaku, "###,###,###,###,##0", 19, minusReplacement)
                    End If
                    report.Text("Kingaku5#" & num, hikakus)

                    shukin_mae = conData(j).UriageHi
                    If code.Equals(String.Empty) OrElse shukin_mae = 0 Then
                        shukin_maes = Strings.RSetFormat(shukin_mae, "######.##", 9, minusReplacement)
                    Else
                        shukin_maes = Strings.RSetFormat(shukin_mae, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Uriagehi5#" & num, shukin_maes)
                    zstukin_mae = conData(j).ZennenHi
                    If code.Equals(String.Empty) OrElse zstukin_mae = 0 Then
                        zstukin_maes = Strings.RSetFormat(zstukin_mae, "######.##", 9, minusReplacement)
                    Else
                        zstukin_maes = Strings.RSetFormat(zstukin_mae, "#####0.00", 9, minusReplacement)
                    End If
                    report.Text("Zennnenhi5#" & num, zstukin_maes)
                Next

                ' フォームを閉じる
                report.FormClose()
                ' Cleared after the normal close so the Finally block does not close the form
                ' twice.
                formOpenFlg = False

            Next

        Catch ex As Exception
            ' Rethrows with the original stack trace. The Finally block still closes an open
            ' form as the exception leaves.
            Throw
        Finally
            ' True only when an exception came after FormOpen and before the normal FormClose.
            If formOpenFlg Then
                report.FormClose()
            End If
        End Try
    End Sub
End Class
