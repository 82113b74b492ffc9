' Builds the break-even comparison report. PrintReport walks each GraphImageDataHolder in
' info.Customize and opens one form per holder. For each form it prints the header texts and two
' chart images, then passes the detail rows and the first header row to either SetShiteiTsukiData
' or SetKessanTsukiData. The choice rests on ShiteiTsukisu on the first header row: 13 selects the
' ZaiKbHikakuSonnekiBunkitenOutputEdit2 form and SetKessanTsukiData, and any other value selects
' the regular form and SetShiteiTsukiData. Both setters sort the detail rows by
' KomokuShikibetsuID, write one numbered field set per row, and then write the summary Komento
' fields. Unit conversion, spacing, the minus flag and year conversion come from one lazily
' created ZaiKbReportCommonUtil.
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Zai = Jalnorex.Ixvorio.Zai
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Kb.Data

''' <summary>
''' Derives from ZaiFwEditBase. DrawInfo, PositionSetting, GetCorrectionChartImagePath and
''' UserContext, used below, are not defined in this class and come from the base chain. OutputEdit
''' is the override through which output starts.
''' </summary>
Public Class ZaiKbHikakuSonnekiBunkitenOutputEdit
    Inherits Zai.Fw.Report.ZaiFwEditBase
    ''' <summary>
    ''' Backing field for kbReportCommon. It stays Nothing until the property is first read.
    ''' </summary>
    Private _kbReportCommon As ZaiKbReportCommonUtil
    ''' <summary>
    ''' Creates the helper on first access and returns that same instance on every later read for
    ''' this edit object. PrintReport and both setters therefore share one helper.
    ''' </summary>
    Private ReadOnly Property kbReportCommon() As ZaiKbReportCommonUtil
        Get
            If _kbReportCommon Is Nothing Then
                _kbReportCommon = New ZaiKbReportCommonUtil
            End If
            Return _kbReportCommon
        End Get
    End Property

    Public Sub New()

    End Sub

    ''' <summary>
    ''' 帳票編集処理
    ''' </summary>
    ''' <param name="report">エンジン</param>
    ''' <param name="info">帳票情報</param>
    ''' <remarks></remarks>
    Public Overrides Sub OutputEdit(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)
        ' All output is delegated to PrintReport. info.Customize must hold a List(Of
        ' GraphImageDataHolder), and each holder's BaseData must be a
        ' ZaiKb2HikakuSonnekiBunkitenData; otherwise the casts there throw.
        Me.PrintReport(report, info)
    End Sub

    ''' <summary>
    ''' 帳票内容印刷
    ''' </summary>
    ''' <param name="report">エンジン</param>
    ''' <param name="info">帳票情報</param>
    ''' <remarks></remarks>
    Private Sub PrintReport(ByVal report As Framework.Report.Engine.EngineBase, ByVal info As OutputInfoItem)
        ' Records whether a form is currently open, so the Finally block closes a form only when
        ' an exception interrupts a page. In DEBUG builds the Try block is compiled out, so an
        ' exception leaves the method without that cleanup.
        Dim isOpen As Boolean = False
#If Not DEBUG Then
        Try
