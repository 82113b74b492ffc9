' Renders one report page for each graph entry in the output info's Customize list. Each page gets
' a chart image, the client ID and name, the fiscal period in Japanese era form, two rows of month
' headings with forecast markers, and a grid of twelve monthly amounts per item. OutputEdit is the
' framework entry point and only forwards to PrintReport, which does all the work. On each page
' the monthly rows fill the row slots from 01, and the cumulative rows follow from fixed slot 06.
' All amounts pass through the same unit conversion and width-17 formatting. A form is opened and
' closed per entry, and a flag shared with the Finally block closes a form that an exception
' leaves open.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Kb.Data
Imports Jalnorex.Ixvorio.Framework.Data


''' <summary>
''' 業績推移表 帳票作成クラス
''' </summary>
'''-------------------------------------------------------------------------
''' <remarks>
''' 履歴：<para/>
''' 　2019.02.13 新規作成<para/>
''' </remarks>
Public Class ZaiKbGyosekiSuiiOutputEdit
    Inherits ZaiFwEditBase


    ''' <summary>
    ''' 帳票出力処理(標準処理を行う場合)
    ''' </summary>
    ''' <param name="report">エンジンクラス</param>
    ''' <param name="info">帳票出力情報クラス</param>
    ''' <remarks>
    ''' この関数を基本フレームとして、帳票デザイン毎に関数を追加していきます<para/>
    ''' </remarks>
    Public Overrides Sub OutputEdit( _
        ByVal report As EngineBase, _
        ByVal info As OutputInfoItem)

        ' Delegates straight to PrintReport, so every rendering step for this form lives there.
        PrintReport(report, info)
    End Sub

    ''' <summary>
    ''' 業績推移表
    ''' </summary>
    '''-------------------------------------------------------------------------
    ''' <param name="report">エンジンクラス</param>
    ''' <param name="info">帳票出力情報クラス</param>
    ''' <remarks>
    ''' 履歴：<para/>
    ''' 　2019.02.13 新規作成<para/>
    ''' </remarks>
    Private Sub PrintReport( _
        ByVal report As EngineBase, _
        ByVal info As OutputInfoItem)



        ' Tracks whether a form is open right now, so the Finally block can close it after an
        ' exception. It is set just after FormOpen and cleared just after the normal FormClose, so
        ' the same form is never closed twice.
        Dim IsFormOpen As Boolean = False
        Try
            Dim reportCommonUtil As New ZaiKbReportCommonUtil()              ' レポート情報Util
            Dim dateUtil As New DateUtil() ' 日付Util
            ' Holds the first output style row of the current entry. Its unit setting and sign
            ' setting shape every amount written on that page.
            Dim M_ZaiOutputStyleRows As ZaiOutputStyleData.M_ZaiOutputStyleRow = Nothing

            ' Customize is cast, not converted, so it must already be a List(Of
            ' GraphImageDataHolder), or CType throws here. Each element yields its own page, and
            ' an empty list opens no form and writes nothing.
            Dim listCustomize As List(Of GraphImageDataHolder) _
            = CType(info.Customize, List(Of GraphImageDataHolder))     'グラフリスト
            Dim GraphData As ZaiKb2GyosekiSuiiData = Nothing                                         ' 出力対象グラフ　データセット
            Dim ZaiKb2GyosekiSuiiHeaderData As CZaiKb2GyosekiSuiiHeaderData = Nothing                ' ヘッダデータ
            Dim ZaiKb2GyosekiSuiiHasseiData As CZaiKb2GyosekiSuiiData = Nothing       ' 当年度データ
            Dim ZaiKb2GyosekiSuiiRuikeiData As CZaiKb2GyosekiSuiiData = Nothing       ' 累計データ
            Dim jcl As JapaneseEra = Nothing                                                           ' 日付変換クラス


            ' Set once per entry from the style row's sign setting, then passed to every amount's
            ' RSetFormat call on that page.
            Dim isSakin As Boolean = False                                                             ' 差金がマイナスの場合、('-')の出力判定用フラグ
            Dim Ysp As String
            ' Twelve slots, indices 0 to 11, hold the formatted month headings. Index i belongs to
            ' column i+1, and the forecast loops read them back to skip columns whose heading is
            ' blank.
            Dim Tsuki(11) As String
            Dim IntTsuki As Integer
            Dim kamokuCount As Integer
            Dim cnt As Integer
            Dim k2_gyouseki_suii_row() As CZaiKb2GyosekiSuiiData.C_ZaiKb2GyosekiSuiiRow
            Dim addkingaku As Decimal
            Dim Kingaku As String = String.Empty
            Dim index As Integer
            Dim ruikei_row() As CZaiKb2GyosekiSuiiData.C_ZaiKb2GyosekiSuiiRow
            Dim totalKamokuCount As Integer
            Dim indexRuikei As Integer

            ' 出力対象の値をセットする
            For cnt = 0 To listCustomize.Count - 1

                ' 帳票出力用データを設定する
                GraphData = CType(listCustomize(cnt).BaseData, ZaiKb2GyosekiSuiiData)
                ' Three parts of each entry's data set are used below. The first is the header, of
                ' which only row 0 is ever read, giving the period, the month headings and the
                ' forecast start. The others are the monthly rows and the cumulative rows.
                ZaiKb2GyosekiSuiiHeaderData = GraphData.Header
                ZaiKb2GyosekiSuiiHasseiData = GraphData.HasseiData
                ZaiKb2GyosekiSuiiRuikeiData = GraphData.RuikeiData
                ' 単位ボックス内最新データの単位区分取得
                M_ZaiOutputStyleRows = (CType(GraphData, ZaiKb2GraphBaseData).Style.M_ZaiOutputStyle(0))

                ' 差金リテラルフォーマット判定
                isSakin = reportCommonUtil.GetMinusReplacement(M_ZaiOutputStyleRows.ShosaiFugoKbn)

                'フォーム起動
                report.FormOpen("ZaiKbGyosekiSuiiOutputEdit", True)
                ' Set right after opening, so the Finally block closes this form if any later step
                ' throws.
                IsFormOpen = True

                'レイヤー設定
                report.LayerSet("A,B")

                DrawInfo(report, info, info.ClassName, "", 0D, False)

                'ページ設定
                Me.PositionSetting(report, info, info.ClassName)

                'チャート画像
                Dim imagePath As String = String.Empty
                ' Chooses the color chart or the monochrome chart by the global color setting.
                ' Only the first image of the entry is used, so each entry needs at least one
                ' GraphImages element.
                If ReportCommonInfo.Instance.Color Then
                    imagePath = listCustomize(cnt).GraphImages(0).GraphImagePath
                Else
                    imagePath = listCustomize(cnt).GraphImages(0).GraphImagePath_Monochrome
                End If
                ' The chosen path is passed with the data set's default chart width and height to
                ' GetCorrectionChartImagePath, and its result, not the raw path, goes into
                ' Image01.
                report.ImagePath("Image01", GetCorrectionChartImagePath(imagePath, _
                                                                        CType(GraphData, ZaiKb2GraphBaseData).DefaltChartWidth, _
                                                                        CType(GraphData, ZaiKb2GraphBaseData).DefaltChartHeight))

                ' Client ID and name come from the user context, not from the entry, so they print
                ' the same on every page.
                report.Text("KomonsakiID", Me.UserContext.Komonsaki.KomonsakiID)
                report.Text("KomonsakiName", Me.UserContext.Komonsaki.Name)

                ' ToJapaneseEra splits the period start from header row 0 into era, year, month
                ' and day. Each part is written to its own field, and the year first passes
                ' through ConvertGannen.
                jcl = dateUtil.ToJapaneseEra(ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).HyojiJigyoNendoFrom)

                '期間（自和暦）
                report.Text("FromJigyoNendoGGG", jcl.Era)
                report.Text("FromJigyoNendoYY", reportCommonUtil.ConvertGannen(jcl.Year))
                report.Text("FromJigyoNendoMM", jcl.Month)
                report.Text("FromJigyoNendoDD", jcl.Day)

                ' jcl is reassigned for the period end, so the start fields must already have been
                ' written above.
                jcl = dateUtil.ToJapaneseEra(ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).HyojiJigyoNendoTo)

                '期間（至和暦）
                report.Text("ToJigyoNendoGGG", jcl.Era)
                report.Text("ToJigyoNendoYY", reportCommonUtil.ConvertGannen(jcl.Year))
                report.Text("ToJigyoNendoMM", jcl.Month)
                report.Text("ToJigyoNendoDD", jcl.Day)

                '単位区分
                report.Text("Tanni", reportCommonUtil.GetYenTanni(M_ZaiOutputStyleRows.GyosekiTanniKbn))

                ' Ysp is reused as the two-digit suffix for field names, first for month columns
                ' and later for row slots.
                Ysp = String.Empty
                ' Each month value from the header is cast to Decimal and formatted with the "##"
                ' pattern at width 2. It is kept in Tsuki for the forecast check and written to
                ' heading row #01, with Tsuki1 going to Tsuki01#01 and so on up to Tsuki12#12.
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki1
                Tsuki(0) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki01#01", Tsuki(0))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki2
                Tsuki(1) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki02#01", Tsuki(1))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki3
                Tsuki(2) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki03#01", Tsuki(2))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki4
                Tsuki(3) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki04#01", Tsuki(3))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki5
                Tsuki(4) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki05#01", Tsuki(4))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki6
                Tsuki(5) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki06#01", Tsuki(5))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki7
                Tsuki(6) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki07#01", Tsuki(6))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki8
                Tsuki(7) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki08#01", Tsuki(7))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki9
                Tsuki(8) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki09#01", Tsuki(8))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki10
                Tsuki(9) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki10#01", Tsuki(9))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki11
                Tsuki(10) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki11#01", Tsuki(10))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki12
                Tsuki(11) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki12#01", Tsuki(11))

                ' Marks forecast columns in heading row #01. Every column from
                ' YosokuchiKaishiTsukisu through 12 gets "*" in its YosokuNN#01 field, except that
                ' column 1 is never reached and any column whose heading text is exactly two
                ' spaces is skipped. For example, a start of 10 marks Yosoku10#01, Yosoku11#01 and
                ' Yosoku12#01. A start of 1 or less marks columns 2 to 12, and a start above 12
                ' marks none.
                For IntTsuki = 2 To 12
                    If ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).YosokuchiKaishiTsukisu <= IntTsuki Then
                        ' Tsuki(IntTsuki - 1) is the heading of column IntTsuki, because the array
                        ' is zero-based.
                        If Not Tsuki(IntTsuki - 1).Equals("  ") Then
                            ' "{0:00}" pads the column number to two digits, so column 2 targets
                            ' Yosoku02#01.
                            Ysp = String.Format("{0:00}", IntTsuki)
                            report.Text("Yosoku" & Ysp & "#01", "*")
                        End If
                    End If
                Next
                ' Heading row #02 repeats the same twelve headings from the same header row. Tsuki
                ' is recomputed with identical values before the second forecast pass reads it.
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki1
                Tsuki(0) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki01#02", Tsuki(0))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki2
                Tsuki(1) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki02#02", Tsuki(1))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki3
                Tsuki(2) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki03#02", Tsuki(2))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki4
                Tsuki(3) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki04#02", Tsuki(3))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki5
                Tsuki(4) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki05#02", Tsuki(4))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki6
                Tsuki(5) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki06#02", Tsuki(5))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki7
                Tsuki(6) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki07#02", Tsuki(6))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki8
                Tsuki(7) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki08#02", Tsuki(7))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki9
                Tsuki(8) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki09#02", Tsuki(8))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki10
                Tsuki(9) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki10#02", Tsuki(9))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki11
                Tsuki(10) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki11#02", Tsuki(10))
                IntTsuki = ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).Tsuki12
                Tsuki(11) = Strings.RSetFormat(CType(IntTsuki, Decimal), "##", 2)
                report.Text("Tsuki12#02", Tsuki(11))

                ' Same forecast rule as for row #01, written to the YosokuNN#02 fields.
                For IntTsuki = 2 To 12
                    If ZaiKb2GyosekiSuiiHeaderData.C_ZaiKb2GyosekiSuiiHeader(0).YosokuchiKaishiTsukisu <= IntTsuki Then
                        If Not Tsuki(IntTsuki - 1).Equals("  ") Then
                            Ysp = String.Format("{0:00}", IntTsuki)
                            report.Text("Yosoku" & Ysp & "#02", "*")
                        End If
                    End If
                Next

                addkingaku = 0
                Kingaku = String.Empty
                ' Select with an empty filter returns every monthly row, sorted ascending by
                ' KomokuShikibetsuID. That order fixes which item lands in slot 01, 02 and so on.
                ' The result is cast to the typed row array so the Kingaku columns can be read by
                ' name.
                k2_gyouseki_suii_row = CType(ZaiKb2GyosekiSuiiHasseiData.C_ZaiKb2GyosekiSuii.Select("", "KomokuShikibetsuID ASC"), CZaiKb2GyosekiSuiiData.C_ZaiKb2GyosekiSuiiRow())
                For index = 0 To k2_gyouseki_suii_row.Length - 1

                    ' The row slot is index + 1, in two digits, so the first sorted row fills
                    ' KamokuName#01 and Kingaku01#01 through Kingaku12#01.
                    Ysp = String.Format("{0:00}", (index + 1))
                    report.Text("KamokuName#" & Ysp, reportCommonUtil.ReplaceSpace(k2_gyouseki_suii_row(index).HyojiName))
                    ' Each of the twelve amounts is scaled by ConvertTanniKingaku with the style's
                    ' unit setting, then formatted at width 17 with comma grouping and the isSakin
                    ' flag. It is written to KingakuMM#slot, where MM matches the month heading
                    ' column above it.
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku1, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku01#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku2, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku02#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku3, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku03#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku4, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku04#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku5, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku05#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku6, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku06#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku7, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku07#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku8, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku08#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku9, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku09#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku10, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku10#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku11, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku11#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(k2_gyouseki_suii_row(index).Kingaku12, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku12#" & Ysp, Kingaku)

                Next
                addkingaku = 0
                Kingaku = String.Empty
                ' Cumulative rows are fetched with the same empty filter and the same ascending
                ' KomokuShikibetsuID order as the monthly rows.
                ruikei_row = CType(ZaiKb2GyosekiSuiiRuikeiData.C_ZaiKb2GyosekiSuii.Select("", "KomokuShikibetsuID ASC"), CZaiKb2GyosekiSuiiData.C_ZaiKb2GyosekiSuiiRow())
                ' Upper bound of the slot loop: the cumulative row count plus the monthly row
                ' count, minus 1.
                totalKamokuCount = CInt(ruikei_row.Length()) + CInt(k2_gyouseki_suii_row.Length()) - 1
                ' Cumulative rows start at fixed slot 06, whatever the monthly row count, and
                ' indexRuikei = kamokuCount - 5 maps each slot back to its row. With 5 monthly
                ' rows and 3 cumulative rows, the bound is 7, so kamokuCount runs from 5 to 7,
                ' reading rows 0 to 2 into slots 06 to 08. The loop reads every cumulative row
                ' exactly once when the monthly block holds five rows.
                For kamokuCount = 5 To totalKamokuCount

                    ' The slot number is kamokuCount + 1, so the first pass, kamokuCount 5, writes
                    ' to the #06 fields.
                    Ysp = String.Format("{0:00}", (kamokuCount + 1))
                    indexRuikei = kamokuCount - 5
                    ' The cumulative rows get the same ReplaceSpace on the name, the same unit
                    ' conversion and the same width-17 formatting as the monthly rows, so both
                    ' blocks line up column for column under the same headings.
                    report.Text("KamokuName#" & Ysp, reportCommonUtil.ReplaceSpace(ruikei_row(indexRuikei).HyojiName))
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku1, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku01#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku2, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku02#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku3, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku03#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku4, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku04#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku5, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku05#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku6, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku06#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku7, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku07#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku8, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku08#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku9, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku09#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku10, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku10#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku11, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)
                    report.Text("Kingaku11#" & Ysp, Kingaku)
                    addkingaku = reportCommonUtil.ConvertTanniKingaku(ruikei_row(indexRuikei).Kingaku12, M_ZaiOutputStyleRows.GyosekiTanniKbn)
                    Kingaku = Strings.RSetFormat(addkingaku, "#####,###,###,###", 17, isSakin)

                    ' Last amount column of this slot. After the loop, each slot from 06 up to the
                    ' bound plus one holds a name and all twelve amounts.
                    report.Text("Kingaku12#" & Ysp, Kingaku)

                Next
                'フォームのクローズ
                report.FormClose()
                ' Cleared after the normal close, so the Finally block does not close this form a
                ' second time.
                IsFormOpen = False

            Next

        Catch ex As Exception
            ' Rethrows with the original stack trace. The Finally block still runs before the
            ' exception leaves the method.
            Throw
        Finally
            ' True only when an exception came between FormOpen and the normal FormClose of the
            ' current entry. Forms of earlier entries were already closed inside the loop.
            If IsFormOpen Then
                report.FormClose()
            End If
        End Try

    End Sub

End Class