#End If
            Dim data As Kb.Data.ZaiKb2HikakuSonnekiBunkitenData = Nothing
            Dim headerData As Kb.Data.CZaiKb2HikakuSonnekiBunkitenHeaderData = Nothing
            Dim hikakuSonnekiBunkitenHeaderData As Kb.Data.CZaiKb2HikakuSonnekiBunkitenData = Nothing
            Dim reportDataRow As Zai.Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow = Nothing
            Dim japaneseEra As Framework.Library.JapaneseEra = Nothing
            Dim isMinusReplacement As Boolean = False
            Dim dateUtil As New Framework.Library.DateUtil
            ' Runs once per holder, and each holder yields its own form: the form is opened near
            ' the top of this body and closed at its end. An empty list produces no output.
            ' info.Customize is cast again at every access rather than kept in a local.
            For i As Integer = 0 To CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder)).Count - 1
                data = CType(CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))(i).BaseData, Kb.Data.ZaiKb2HikakuSonnekiBunkitenData)
                headerData = data.Header
                hikakuSonnekiBunkitenHeaderData = data.Data
                ' Only the first style row is read, so the style table needs at least one row. The
                ' same applies to the header table read just below. BunkiTanniKbn on this row
                ' later sets the unit text and the unit conversion of detail amounts.
                reportDataRow = data.Style.M_ZaiOutputStyle(0)
                isMinusReplacement = Me.kbReportCommon.GetMinusReplacement(reportDataRow.ShosaiFugoKbn)
                '対象期のヘッダーデータを作成
                Dim hikakuSonnekiBunkitenHeaderRow As Kb.Data.CZaiKb2HikakuSonnekiBunkitenHeaderData.C_ZaiKb2HikakuSonnekiBunkitenHeaderRow = headerData.C_ZaiKb2HikakuSonnekiBunkitenHeader(0)

                ' The form chosen here must provide the field names written by the setter chosen
                ' at the later ShiteiTsukisu test. The same test also drives the period text, so
                ' all three tests have to stay in step. For example, a value of 13 means Edit2,
                ' the settlement period text and SetKessanTsukiData.
                If hikakuSonnekiBunkitenHeaderRow.ShiteiTsukisu = 13 Then
                    report.FormOpen("ZaiKbHikakuSonnekiBunkitenOutputEdit2", True)
                Else
                    report.FormOpen("ZaiKbHikakuSonnekiBunkitenOutputEdit", True)
                End If


                ' Set immediately after FormOpen, so a failure anywhere in the page body is
                ' covered by the close in Finally.
                isOpen = True

                ' Layers A and B are set before any drawing. DrawInfo and PositionSetting are then
                ' called against the form opened above, and only after FormOpen and LayerSet.
                report.LayerSet("A,B")

                Me.DrawInfo(report, info, info.ClassName, "", 0, False)

                Me.PositionSetting(report, info, info.ClassName)

                ' Both paths start empty. If no graph image has the matching ControlName,
                ' GetCorrectionChartImagePath receives an empty string for that slot.
                Dim imagePath As String = String.Empty
                Dim imagePathTokizenki As String = String.Empty
                ' Scans every graph image of the current holder. If two images share a
                ' ControlName, the later one overwrites the earlier path, so the last match wins.
                For j As Integer = 0 To CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))(i).GraphImages.Count - 1
                    ' ConrolNameでコントロールを特定
                    If CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))(i).GraphImages(j).ControlName.Equals("uclZaiKb2HikakuSonnekiBunkitenToki") Then
                        ' ReportCommonInfo.Instance.Color picks the colour path; when it is False,
                        ' the monochrome path of the same image is used. The Zenki branch below
                        ' follows the same rule.
                        If ReportCommonInfo.Instance.Color Then
                            imagePathTokizenki = CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))(i).GraphImages(j).GraphImagePath
                        Else
                            imagePathTokizenki = CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))(i).GraphImages(j).GraphImagePath_Monochrome
                        End If
                    ElseIf CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))(i).GraphImages(j).ControlName.Equals("uclZaiKb2HikakuSonnekiBunkitenZenki") Then
                        If ReportCommonInfo.Instance.Color Then
                            imagePath = CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))(i).GraphImages(j).GraphImagePath
                        Else
                            imagePath = CType(info.Customize, List(Of Framework.UI.GraphImageDataHolder))(i).GraphImages(j).GraphImagePath_Monochrome
                        End If
                    End If
                Next

                'チャート画像は標準的な幅、高さを指定
                report.ImagePath("Image01", Me.GetCorrectionChartImagePath(imagePath, data.DefaltChartWidth, data.DefaltChartHeight))
                ' Image01 receives the Zenki control's chart and Image02 the Toki control's chart,
                ' which is held in imagePathTokizenki. Both are sized with DefaltChartWidth and
                ' DefaltChartHeight from the data set, not with the size of the captured image.
                report.ImagePath("Image02", Me.GetCorrectionChartImagePath(imagePathTokizenki, data.DefaltChartWidth, data.DefaltChartHeight))

                '－－－－－－－－－－－－－－ヘッダー部分 開始－－－－－－－－－－－－－－
                'タイトル部分
                report.Text("KomonsakiID", Me.UserContext.Komonsaki.KomonsakiID)
                report.Text("KomonsakiName", Me.UserContext.Komonsaki.Name)
                ' The title date comes from HyojiJigyoNendo on the first header row, split into
                ' era, year, month and day. Only the year passes through ConvertGannen; the month
                ' and day are printed as ToJapaneseEra returns them.
                japaneseEra = dateUtil.ToJapaneseEra(headerData.C_ZaiKb2HikakuSonnekiBunkitenHeader(0).HyojiJigyoNendo)
                report.Text("TeishutsuGengo", japaneseEra.Era)
                report.Text("TeishutsuNen", Me.kbReportCommon.ConvertGannen(japaneseEra.Year))
                report.Text("TeishutsuTsuki", japaneseEra.Month)
                report.Text("TeishutsuHi", japaneseEra.Day)

                ' A count of 13 prints fixed period text. Any other count is inserted into the
                ' month text below.
                If hikakuSonnekiBunkitenHeaderRow.ShiteiTsukisu = 13 Then
                    report.Text("TeishutsuKikan", "（今期決算月目）")
                Else
                    ' The {0:##} pattern prints the count without padding: 6 gives （今期6ヶ月目） and 12
                    ' gives （今期12ヶ月目）. Under .NET custom formatting a count of 0 prints no digit
                    ' at all.
                    report.Text("TeishutsuKikan", String.Format("（今期{0:##}ヶ月目）", hikakuSonnekiBunkitenHeaderRow.ShiteiTsukisu))
                End If


                '単位
                report.Text("Tanni", Me.kbReportCommon.GetYenTanni(reportDataRow.BunkiTanniKbn))

                '比較期間（ヘッダー）
                report.Text("DateZenki", hikakuSonnekiBunkitenHeaderRow.HyojiHeaderZenki)
                report.Text("DateToki", hikakuSonnekiBunkitenHeaderRow.HyojiHeaderToki)




                ' Repeats the ShiteiTsukisu = 13 test for the data section. Both setters receive
                ' the first header row, the detail table and the style row, and they write only
                ' fields of the form opened above.
                If hikakuSonnekiBunkitenHeaderRow.ShiteiTsukisu = 13 Then
                    Me.SetKessanTsukiData(report, headerData.C_ZaiKb2HikakuSonnekiBunkitenHeader(0), hikakuSonnekiBunkitenHeaderData, reportDataRow)
                Else
                    '比較損益分岐点データ設定処理
                    Me.SetShiteiTsukiData(report, headerData.C_ZaiKb2HikakuSonnekiBunkitenHeader(0), hikakuSonnekiBunkitenHeaderData, reportDataRow)

                End If
                ' Closing here and clearing isOpen before the next holder stops Finally from
                ' closing an already closed form when a later holder fails.
                report.FormClose()
                isOpen = False
            Next
#If Not DEBUG Then
        Catch ex As Exception
            ' Rethrows the original exception. The Finally block below still runs before the
            ' exception leaves this method.
            Throw
        Finally
            'エラー時にフォームが開いていればクローズする
            If isOpen Then
                report.FormClose()
            End If
        End Try
#End If
    End Sub

    ''' <summary>
    ''' 帳票部分月数データ部設定
    ''' </summary>
    ''' <param name="report">エンジン</param>
    ''' <param name="hikakuSonnekiBunkitenHeaderRow">比較損益分岐点表示部分状態データRow</param>
    ''' <param name="hikakuSonnekiBunkitenData">比較損益分岐点表示部分状態データ</param>
    ''' <param name="reportDataRow">帳票表示部分状態</param>
    ''' <remarks></remarks>
    Private Sub SetShiteiTsukiData(ByVal report As Framework.Report.Engine.EngineBase _
                                   , ByVal hikakuSonnekiBunkitenHeaderRow As Kb.Data.CZaiKb2HikakuSonnekiBunkitenHeaderData.C_ZaiKb2HikakuSonnekiBunkitenHeaderRow _
                                   , ByVal hikakuSonnekiBunkitenData As Kb.Data.CZaiKb2HikakuSonnekiBunkitenData _
                                   , ByVal reportDataRow As Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow)
        '--------------------------まず最初にKomokuShikibetsuID列の内容をキーにソートしている。
        Dim hikakuSonnekiBunkitenRows() As Kb.Data.CZaiKb2HikakuSonnekiBunkitenData.C_ZaiKb2HikakuSonnekiBunkitenRow = _
            CType(hikakuSonnekiBunkitenData.C_ZaiKb2HikakuSonnekiBunkiten, DataTable).Select("", "KomokuShikibetsuID ASC")
        '2014/05/01 INQUIRY[053] C001への対応
        Dim isOpen As Boolean = Me.kbReportCommon.GetMinusReplacement(reportDataRow.ShosaiFugoKbn)
        '2014/06/23 INQUIRY[189]
        Dim tanniKbn As String = reportDataRow.BunkiTanniKbn
        '2014/06/23 INQUIRY[189]
        Dim TargetNO As String = String.Empty 'カウント
        ' The local isOpen declared above is not form state. It holds GetMinusReplacement for
        ' ShosaiFugoKbn and is the last argument of every RSetFormat call in this method. Per row,
        ' H fields take Hassei values and R fields take Ruikei values; suffix 1 is Zennen, 2 is
        ' Togetsu and 3 is Zenkihi. These three Text variables serve only the Komento fields after
        ' the loop.
        Dim zenkihiHasseiKingakuText As String = String.Empty
        Dim zenkihiRuikeiKingakuText As String = String.Empty
        Dim zenkihiRuikeiNobiRitsuText As String = String.Empty

        ' Scratch holders for header totals. Each one is overwritten immediately before the next
        ' Komento value is formatted.
        Dim shikibetuID_ICHI As Decimal = 0
        Dim shikibetuID_NI As Decimal = 0
        Dim shikibetuID_SAN As Decimal = 0

        ' Per-row buffers. Each Decimal holds a value and its Text twin holds the padded string.
        ' Both are overwritten on every row, so nothing carries from one row to the next.
        Dim zenkiHasseiKingakuBuffer As Decimal = 0
        Dim zenkiHasseiKingakuTextBuffer As String = String.Empty
        Dim zenkiHasseiUriageHiBuffer As Decimal = 0
        Dim zenkiHasseiUriageHiTextBuffer As String = String.Empty
        Dim zenkiRuikeiKingakuBuffer As Decimal = 0
        Dim zenkiRuikeiKingakuTextBuffer As String = String.Empty
        Dim zenkiRuikeiUriageHiBuffer As Decimal = 0
        Dim zenkiRuikeiUriageHiTextBuffer As String = String.Empty
        Dim togetsuHasseiKingakuBuffer As Decimal = 0
        Dim togetsuHasseiKingakuTextBuffer As String = String.Empty
        Dim togetsuHasseiUriageHiBuffer As Decimal = 0
        Dim togetsuHasseiUriageHiTextBuffer As String = String.Empty
        Dim togetsuRuikeiKingakuBuffer As Decimal = 0
        Dim togetsuRuikeiKingakuTextBuffer As String = String.Empty
        Dim togetsuRuikeiUriageHiBuffer As Decimal = 0
        Dim togetsuRuikeiUriageHiTextBuffer As String = String.Empty
        Dim zenkihiHasseiKingakuBuffer As Decimal = 0
        Dim zenkihiHasseiKingakuTextBuffer As String = String.Empty
        Dim zenkihiHasseiNobiRitsuBuffer As Decimal = 0
        Dim zenkihiHasseiNobiRitsuTextBuffer As String = String.Empty
        Dim zenkihiRuikeiKingakuBuffer As Decimal = 0
        Dim zenkihiRuikeiKingakuTextBuffer As String = String.Empty
        Dim zenkihiRuikeiNobiRitsuBuffer As Decimal = 0
        Dim zenkihiRuikeiNobiRitsuTextBuffer As String = String.Empty


        '項目（データ部分）１行目
        For i As Integer = 0 To CType(hikakuSonnekiBunkitenRows.Length - 1, Integer)
            ' Row i becomes a suffix of at least two digits: i = 0 gives #01 and i = 9 gives #10,
            ' while a 100th row would give #100. Because the rows are sorted by
            ' KomokuShikibetsuID, that sort order decides which item lands in which numbered
            ' field.
            TargetNO = String.Format("{0:00}", i + 1)

            '勘定科目名
            report.Text("KamokuName" + "#" + TargetNO, Me.kbReportCommon.ReplaceSpace(hikakuSonnekiBunkitenRows(i).HyojiName))

            '2014/05/01 INQUIRY[053] C001への対応
            zenkiHasseiKingakuBuffer = kbReportCommon.ConvertTanniKingaku(hikakuSonnekiBunkitenRows(i).ZennenHassei, tanniKbn)
            '2014/06/23 INQUIRY[189]
            zenkiHasseiKingakuTextBuffer = Strings.RSetFormat(zenkiHasseiKingakuBuffer, "####,###,###,###", 16, isOpen)
            '2014/06/23 INQUIRY[189]
            report.Text("HKingaku1" + "#" + TargetNO, zenkiHasseiKingakuTextBuffer)
            '前期発生売上高比率
            zenkiHasseiUriageHiBuffer = hikakuSonnekiBunkitenRows(i).ZennenHasseiUriageHi
            ' Ratios are printed as read, without ConvertTanniKingaku. The pattern depends on the
            ' value: exactly 0 uses ######.##, which has no mandatory digit, and any other value
            ' uses #####0.00, which has a units digit and two fixed decimals. Both patterns are 9
            ' characters, matching the width argument. Every ratio in both setters uses this pair.
            If zenkiHasseiUriageHiBuffer = 0 Then
                zenkiHasseiUriageHiTextBuffer = Strings.RSetFormat(zenkiHasseiUriageHiBuffer, "######.##", 9, isOpen)
            Else
                zenkiHasseiUriageHiTextBuffer = Strings.RSetFormat(zenkiHasseiUriageHiBuffer, "#####0.00", 9, isOpen)
            End If
            ' Hassei amounts are padded to 16 characters with ####,###,###,### (13 digits and 3
            ' commas), which has no mandatory digit. Ruikei amounts, below, use
            ' ###,###,###,###,##0 (15 digits and 4 commas, 19 characters), which ends in a
            ' mandatory 0.
            report.Text("HUriagehi1" + "#" + TargetNO, zenkiHasseiUriageHiTextBuffer)
            '2014/05/01 INQUIRY[053] C001への対応
            zenkiRuikeiKingakuBuffer = kbReportCommon.ConvertTanniKingaku(hikakuSonnekiBunkitenRows(i).ZennenRuikei, tanniKbn)
            '2014/06/23 INQUIRY[189]
            zenkiRuikeiKingakuTextBuffer = Strings.RSetFormat(zenkiRuikeiKingakuBuffer, "###,###,###,###,##0", 19, isOpen)
            '2014/06/23 INQUIRY[189]
            report.Text("RKingaku1" + "#" + TargetNO, zenkiRuikeiKingakuTextBuffer)
            '前期累計売上高比率
            zenkiRuikeiUriageHiBuffer = hikakuSonnekiBunkitenRows(i).ZennenRuikeiUriageHi
            If zenkiRuikeiUriageHiBuffer = 0 Then
                zenkiRuikeiUriageHiTextBuffer = Strings.RSetFormat(zenkiRuikeiUriageHiBuffer, "######.##", 9, isOpen)
            Else
                zenkiRuikeiUriageHiTextBuffer = Strings.RSetFormat(zenkiRuikeiUriageHiBuffer, "#####0.00", 9, isOpen)
            End If
            report.Text("RUriagehi1" + "#" + TargetNO, zenkiRuikeiUriageHiTextBuffer)
            '2014/05/01 INQUIRY[053] C001への対応
            togetsuHasseiKingakuBuffer = kbReportCommon.ConvertTanniKingaku(hikakuSonnekiBunkitenRows(i).TogetsuHassei, tanniKbn)
            '2014/06/23 INQUIRY[189]
            togetsuHasseiKingakuTextBuffer = Strings.RSetFormat(togetsuHasseiKingakuBuffer, "####,###,###,###", 16, isOpen)
            '2014/06/23 INQUIRY[189]
            report.Text("HKingaku2" + "#" + TargetNO, togetsuHasseiKingakuTextBuffer)
            '当月発生売上高比率
            togetsuHasseiUriageHiBuffer = hikakuSonnekiBunkitenRows(i).TogetsuHasseiUriageHi
            If togetsuHasseiUriageHiBuffer = 0 Then
                togetsuHasseiUriageHiTextBuffer = Strings.RSetFormat(togetsuHasseiUriageHiBuffer, "######.##", 9, isOpen)
            Else
                togetsuHasseiUriageHiTextBuffer = Strings.RSetFormat(togetsuHasseiUriageHiBuffer, "#####0.00", 9, isOpen)
            End If
            report.Text("HUriagehi2" + "#" + TargetNO, togetsuHasseiUriageHiTextBuffer)
            '2014/05/01 INQUIRY[053] C001への対応
            togetsuRuikeiKingakuBuffer = kbReportCommon.ConvertTanniKingaku(hikakuSonnekiBunkitenRows(i).TogetsuRuikei, tanniKbn)
            '2014/06/23 INQUIRY[189]
            togetsuRuikeiKingakuTextBuffer = Strings.RSetFormat(togetsuRuikeiKingakuBuffer, "###,###,###,###,##0", 19, isOpen)
            '2014/06/23 INQUIRY[189]
            report.Text("RKingaku2" + "#" + TargetNO, togetsuRuikeiKingakuTextBuffer)
            '当月累計売上高比率
            togetsuRuikeiUriageHiBuffer = hikakuSonnekiBunkitenRows(i).TogetsuRuikeiUriageHi
            If togetsuRuikeiUriageHiBuffer = 0 Then
                togetsuRuikeiUriageHiTextBuffer = Strings.RSetFormat(togetsuRuikeiUriageHiBuffer, "######.##", 9, isOpen)
            Else
                togetsuRuikeiUriageHiTextBuffer = Strings.RSetFormat(togetsuRuikeiUriageHiBuffer, "#####0.00", 9, isOpen)
            End If
            report.Text("RUriagehi2" + "#" + TargetNO, togetsuRuikeiUriageHiTextBuffer)
            '2014/05/01 INQUIRY[053] C001への対応
            zenkihiHasseiKingakuBuffer = kbReportCommon.ConvertTanniKingaku(hikakuSonnekiBunkitenRows(i).ZenkihiHassei, tanniKbn)
            '2014/06/23 INQUIRY[189]
            zenkihiHasseiKingakuTextBuffer = Strings.RSetFormat(zenkihiHasseiKingakuBuffer, "####,###,###,###", 16, isOpen)
            '2014/06/23 INQUIRY[189]
            report.Text("HKingaku3" + "#" + TargetNO, zenkihiHasseiKingakuTextBuffer)

            zenkihiHasseiNobiRitsuBuffer = hikakuSonnekiBunkitenRows(i).ZenkihiHasseiNobiRitsu
            ' Same zero test as the other ratios. A stored growth rate of exactly 0 takes the
            ' pattern without mandatory digits.
            If zenkihiHasseiNobiRitsuBuffer = 0 Then
                zenkihiHasseiNobiRitsuTextBuffer = Strings.RSetFormat(zenkihiHasseiNobiRitsuBuffer, "######.##", 9, isOpen)
            Else
                zenkihiHasseiNobiRitsuTextBuffer = Strings.RSetFormat(zenkihiHasseiNobiRitsuBuffer, "#####0.00", 9, isOpen)
            End If
            report.Text("HNobiritsu" + "#" + TargetNO, zenkihiHasseiNobiRitsuTextBuffer)

            '2014/05/01 INQUIRY[053] C001への対応
            zenkihiRuikeiKingakuBuffer = kbReportCommon.ConvertTanniKingaku(hikakuSonnekiBunkitenRows(i).ZenkihiRuikei, tanniKbn)
            '2014/06/23 INQUIRY[189]
            zenkihiRuikeiKingakuTextBuffer = Strings.RSetFormat(zenkihiRuikeiKingakuBuffer, "###,###,###,###,##0", 19, isOpen)
            '2014/06/23 INQUIRY[189]
            report.Text("RKingaku3" + "#" + TargetNO, zenkihiRuikeiKingakuTextBuffer)

            zenkihiRuikeiNobiRitsuBuffer = hikakuSonnekiBunkitenRows(i).ZenkihiRuikeiNobiRitsu
            If zenkihiRuikeiNobiRitsuBuffer = 0 Then
                zenkihiRuikeiNobiRitsuTextBuffer = Strings.RSetFormat(zenkihiRuikeiNobiRitsuBuffer, "######.##", 9, isOpen)
            Else
                zenkihiRuikeiNobiRitsuTextBuffer = Strings.RSetFormat(zenkihiRuikeiNobiRitsuBuffer, "#####0.00", 9, isOpen)
            End If
            report.Text("RNobiritsu" + "#" + TargetNO, zenkihiRuikeiNobiRitsuTextBuffer)
        Next

        '2014/05/01 INQUIRY[053] C001への対応
        '項目：当月の売上
        shikibetuID_ICHI = hikakuSonnekiBunkitenHeaderRow.ComTogetsuUriage
        ' Summary totals are formatted straight from the header row without ConvertTanniKingaku,
        ' unlike the detail amounts. The month summaries use ####,###,###,##0, which is also 16
        ' characters but, unlike the detail Hassei pattern, ends in a mandatory 0.
        zenkihiHasseiKingakuText = Strings.RSetFormat(shikibetuID_ICHI, "####,###,###,##0", 16, isOpen)
        report.Text("Komento1#01", zenkihiHasseiKingakuText)

        '項目：全期計
        shikibetuID_ICHI = hikakuSonnekiBunkitenHeaderRow.ComZenkiKingakuUriage
        zenkihiHasseiKingakuText = Strings.RSetFormat(shikibetuID_ICHI, "####,###,###,##0", 16, isOpen)
        report.Text("Komento1#02", zenkihiHasseiKingakuText)

        '項目：売上上昇率
        shikibetuID_ICHI = hikakuSonnekiBunkitenHeaderRow.ComUriageNobiRitsu
        ' Summary growth rates always use #####0.00; unlike the detail ratios, there is no zero
        ' test here.
        zenkihiHasseiKingakuText = Strings.RSetFormat(shikibetuID_ICHI, "#####0.00", 9, isOpen)
        report.Text("Komento1#03", zenkihiHasseiKingakuText)

        '項目：売上上昇率（文字列）
        report.Text("Komento1#04", hikakuSonnekiBunkitenHeaderRow.ComUriageNobiRitsuText)
        '項目：限界利益
        shikibetuID_NI = hikakuSonnekiBunkitenHeaderRow.ComTogetsuGenkaiRieki
        zenkihiRuikeiKingakuText = Strings.RSetFormat(shikibetuID_NI, "####,###,###,##0", 16, isOpen)
        report.Text("Komento2#01", zenkihiRuikeiKingakuText)
        '項目：固定費
        shikibetuID_NI = hikakuSonnekiBunkitenHeaderRow.ComTogetsuKoteiHi
        zenkihiRuikeiKingakuText = Strings.RSetFormat(shikibetuID_NI, "####,###,###,##0", 16, isOpen)
        report.Text("Komento2#02", zenkihiRuikeiKingakuText)
        '項目：差引額
        shikibetuID_NI = hikakuSonnekiBunkitenHeaderRow.ComTogetsuSashihikiGaku
        zenkihiRuikeiKingakuText = Strings.RSetFormat(shikibetuID_NI, "####,###,###,##0", 16, isOpen)
        report.Text("Komento2#03", zenkihiRuikeiKingakuText)
        '項目：差引額（文字列）
        report.Text("Komento2#04", hikakuSonnekiBunkitenHeaderRow.ComTogetsuSashihikiGakuText)
        '項目：累計の売上高
        shikibetuID_SAN = hikakuSonnekiBunkitenHeaderRow.ComRuikeiUriage
        ' Cumulative summary values switch to the 19-character pattern, matching the width of the
        ' detail Ruikei amounts.
        zenkihiRuikeiNobiRitsuText = Strings.RSetFormat(shikibetuID_SAN, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento3#01", zenkihiRuikeiNobiRitsuText)
        '項目：累計の売上高
        shikibetuID_SAN = hikakuSonnekiBunkitenHeaderRow.ComRuikeiZenkiKingakuUriage
        zenkihiRuikeiNobiRitsuText = Strings.RSetFormat(shikibetuID_SAN, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento3#02", zenkihiRuikeiNobiRitsuText)
        '項目：売上上昇率
        shikibetuID_SAN = hikakuSonnekiBunkitenHeaderRow.ComRuikeiUriageNobiRitsu
        zenkihiRuikeiNobiRitsuText = Strings.RSetFormat(shikibetuID_SAN, "#####0.00", 9, isOpen)
        ' Numbering jumps from Komento3#02 to Komento4#01. Komento4 therefore holds the cumulative
        ' growth rate, its text, the marginal profit and the fixed cost, and the form must define
        ' these exact names.
        report.Text("Komento4#01", zenkihiRuikeiNobiRitsuText)
        '項目：売上上昇率
        report.Text("Komento4#02", hikakuSonnekiBunkitenHeaderRow.ComRuikeiUriageNobiRitsuText)
        '項目：限界利益
        shikibetuID_SAN = hikakuSonnekiBunkitenHeaderRow.ComRuikeiGenkaiRieki
        zenkihiRuikeiNobiRitsuText = Strings.RSetFormat(shikibetuID_SAN, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento4#03", zenkihiRuikeiNobiRitsuText)
        '項目：固定費
        shikibetuID_SAN = hikakuSonnekiBunkitenHeaderRow.ComRuikeiKoteiHi
        zenkihiRuikeiNobiRitsuText = Strings.RSetFormat(shikibetuID_SAN, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento4#04", zenkihiRuikeiNobiRitsuText)
        '項目：差引額
        shikibetuID_SAN = hikakuSonnekiBunkitenHeaderRow.ComRuikeiSashihikiGaku
        zenkihiRuikeiNobiRitsuText = Strings.RSetFormat(shikibetuID_SAN, "###,###,###,###,##0", 19, isOpen)
        ' The cumulative difference and its text go to Komento5#01 and #02, completing the
        ' cumulative block.
        report.Text("Komento5#01", zenkihiRuikeiNobiRitsuText)
        '項目：差引額（文字列）
        report.Text("Komento5#02", hikakuSonnekiBunkitenHeaderRow.ComRuikeiSashihikiGakuText)

        ' Both previous-period labels receive the same ConvertDateZenki result for
        ' BunkiZenkiOutput on the style row, so the month summary and the cumulative summary show
        ' identical text.
        report.Text("Komento1#01_1", kbReportCommon.ConvertDateZenki(reportDataRow.BunkiZenkiOutput))
        report.Text("Komento3#01_1", kbReportCommon.ConvertDateZenki(reportDataRow.BunkiZenkiOutput))

    End Sub

    ''' <summary>
    ''' 帳票部分決算期データ部設定
    ''' </summary>
    ''' <param name="report">エンジン</param>
    ''' <param name="hikakuSonnekiBunkitenHeaderRow">比較損益分岐点表示部分状態データRow</param>
    ''' <param name="hikakuSonnekiBunkitenData">比較損益分岐点表示部分状態データ</param>
    ''' <param name="reportDataRow">帳票表示部分状態</param>
    ''' <remarks></remarks>
    Private Sub SetKessanTsukiData(ByVal report As Framework.Report.Engine.EngineBase _
                               , ByVal hikakuSonnekiBunkitenHeaderRow As Kb.Data.CZaiKb2HikakuSonnekiBunkitenHeaderData.C_ZaiKb2HikakuSonnekiBunkitenHeaderRow _
                               , ByVal hikakuSonnekiBunkitenData As Kb.Data.CZaiKb2HikakuSonnekiBunkitenData _
                               , ByVal reportDataRow As Fw.Data.ZaiOutputStyleData.M_ZaiOutputStyleRow)
        '--------------------------まず最初にKomokuShikibetsuID列の内容をキーにソートしている。
        Dim hikakuSonnekiBunkitenRows() As Kb.Data.CZaiKb2HikakuSonnekiBunkitenData.C_ZaiKb2HikakuSonnekiBunkitenRow = _
            CType(hikakuSonnekiBunkitenData.C_ZaiKb2HikakuSonnekiBunkiten, DataTable).Select("", "KomokuShikibetsuID ASC")
        '2014/05/01 INQUIRY[053] C001への対応
        Dim isOpen As Boolean = Me.kbReportCommon.GetMinusReplacement(reportDataRow.ShosaiFugoKbn)
        '2014/06/23 INQUIRY[189]
        Dim tanniKbn As String = reportDataRow.BunkiTanniKbn
        '2014/06/23 INQUIRY[189]
        Dim shikibetuID_ICHI As Decimal = 0
        ' Settlement-month layout. Each sorted row writes Kingaku1 and Uriagehi1 from the previous
        ' term, Kingaku2 and Uriagehi2 from the current term, and Kingaku3 and Nobiritsu from the
        ' change. There is no H/R split, and all three amounts use the 19-character pattern. As in
        ' SetShiteiTsukiData, the local isOpen holds the GetMinusReplacement flag passed to
        ' RSetFormat.
        Dim shikibetuID_NI As Decimal = 0
        Dim shikibetuID_SAN As Decimal = 0
        Dim shikibetuID_YON As Decimal = 0
        Dim shikibetuID_GO As Decimal = 0
        Dim shikibetuID_ROKU As Decimal = 0
        Dim shikibetuID_NANA As Decimal = 0
        Dim shikibetuID_HACHI As Decimal = 0
        Dim shikibetuID_KYU As Decimal = 0
        ' Declared without initial values. Each is assigned inside the loop before it is read, and
        ' some Text variables are later reused for Komento fields.
        Dim kessanZenkiKingaku As Decimal
        Dim kessanZenkiKingakuText As String = String.Empty
        Dim kessanZenkiKingakuUriageHi As Decimal
        Dim kessanZenkiKingakuUriageHiText As String = String.Empty
        Dim kessanTokiKingaku As Decimal
        Dim kessanTokiKingakuText As String = String.Empty
        Dim kessanTokiKingakuUriageHi As Decimal
        Dim kessanTokiKingakuUriageHiText As String = String.Empty
        Dim kessanZenkihiZougenGaku As Decimal
        Dim kessanZenkihiZougenGakuText As String = String.Empty
        Dim kessanZenkihiNobiRitsu As Decimal
        Dim kessanZenkihiNobiRitsuText As String = String.Empty

        Dim TargetNO As String = String.Empty 'カウント

        '項目（データ部分）１行目
        For i As Integer = 0 To CType(hikakuSonnekiBunkitenRows.Length - 1, Integer)
            ' Same numbering as the month layout: i = 0 writes KamokuName#01, Kingaku1#01 and the
            ' rest of that set.
            TargetNO = String.Format("{0:00}", i + 1)

            '勘定科目名
            report.Text("KamokuName" + "#" + TargetNO, Me.kbReportCommon.ReplaceSpace(hikakuSonnekiBunkitenRows(i).HyojiName))
            '2014/05/01 INQUIRY[053] C001への対応
            kessanZenkiKingaku = kbReportCommon.ConvertTanniKingaku(hikakuSonnekiBunkitenRows(i).KessanZenkiKingaku, tanniKbn)
            '2014/06/23 INQUIRY[189]
            kessanZenkiKingakuText = Strings.RSetFormat(kessanZenkiKingaku, "###,###,###,###,##0", 19, isOpen)
            '2014/06/23 INQUIRY[189]
            report.Text("Kingaku1" + "#" + TargetNO, kessanZenkiKingakuText)
            '前期売上高比率
            kessanZenkiKingakuUriageHi = hikakuSonnekiBunkitenRows(i).KessanZenkiKingakuUriageHi
            ' Same zero-dependent pattern choice as in the month layout. Ratios are not
            ' unit-converted.
            If kessanZenkiKingakuUriageHi = 0 Then
                kessanZenkiKingakuUriageHiText = Strings.RSetFormat(kessanZenkiKingakuUriageHi, "######.##", 9, isOpen)
            Else
                kessanZenkiKingakuUriageHiText = Strings.RSetFormat(kessanZenkiKingakuUriageHi, "#####0.00", 9, isOpen)
            End If
            report.Text("Uriagehi1" + "#" + TargetNO, kessanZenkiKingakuUriageHiText)

            '2014/05/01 INQUIRY[053] C001への対応
            kessanTokiKingaku = kbReportCommon.ConvertTanniKingaku(hikakuSonnekiBunkitenRows(i).KessanTokiKingaku, tanniKbn)
            '2014/06/23 INQUIRY[189]
            kessanTokiKingakuText = Strings.RSetFormat(kessanTokiKingaku, "###,###,###,###,##0", 19, isOpen)
            '2014/06/23 INQUIRY[189]
            report.Text("Kingaku2" + "#" + TargetNO, kessanTokiKingakuText)
            '当期売上高比率
            kessanTokiKingakuUriageHi = hikakuSonnekiBunkitenRows(i).KessanTokiKingakuUriageHi
            If kessanTokiKingakuUriageHi = 0 Then
                kessanTokiKingakuUriageHiText = Strings.RSetFormat(kessanTokiKingakuUriageHi, "######.##", 9, isOpen)
            Else
                kessanTokiKingakuUriageHiText = Strings.RSetFormat(kessanTokiKingakuUriageHi, "#####0.00", 9, isOpen)
            End If
            report.Text("Uriagehi2" + "#" + TargetNO, kessanTokiKingakuUriageHiText)
            '2014/05/01 INQUIRY[053] C001への対応
            kessanZenkihiZougenGaku = kbReportCommon.ConvertTanniKingaku(hikakuSonnekiBunkitenRows(i).KessanZenkiHiZogenGaku, tanniKbn)
            '2014/06/23 INQUIRY[189]
            kessanZenkihiZougenGakuText = Strings.RSetFormat(kessanZenkihiZougenGaku, "###,###,###,###,##0", 19, isOpen)
            '2014/06/23 INQUIRY[189]
            report.Text("Kingaku3" + "#" + TargetNO, kessanZenkihiZougenGakuText)
            '前期比伸び率
            kessanZenkihiNobiRitsu = hikakuSonnekiBunkitenRows(i).KessanZenkiHiNobiRitsu
            ' The change ratio follows the same rule. Only the amount KessanZenkiHiZogenGaku
            ' passes through ConvertTanniKingaku.
            If kessanZenkihiNobiRitsu = 0 Then
                kessanZenkihiNobiRitsuText = Strings.RSetFormat(kessanZenkihiNobiRitsu, "######.##", 9, isOpen)
            Else
                kessanZenkihiNobiRitsuText = Strings.RSetFormat(kessanZenkihiNobiRitsu, "#####0.00", 9, isOpen)
            End If
            report.Text("Nobiritsu" + "#" + TargetNO, kessanZenkihiNobiRitsuText)
        Next

        '2014/05/09 INQUIRY[148] hikakuSonnekiBunkitenHeaderRow の定義追加
        '項目：決算月
        shikibetuID_ICHI = hikakuSonnekiBunkitenHeaderRow.ComKessanTokiUriage
        ' Settlement summary amounts are printed as stored on the header row, without
        ' ConvertTanniKingaku, using the same 19-character pattern as the detail amounts. The
        ' printed text here depends only on ComKessanTokiUriage.
        Dim komento1_01_01 As String = Strings.RSetFormat(hikakuSonnekiBunkitenHeaderRow.ComKessanTokiUriage, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento1#01", komento1_01_01)
        '項目：全期計
        shikibetuID_ICHI = hikakuSonnekiBunkitenHeaderRow.ComKessanZenkiUriage
        kessanZenkiKingakuText = Strings.RSetFormat(shikibetuID_ICHI, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento1#02", kessanZenkiKingakuText)
        '項目：売上上昇率
        shikibetuID_ICHI = hikakuSonnekiBunkitenHeaderRow.ComKessanUriageNobiRitsu
        ' The growth rate always uses #####0.00; no zero test applies to summary values.
        kessanZenkiKingakuText = Strings.RSetFormat(shikibetuID_ICHI, "#####0.00", 9, isOpen)
        report.Text("Komento1#03", kessanZenkiKingakuText)
        '項目：売上上昇率（文字列）
        report.Text("Komento1#04", hikakuSonnekiBunkitenHeaderRow.ComKessanUriageNobiRitsuText)
        '項目：限界利益
        shikibetuID_NI = hikakuSonnekiBunkitenHeaderRow.ComKessanGenkaiRieki
        kessanTokiKingakuText = Strings.RSetFormat(shikibetuID_NI, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento2#01", kessanTokiKingakuText)
        '項目：固定費
        shikibetuID_NI = hikakuSonnekiBunkitenHeaderRow.ComKessanKoteiHi
        kessanTokiKingakuText = Strings.RSetFormat(shikibetuID_NI, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento2#02", kessanTokiKingakuText)
        '項目：差引額
        shikibetuID_NI = hikakuSonnekiBunkitenHeaderRow.ComKessanSashihikiGaku
        kessanTokiKingakuText = Strings.RSetFormat(shikibetuID_NI, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento2#03", kessanTokiKingakuText)
        '項目：差引額（文字列）
        report.Text("Komento3#01", hikakuSonnekiBunkitenHeaderRow.ComKessanSashihikiGakuText)
        '項目：限界利益額
        shikibetuID_YON = hikakuSonnekiBunkitenHeaderRow.ComKessanGenkaiRiekiZogenGaku
        ' From here, each change amount has a numeric field and a companion text field copied
        ' as-is from the matching Text column of the header row. Komento4 to Komento9 each follow
        ' this amount-then-text order.
        Dim kessanKessanKinKingakuZoukaHiText As String = Strings.RSetFormat(shikibetuID_YON, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento4#01", kessanKessanKinKingakuZoukaHiText)
        '項目：限界利益額（文字列）
        report.Text("Komento4#02", hikakuSonnekiBunkitenHeaderRow.ComKessanGenkaiRiekiZogenGakuText)
        '項目：時期限界利益比率（前期）
        shikibetuID_YON = hikakuSonnekiBunkitenHeaderRow.ComKessanZenkiGenkaiRiekiRitsu
        ' The previous-term and current-term marginal profit ratios go to Komento4#03 and #04 with
        ' the 9-character ratio pattern, and their shared text goes to #05.
        Dim kessanKessanKinKingakuNobiRitsuText As String = Strings.RSetFormat(shikibetuID_YON, "#####0.00", 9, isOpen)
        report.Text("Komento4#03", kessanKessanKinKingakuNobiRitsuText)
        '項目：時期限界利益比率（当期）
        shikibetuID_YON = hikakuSonnekiBunkitenHeaderRow.ComKessanTokiGenkaiRiekiRitsu
        kessanKessanKinKingakuNobiRitsuText = Strings.RSetFormat(shikibetuID_YON, "#####0.00", 9, isOpen)
        report.Text("Komento4#04", kessanKessanKinKingakuNobiRitsuText)
        '項目：時期限界利益比率（文字列）
        report.Text("Komento4#05", hikakuSonnekiBunkitenHeaderRow.ComKessanTokiGenkaiRiekiRitsuText)
        '項目：固定費増加額
        shikibetuID_GO = hikakuSonnekiBunkitenHeaderRow.ComKessanKoteiHiZogenGaku
        Dim kessanKoteihiZoukazogenkakuText As String = Strings.RSetFormat(shikibetuID_GO, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento5#01", kessanKoteihiZoukazogenkakuText)
        '項目：固定費増加額（文字列）
        report.Text("Komento5#02", hikakuSonnekiBunkitenHeaderRow.ComKessanKoteiHiZogenGakuText)
        '項目：人件費増加額
        shikibetuID_ROKU = hikakuSonnekiBunkitenHeaderRow.ComKessanJinkenHiZogenGaku
        Dim kessanJinkenhiZoukazogenkakuText As String = Strings.RSetFormat(shikibetuID_ROKU, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento6#01", kessanJinkenhiZoukazogenkakuText)
        '項目：人件費増加額（文字列）
        report.Text("Komento6#02", hikakuSonnekiBunkitenHeaderRow.ComKessanJinkenHiZogenGakuText)
        '項目：交際費増加額
        shikibetuID_NANA = hikakuSonnekiBunkitenHeaderRow.ComKessanKosaiHiZogenGaku
        Dim kessanKosaihiZoukazogenkakuText As String = Strings.RSetFormat(shikibetuID_NANA, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento7#01", kessanKosaihiZoukazogenkakuText)
        '項目：交際費増加額（文字列）
        report.Text("Komento7#02", hikakuSonnekiBunkitenHeaderRow.ComKessanKosaiHiZogenGakuText)
        '項目：支払利息増加額
        shikibetuID_HACHI = hikakuSonnekiBunkitenHeaderRow.ComKessanShiharaiRisokuZogenGaku
        Dim kessanShiharairisoku_info_text As String = Strings.RSetFormat(shikibetuID_HACHI, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento8#01", kessanShiharairisoku_info_text)
        '項目：支払利息増加額（文字列）
        report.Text("Komento8#02", hikakuSonnekiBunkitenHeaderRow.ComKessanShiharaiRisokuZogenGakuText)
        '項目：経常損益増加額
        shikibetuID_KYU = hikakuSonnekiBunkitenHeaderRow.ComKessanKeijoSonnekiZogenGaku
        Dim kessanShokyuGartuZoukaGakuText As String = Strings.RSetFormat(shikibetuID_KYU, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento9#01", kessanShokyuGartuZoukaGakuText)
        '項目：経常損益増加額（文字列）
        report.Text("Komento9#02", hikakuSonnekiBunkitenHeaderRow.ComKessanKeijoSonnekiZogenGakuText)
        '項目：経常損益
        shikibetuID_ICHI = hikakuSonnekiBunkitenHeaderRow.ComKessanKeijoSonneki
        ' ComKessanKeijoSonneki is written last, to Komento9#03, after the change amount and its
        ' text in #01 and #02. It reuses kessanZenkiKingakuText, whose earlier value has already
        ' been written.
        kessanZenkiKingakuText = Strings.RSetFormat(shikibetuID_ICHI, "###,###,###,###,##0", 19, isOpen)
        report.Text("Komento9#03", kessanZenkiKingakuText)

    End Sub

End Class
