' Builds a printable list of adjustment entries, grouped by ChoseiInputKbn, under a page header
' that shows the period, the client and the unit. The constructor runs the designer setup.
' ReportStart then binds the detail table and works out how many rows fit on a page, and
' DataInitialize binds the fields and sets the grouping. PageHeader_Format fills the header on
' each page from the first header row. Detail_Format1 runs for each row and picks the weight of
' that row's bottom line from three fields it shares with ReportStart: reportRowCnt, pageRowCnt
' and pageRowCountMax. ReportStart must therefore run before any detail row is formatted.
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Cf.Data

Imports GrapeCity.ActiveReports


''' <summary>
''' ZaiCfChoseiInputHyoOutputEditからコピー。
''' </summary>
Public Class ZaiCfChoseiKakuninHyoOutputEdit
	Inherits Zai.Fw.Report.ZaiFwAREditBase

       Public Sub New()

           ' The base constructor runs first, then InitializeComponent creates the sections and
           ' controls that every handler below refers to.
           MyBase.New()

           'この呼び出しは、InitializeComponent は、Active Report によって必要とされます。
           InitializeComponent()

           ' Category is the one setting the constructor adds on top of the designer setup, and it
           ' comes after InitializeComponent.
           Category = ZaiFwConst.Category.Cf

       End Sub

#Region "イベントハンドラの設定"

       ''' <summary>
       ''' Index into the detail table of the row now being formatted. It assumes Detail.Format
       ''' runs once per data row, in table order, and it is not reset anywhere in this class.
       ''' </summary>
       Private reportRowCnt As Integer = 0
       ''' <summary>ページ内での行数カウント</summary>
       Private pageRowCnt As Integer = 0
       ''' <summary>ページ内に収まる行数</summary>
       Private pageRowCountMax As Integer = 0
       ''' <summary>帳票開始前に呼び出されるイベント作成処理</summary>
       ''' <param name="sender">イベントソース</param>
       ''' <param name="e">イベントデータ</param>
       Private Sub ZaiCfChoseiKakuninHyoOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
           ' Each handler wraps its body in Try and rethrows with a bare Throw, which keeps the
           ' original stack trace. An exception in any handler therefore ends report generation
           ' instead of being swallowed.
           Try
               ' The Detail_Format1 look-ahead reads this same table by index, so both must refer
               ' to the same rows in the same order.
               Me.DataSource = CType(Me.OutputInfo.Customize, ZaiCfChoseiKakuninHyoOutputResultData).ChoseiKakuninHyoOutputMeisaiDs.C_ZaiCfChoseiKakuninHyoOutputMeisai

               ' Paper height and margins come from the PageSettings assigned at the end of
               ' InitializeComponent, so this is the printable height of the A4 portrait page.
               Dim reportDocumentHeight As Single = Me.PageSettings.PaperHeight - Me.PageSettings.Margins.Top - Me.PageSettings.Margins.Bottom
               ' Worked numbers with the designer sizes: usable height 11.69306 - 0.6361111 - 0.6
               ' = 10.457 inches, less 1.0 + 0.2 + 0.6 + 0.2 for the sections leaves 8.457, and
               ' 8.457 / 0.4 = 21.14, giving 21 after RoundDown to 0 digits. The group header
               ' height is taken off every page because it repeats on each page. Changing any
               ' section height or margin changes this count.
               pageRowCountMax = Convert.ToInt32(Math.RoundDown((reportDocumentHeight - Me.PageHeader.Height - Me.PageFooter.Height - Me.GroupHeader1.Height - Me.GroupFooter1.Height) / Me.Detail.Height, 0))
           Catch ex As Exception
               Throw
           End Try
       End Sub

       ''' <summary>レポート中の数値、日付などをフォーマットする場合に使用するイベント作成処理</summary>
       ''' <param name="sender">イベントソース</param>
       ''' <param name="e">イベントデータ</param>
       Private Sub ZaiCfChoseiKakuninHyoOutputEdit_DataInitialize(sender As Object, e As System.EventArgs) Handles MyBase.DataInitialize
           Try
               ' ChoseiKbnName sits in GroupHeader1 while the other bound boxes sit in Detail. It
               ' therefore prints the category name once above each group's column headings. Each
               ' DataField must match a column name in the table bound in ReportStart.
               Me.ChoseiKbnName.DataField = "ChoseiInputKbnName"
               Me.ChoseiKamokuCode.DataField = "ChoseiKamokuCode"
               Me.ChoseiKamokuName.DataField = "ChoseiKamokuName"
               Me.Kingaku.DataField = "Kingaku"
               Me.ChoseiKamokuKbn.DataField = "ChoseiKamokuKbn"
               ' Biko and Shukeisaki share one column, with the same Left and Width, and stack
               ' inside each 0.4-inch row: Biko at top 0 and Shukeisaki at 0.2.
               Me.Biko.DataField = "Biko"
               Me.Shukeisaki.DataField = "CfKamokuShukeiSaki"

               ' Replaces the format loaded from resources in InitializeComponent.
               Me.Kingaku.OutputFormat = GetOutputFormat("#,###")

               ' Groups break whenever ChoseiInputKbn changes between rows. The data must arrive
               ' sorted by it, or one category splits into several groups.
               Me.GroupHeader1.DataField = "ChoseiInputKbn"
               ' Each category begins on a fresh page. The page row count above relies on this
               ' when it restarts at each group end.
               Me.GroupHeader1.NewPage = GrapeCity.ActiveReports.SectionReportModel.NewPage.Before
               ' Repeats the column headings on continuation pages. The row limit in ReportStart
               ' assumes this.
               Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage

               'ページカウント、合計を設定
               Me.Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
               ' The page number runs across the whole report instead of restarting per group.
               Me.Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All

           Catch ex As Exception
               Throw
           End Try
       End Sub

       ''' <summary>印刷オブジェクトの書式を設定する処理</summary>
       ''' <param name="sender">イベントソース</param>
       ''' <param name="e">イベントデータ</param>
       Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
           ' Runs for every page, so the header values are read again from the same header row
           ' each time.
           Try
               ' Header values come from row 0 only, so the header table needs at least one row.
               With CType(Me.OutputInfo.Customize, ZaiCfChoseiKakuninHyoOutputResultData).ChoseiKakuninHyoOutputHeaderDs.C_ZaiCfChoseiKakuninHyoOutputHeader(0)
                   ' 0 shows the check-list title and its underlines, and 1 shows the input-sheet
                   ' title. Any other value leaves the visibility as set in the designer.
                   If CType(Me.OutputInfo.Customize, ZaiCfChoseiKakuninHyoOutputResultData).OutputChohyoDs = 0 Then                                'タイトル（調整入力確認表）
                       ' Each title has its own pair of underlines at 0.5 and 0.54 inches down.
                       ' The check-list pair is about 2.83 inches wide and the input-sheet pair
                       ' about 2.25, matching their different title widths.
                       Me.lblTitleKakunin_c1.Visible = True                                                                                        'タイトル（調整入力確認表）
                       Me.LineKakunin1_c1.Visible = True                                                                                           '下線
                       Me.LineKakunin2_c1.Visible = True
                       Me.lblTitleSakusei_c1.Visible = False                                                                                       'タイトル（調整入力表）
                       Me.LineSakusei1_c1.Visible = False                                                                                          '下線
                       Me.LineSakusei2_c1.Visible = False
                   ElseIf CType(Me.OutputInfo.Customize, ZaiCfChoseiKakuninHyoOutputResultData).OutputChohyoDs = 1 Then                            'タイトル（調整入力表）
                       Me.lblTitleKakunin_c1.Visible = False                                                                                       'タイトル（調整入力確認表）
                       Me.LineKakunin1_c1.Visible = False                                                                                          '下線
                       Me.LineKakunin2_c1.Visible = False
                       Me.lblTitleSakusei_c1.Visible = True                                                                                        'タイトル（調整入力表）
                       Me.LineSakusei1_c1.Visible = True                                                                                           '下線
                       Me.LineSakusei2_c1.Visible = True
                   End If
                   'ヘッダの印字項目と値を設定
                   Me.FromJigyoNendoGGG.Value = .FromJigyoNendoGGG                                                                             '事業年度（自）
                   ' Year, month and day go into separate boxes placed between the fixed 年, 月 and
                   ' 日 labels, so each part is assigned on its own.
                   Me.FromJigyoNendoYY.Value = .FromJigyoNendoYY
                   Me.FromJigyoNendoMM.Value = .FromJigyoNendoMM
                   Me.FromJigyoNendoDD.Value = .FromJigyoNendoDD
                   Me.ToJigyoNendoGGG.Value = .ToJigyoNendoGGG                                                                                 '事業年度（至）
                   Me.ToJigyoNendoYY.Value = .ToJigyoNendoYY
                   Me.ToJigyoNendoMM.Value = .ToJigyoNendoMM
                   Me.ToJigyoNendoDD.Value = .ToJigyoNendoDD
                   ' The client number and name come from UserContext, not from the header row, so
                   ' they reflect the current client context when the page is formatted.
                   Me.KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID                                                                    '顧問先番号
                   Me.KomonsakiName.Value = UserContext.Komonsaki.Name                                                                         '顧問先名
                   ' Tanni prints to the right of the fixed 単位 label in the header.
                   Me.Tanni.Value = .Tanni                                                                                                     '単位名
                   ' Must run after the year values are assigned above, since it reads the text
                   ' box contents.
                   ChangeGannen(Me.FromJigyoNendoYY)
                   ChangeGannen(Me.ToJigyoNendoYY)
               End With
           Catch ex As Exception
               Throw
           End Try
       End Sub

       ''' <summary>印刷オブジェクトの書式を設定する処理</summary>
       ''' <param name="sender">イベントソース</param>
       ''' <param name="e">イベントデータ</param>
       Private Sub Detail_Format1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
           ' The row's bottom line is set thin first, and any of the three checks below can make
           ' it thick. Example with three rows whose categories are A, A, B and a limit of 21. Row
           ' 0 sees A next, pageRowCnt becomes 1 and reportRowCnt becomes 1, so the line stays
           ' thin. Row 1 sees B next, so it is thick and pageRowCnt goes from -1 to 0. Row 2 has
           ' no next row, pageRowCnt becomes 1 and reportRowCnt reaches 3, which equals Count, so
           ' it is thick.
           Try
               ' Line8_c1 is the same control for every detail row. It must be reset to the thin
               ' weight each time, or a thick line set for an earlier row would carry over.
               Me.Line8_c1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
               SetLineWeight(Me.Line8_c1, FwkConst.LineWeight.W1)
               ' Looks ahead one row in the same table bound as DataSource. If the next row's
               ' ChoseiInputKbn differs, this row closes its group and gets the thick line. The
               ' "+ 1 < Count" check keeps the last row from indexing past the end.
               If reportRowCnt + 1 < CType(Me.OutputInfo.Customize, ZaiCfChoseiKakuninHyoOutputResultData).ChoseiKakuninHyoOutputMeisaiDs.C_ZaiCfChoseiKakuninHyoOutputMeisai.Count AndAlso CType(Me.OutputInfo.Customize, ZaiCfChoseiKakuninHyoOutputResultData).ChoseiKakuninHyoOutputMeisaiDs.C_ZaiCfChoseiKakuninHyoOutputMeisai.Item(reportRowCnt).ChoseiInputKbn <> _
                   CType(Me.OutputInfo.Customize, ZaiCfChoseiKakuninHyoOutputResultData).ChoseiKakuninHyoOutputMeisaiDs.C_ZaiCfChoseiKakuninHyoOutputMeisai.Item(reportRowCnt + 1).ChoseiInputKbn Then
                   Me.Line8_c1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
                   SetLineWeight(Me.Line8_c1, FwkConst.LineWeight.W2)
                   ' Set to -1 so the increment below brings it to 0. The next group starts a new
                   ' page, so its rows count from zero.
                   pageRowCnt = -1

               End If


               pageRowCnt += 1
               ' The row that fills the page gets the thick bottom line. For example, with a
               ' limit of 21, the 21st row on a page is drawn thick and the count restarts.
               If pageRowCnt = pageRowCountMax Then
                   Me.Line8_c1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
                   SetLineWeight(Me.Line8_c1, FwkConst.LineWeight.W2)
                   ' The count resets to 0 rather than -1 because the increment runs before this
                   ' check for the next row, so the next page's first row counts as 1.
                   pageRowCnt = 0
               End If

               ' The increment comes after the look-ahead, so the look-ahead used the index of the
               ' row being formatted.
               reportRowCnt += 1
               ' After the increment, equality with Count means this is the final row of the
               ' report, which also closes with a thick line.
               If reportRowCnt = CType(Me.OutputInfo.Customize, ZaiCfChoseiKakuninHyoOutputResultData).ChoseiKakuninHyoOutputMeisaiDs.C_ZaiCfChoseiKakuninHyoOutputMeisai.Count Then
                   Me.Line8_c1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Solid
                   SetLineWeight(Me.Line8_c1, FwkConst.LineWeight.W2)
               End If

           Catch ex As Exception
               Throw
           End Try
       End Sub

       ''' <summary>
       ''' Takes the text box itself rather than a value, because it rewrites what the box already
       ''' holds.
       ''' </summary>
       Private Sub ChangeGannen(ByVal ctrl As GrapeCity.ActiveReports.SectionReportModel.TextBox)
           ' Only the exact text "1" is replaced, with "元" for the first year of an era. Other
           ' forms such as "01" are left unchanged.
           If ctrl.Text.Equals("1") Then
               ctrl.Text = "元"
           End If

       End Sub

#End Region


#Region " ActiveReports デザイナで生成されたコード "

       ''' <summary>
       ''' WithEvents on the sections lets the Handles clauses attach to section events. Only
       ''' PageHeader.Format and Detail.Format have handlers here; GroupHeader1 is configured
       ''' through its properties in DataInitialize.
       ''' </summary>
       Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
       Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
       Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
       Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
       Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
       ''' <summary>
       ''' The LineSakusei and LineKakunin pairs are the alternative title underlines that
       ''' PageHeader_Format shows or hides along with their titles.
       ''' </summary>
       Private LineSakusei1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private LineSakusei2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private lblTitleKakunin_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lbl1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lbl2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lblNen1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lblNen2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lblTsuki1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lblTsuki2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lblHi1_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lblHi2_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       ''' <summary>
       ''' The era-name boxes hold 平成 as designer text, which PageHeader_Format replaces with the
       ''' value from the header row.
       ''' </summary>
       Private FromJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ToJigyoNendoGGG As GrapeCity.ActiveReports.SectionReportModel.TextBox
       ''' <summary>
       ''' These year boxes are the ones passed to ChangeGannen after their values are set.
       ''' </summary>
       Private FromJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ToJigyoNendoYY As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private FromJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ToJigyoNendoMM As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private FromJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ToJigyoNendoDD As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private lblPage_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private KomonsakiID As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private KomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private lblVersion_1_0_14 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private LineKakunin1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private LineKakunin2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
       ''' <summary>
       ''' Page is a text box, not a label: DataInitialize makes it a running page count over the
       ''' whole report, which prints as the page number next to the 頁 label.
       ''' </summary>
       Private Page As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private lblKingakuTanni_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lblTitleSakusei_c1 As GrapeCity.ActiveReports.SectionReportModel.Label
       ''' <summary>
       ''' Gray rounded rectangle behind the column headings, filling GroupHeader1 from 0.2 down to
       ''' 0.59 inches across the full 7-inch print width.
       ''' </summary>
       Private Shape_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
       Private ChoseiKbnName As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private lblCode_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private Line2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line3_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line4_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line10_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line11_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private lblChoseiKamokuName_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lblKingaku_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private lblChoseiKamokuKbn_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private Line12_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line17_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private lblBiko_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private Line19_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private lblShukeiCFKamokuName_c3 As GrapeCity.ActiveReports.SectionReportModel.Label
       Private Line27_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line28_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Shukeisaki As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Biko As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
       Private ChoseiKamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
       ''' <summary>
       ''' Line9_c1 and Line6_c1 draw the outer left and right borders of each row at weight 3. They
       ''' line up with Line3_c1 and Line4_c1 in the group header, so the frame stays continuous.
       ''' </summary>
       Private Line9_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       ''' <summary>
       ''' Line8_c1 sits at 0.392 inches in the 0.4-inch Detail section and forms each row's bottom
       ''' border. Its weight is the only line property that Detail_Format1 changes at run time.
       ''' </summary>
       Private Line8_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private ChoseiKamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
       ''' <summary>
       ''' The inner column dividers Line13, Line14, Line16 and Line15 sit at 0.276, 2.633, 3.707
       ''' and 3.971 inches. These match Line11, Line10, Line17 and Line12 in the group header, so
       ''' the column lines run unbroken from the headings into the rows.
       ''' </summary>
       Private Line14_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private ChoseiKamokuKbn As GrapeCity.ActiveReports.SectionReportModel.TextBox
       ''' <summary>
       ''' Line18_c1 at 0.2 inches splits the shared column between Biko and Shukeisaki. It mirrors
       ''' Line27_c1 in the header, which separates the 備考 heading from the 集計先 heading.
       ''' </summary>
       Private Line18_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line6_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line15_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line13_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
       Private Line16_c1 As GrapeCity.ActiveReports.SectionReportModel.Line

	''' <summary>
	''' デザイナサポートに必要なメソッドです。 
	''' このメソッドの内容をコード エディタで変更しないでください。
	''' </summary>
	Private Sub InitializeComponent()
           Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiCfChoseiKakuninHyoOutputEdit))
           Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
           Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
           Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
           Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
           Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
           Me.LineSakusei1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.LineSakusei2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.lblTitleKakunin_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lbl1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lbl2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lblNen1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lblNen2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lblTsuki1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lblTsuki2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lblHi1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lblHi2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.FromJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ToJigyoNendoGGG = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.FromJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ToJigyoNendoYY = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.FromJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ToJigyoNendoMM = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.FromJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ToJigyoNendoDD = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.lblPage_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.KomonsakiID = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.KomonsakiName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.lblVersion_1_0_14 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.LineKakunin1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.LineKakunin2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Page = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.lblKingakuTanni_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lblTitleSakusei_c1 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Shape_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
           Me.ChoseiKbnName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.lblCode_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Line2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line3_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line4_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line10_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line11_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.lblChoseiKamokuName_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lblKingaku_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.lblChoseiKamokuKbn_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Line12_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line17_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.lblBiko_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Line19_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.lblShukeiCFKamokuName_c3 = New GrapeCity.ActiveReports.SectionReportModel.Label()
           Me.Line27_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line28_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Shukeisaki = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Biko = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.ChoseiKamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line9_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line8_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.ChoseiKamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line14_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.ChoseiKamokuKbn = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
           Me.Line18_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line6_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line15_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line13_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           Me.Line16_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
           CType(Me.lblTitleKakunin_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lbl1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lbl2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblNen1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblNen2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblTsuki1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblTsuki2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblHi1_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblHi2_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblPage_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblVersion_1_0_14, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Page, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblKingakuTanni_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblTitleSakusei_c1, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ChoseiKbnName, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblCode_c3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblChoseiKamokuName_c3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblKingaku_c3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblChoseiKamokuKbn_c3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblBiko_c3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.lblShukeiCFKamokuName_c3, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Shukeisaki, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Biko, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ChoseiKamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ChoseiKamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me.ChoseiKamokuKbn, System.ComponentModel.ISupportInitialize).BeginInit()
           CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
           Me.Detail.ColumnSpacing = 0.0!
           Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shukeisaki, Me.Biko, Me.Kingaku, Me.ChoseiKamokuCode, Me.Line9_c1, Me.Line8_c1, Me.ChoseiKamokuName, Me.Line14_c1, Me.ChoseiKamokuKbn, Me.Line18_c1, Me.Line6_c1, Me.Line15_c1, Me.Line13_c1, Me.Line16_c1})
           Me.Detail.Height = 0.4!
           Me.Detail.Name = "Detail"
           '
           'PageHeader
           '
           Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.LineSakusei1_c1, Me.LineSakusei2_c1, Me.lblTitleKakunin_c1, Me.lbl1_c1, Me.lbl2_c1, Me.lblNen1_c1, Me.lblNen2_c1, Me.lblTsuki1_c1, Me.lblTsuki2_c1, Me.lblHi1_c1, Me.lblHi2_c1, Me.FromJigyoNendoGGG, Me.ToJigyoNendoGGG, Me.FromJigyoNendoYY, Me.ToJigyoNendoYY, Me.FromJigyoNendoMM, Me.ToJigyoNendoMM, Me.FromJigyoNendoDD, Me.ToJigyoNendoDD, Me.lblPage_c1, Me.KomonsakiID, Me.KomonsakiName, Me.lblVersion_1_0_14, Me.LineKakunin1_c1, Me.LineKakunin2_c1, Me.Tanni, Me.Page, Me.lblKingakuTanni_c1, Me.lblTitleSakusei_c1})
           Me.PageHeader.Height = 1.0!
           Me.PageHeader.Name = "PageHeader"
           '
           'PageFooter
           '
           Me.PageFooter.Height = 0.2!
           Me.PageFooter.Name = "PageFooter"
           '
           'GroupHeader1
           '
           Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_b3, Me.ChoseiKbnName, Me.lblCode_c3, Me.Line2_c1, Me.Line3_c1, Me.Line4_c1, Me.Line10_c1, Me.Line11_c1, Me.lblChoseiKamokuName_c3, Me.lblKingaku_c3, Me.lblChoseiKamokuKbn_c3, Me.Line12_c1, Me.Line17_c1, Me.lblBiko_c3, Me.Line19_c1, Me.lblShukeiCFKamokuName_c3, Me.Line27_c1, Me.Line28_c1})
           Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
           Me.GroupHeader1.Height = 0.6!
           Me.GroupHeader1.Name = "GroupHeader1"
           Me.GroupHeader1.RepeatStyle = GrapeCity.ActiveReports.SectionReportModel.RepeatStyle.OnPage
           '
           'GroupFooter1
           '
           Me.GroupFooter1.Height = 0.2!
           Me.GroupFooter1.Name = "GroupFooter1"
           '
           'LineSakusei1_c1
           '
           Me.LineSakusei1_c1.Height = 0.0!
           Me.LineSakusei1_c1.Left = 2.377404!
           Me.LineSakusei1_c1.LineWeight = 1.0!
           Me.LineSakusei1_c1.Name = "LineSakusei1_c1"
           Me.LineSakusei1_c1.Top = 0.5!
           Me.LineSakusei1_c1.Width = 2.245082!
           Me.LineSakusei1_c1.X1 = 2.377404!
           Me.LineSakusei1_c1.X2 = 4.622486!
           Me.LineSakusei1_c1.Y1 = 0.5!
           Me.LineSakusei1_c1.Y2 = 0.5!
           '
           'LineSakusei2_c1
           '
           Me.LineSakusei2_c1.Height = 0.0!
           Me.LineSakusei2_c1.Left = 2.377404!
           Me.LineSakusei2_c1.LineWeight = 1.0!
           Me.LineSakusei2_c1.Name = "LineSakusei2_c1"
           Me.LineSakusei2_c1.Top = 0.54!
           Me.LineSakusei2_c1.Width = 2.245082!
           Me.LineSakusei2_c1.X1 = 2.377404!
           Me.LineSakusei2_c1.X2 = 4.622486!
           Me.LineSakusei2_c1.Y1 = 0.54!
           Me.LineSakusei2_c1.Y2 = 0.54!
           '
           'lblTitleKakunin_c1
           '
           Me.lblTitleKakunin_c1.Height = 0.31425!
           Me.lblTitleKakunin_c1.HyperLink = Nothing
           Me.lblTitleKakunin_c1.Left = 2.215945!
           Me.lblTitleKakunin_c1.Name = "lblTitleKakunin_c1"
           Me.lblTitleKakunin_c1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
           Me.lblTitleKakunin_c1.Text = "調 整 入 力 確 認 表"
           Me.lblTitleKakunin_c1.Top = 0.1656004!
           Me.lblTitleKakunin_c1.Width = 2.568!
           '
           'lbl1_c1
           '
           Me.lbl1_c1.Height = 0.1574803!
           Me.lbl1_c1.HyperLink = Nothing
           Me.lbl1_c1.Left = 4.330709!
           Me.lbl1_c1.Name = "lbl1_c1"
           Me.lbl1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
   "e"
           Me.lbl1_c1.Text = "自"
           Me.lbl1_c1.Top = 0.6809793!
           Me.lbl1_c1.Width = 0.1574803!
           '
           'lbl2_c1
           '
           Me.lbl2_c1.Height = 0.1574803!
           Me.lbl2_c1.HyperLink = Nothing
           Me.lbl2_c1.Left = 4.330709!
           Me.lbl2_c1.Name = "lbl2_c1"
           Me.lbl2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
   "e"
           Me.lbl2_c1.Text = "至"
           Me.lbl2_c1.Top = 0.8384597!
           Me.lbl2_c1.Width = 0.1574803!
           '
           'lblNen1_c1
           '
           Me.lblNen1_c1.Height = 0.1574803!
           Me.lblNen1_c1.HyperLink = Nothing
           Me.lblNen1_c1.Left = 4.963128!
           Me.lblNen1_c1.Name = "lblNen1_c1"
           Me.lblNen1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
   "e"
           Me.lblNen1_c1.Text = "年"
           Me.lblNen1_c1.Top = 0.6809793!
           Me.lblNen1_c1.Width = 0.1574803!
           '
           'lblNen2_c1
           '
           Me.lblNen2_c1.Height = 0.1574803!
           Me.lblNen2_c1.HyperLink = Nothing
           Me.lblNen2_c1.Left = 4.963128!
           Me.lblNen2_c1.Name = "lblNen2_c1"
           Me.lblNen2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
   "e"
           Me.lblNen2_c1.Text = "年"
           Me.lblNen2_c1.Top = 0.8384597!
           Me.lblNen2_c1.Width = 0.1574803!
           '
           'lblTsuki1_c1
           '
           Me.lblTsuki1_c1.Height = 0.1574803!
           Me.lblTsuki1_c1.HyperLink = Nothing
           Me.lblTsuki1_c1.Left = 5.291722!
           Me.lblTsuki1_c1.Name = "lblTsuki1_c1"
           Me.lblTsuki1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
   "e"
           Me.lblTsuki1_c1.Text = "月"
           Me.lblTsuki1_c1.Top = 0.6809793!
           Me.lblTsuki1_c1.Width = 0.1574803!
           '
           'lblTsuki2_c1
           '
           Me.lblTsuki2_c1.Height = 0.1574803!
           Me.lblTsuki2_c1.HyperLink = Nothing
           Me.lblTsuki2_c1.Left = 5.291722!
           Me.lblTsuki2_c1.Name = "lblTsuki2_c1"
           Me.lblTsuki2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
   "e"
           Me.lblTsuki2_c1.Text = "月"
           Me.lblTsuki2_c1.Top = 0.8384597!
           Me.lblTsuki2_c1.Width = 0.1574803!
           '
           'lblHi1_c1
           '
           Me.lblHi1_c1.Height = 0.1574803!
           Me.lblHi1_c1.HyperLink = Nothing
           Me.lblHi1_c1.Left = 5.620317!
           Me.lblHi1_c1.Name = "lblHi1_c1"
           Me.lblHi1_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
   "e"
           Me.lblHi1_c1.Text = "日"
           Me.lblHi1_c1.Top = 0.6809793!
           Me.lblHi1_c1.Width = 0.1574803!
           '
           'lblHi2_c1
           '
           Me.lblHi2_c1.Height = 0.1574803!
           Me.lblHi2_c1.HyperLink = Nothing
           Me.lblHi2_c1.Left = 5.620317!
           Me.lblHi2_c1.Name = "lblHi2_c1"
           Me.lblHi2_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
   "e"
           Me.lblHi2_c1.Text = "日"
           Me.lblHi2_c1.Top = 0.8384597!
           Me.lblHi2_c1.Width = 0.1574803!
           '
           'FromJigyoNendoGGG
           '
           Me.FromJigyoNendoGGG.CanGrow = False
           Me.FromJigyoNendoGGG.Height = 0.1574803!
           Me.FromJigyoNendoGGG.Left = 4.497133!
           Me.FromJigyoNendoGGG.Name = "FromJigyoNendoGGG"
           Me.FromJigyoNendoGGG.Style = "text-align: center; vertical-align: middle"
           Me.FromJigyoNendoGGG.Text = "平成"
           Me.FromJigyoNendoGGG.Top = 0.6809793!
           Me.FromJigyoNendoGGG.Width = 0.2948819!
           '
           'ToJigyoNendoGGG
           '
           Me.ToJigyoNendoGGG.CanGrow = False
           Me.ToJigyoNendoGGG.Height = 0.1574803!
           Me.ToJigyoNendoGGG.Left = 4.497133!
           Me.ToJigyoNendoGGG.Name = "ToJigyoNendoGGG"
           Me.ToJigyoNendoGGG.Style = "text-align: center; vertical-align: middle"
           Me.ToJigyoNendoGGG.Text = "平成"
           Me.ToJigyoNendoGGG.Top = 0.8384597!
           Me.ToJigyoNendoGGG.Width = 0.2948819!
           '
           'FromJigyoNendoYY
           '
           Me.FromJigyoNendoYY.CanGrow = False
           Me.FromJigyoNendoYY.Height = 0.1574803!
           Me.FromJigyoNendoYY.Left = 4.798831!
           Me.FromJigyoNendoYY.Name = "FromJigyoNendoYY"
           Me.FromJigyoNendoYY.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set:" &
   " 1"
           Me.FromJigyoNendoYY.Text = "XX"
           Me.FromJigyoNendoYY.Top = 0.6809793!
           Me.FromJigyoNendoYY.Width = 0.1574803!
           '
           'ToJigyoNendoYY
           '
           Me.ToJigyoNendoYY.CanGrow = False
           Me.ToJigyoNendoYY.Height = 0.1574803!
           Me.ToJigyoNendoYY.Left = 4.798831!
           Me.ToJigyoNendoYY.Name = "ToJigyoNendoYY"
           Me.ToJigyoNendoYY.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set:" &
   " 1"
           Me.ToJigyoNendoYY.Text = "XX"
           Me.ToJigyoNendoYY.Top = 0.8384597!
           Me.ToJigyoNendoYY.Width = 0.1574803!
           '
           'FromJigyoNendoMM
           '
           Me.FromJigyoNendoMM.CanGrow = False
           Me.FromJigyoNendoMM.Height = 0.1574803!
           Me.FromJigyoNendoMM.Left = 5.127425!
           Me.FromJigyoNendoMM.Name = "FromJigyoNendoMM"
           Me.FromJigyoNendoMM.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set:" &
   " 1"
           Me.FromJigyoNendoMM.Text = "XX"
           Me.FromJigyoNendoMM.Top = 0.6809793!
           Me.FromJigyoNendoMM.Width = 0.1574803!
           '
           'ToJigyoNendoMM
           '
           Me.ToJigyoNendoMM.CanGrow = False
           Me.ToJigyoNendoMM.Height = 0.1574803!
           Me.ToJigyoNendoMM.Left = 5.127425!
           Me.ToJigyoNendoMM.Name = "ToJigyoNendoMM"
           Me.ToJigyoNendoMM.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set:" &
   " 1"
           Me.ToJigyoNendoMM.Text = "XX"
           Me.ToJigyoNendoMM.Top = 0.8384597!
           Me.ToJigyoNendoMM.Width = 0.1574803!
           '
           'FromJigyoNendoDD
           '
           Me.FromJigyoNendoDD.CanGrow = False
           Me.FromJigyoNendoDD.Height = 0.1574803!
           Me.FromJigyoNendoDD.Left = 5.456019!
           Me.FromJigyoNendoDD.Name = "FromJigyoNendoDD"
           Me.FromJigyoNendoDD.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set:" &
   " 1"
           Me.FromJigyoNendoDD.Text = "XX"
           Me.FromJigyoNendoDD.Top = 0.6809793!
           Me.FromJigyoNendoDD.Width = 0.1574803!
           '
           'ToJigyoNendoDD
           '
           Me.ToJigyoNendoDD.CanGrow = False
           Me.ToJigyoNendoDD.Height = 0.1574803!
           Me.ToJigyoNendoDD.Left = 5.456019!
           Me.ToJigyoNendoDD.Name = "ToJigyoNendoDD"
           Me.ToJigyoNendoDD.Style = "font-family: JalnorexFont; text-align: right; vertical-align: middle; ddo-char-set:" &
   " 1"
           Me.ToJigyoNendoDD.Text = "XX"
           Me.ToJigyoNendoDD.Top = 0.8384597!
           Me.ToJigyoNendoDD.Width = 0.1574803!
           '
           'lblPage_c1
           '
           Me.lblPage_c1.Height = 0.1574803!
           Me.lblPage_c1.HyperLink = Nothing
           Me.lblPage_c1.Left = 6.791338!
           Me.lblPage_c1.Name = "lblPage_c1"
           Me.lblPage_c1.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: middl" &
   "e"
           Me.lblPage_c1.Text = "頁"
           Me.lblPage_c1.Top = 0.8384597!
           Me.lblPage_c1.Width = 0.1574803!
           '
           'KomonsakiID
           '
           Me.KomonsakiID.CanGrow = False
           Me.KomonsakiID.Height = 0.1968504!
           Me.KomonsakiID.Left = 0.03937008!
           Me.KomonsakiID.Name = "KomonsakiID"
           Me.KomonsakiID.Style = "font-family: JalnorexFont; font-size: 12pt; text-align: left; vertical-align: middl" &
   "e; ddo-char-set: 1"
           Me.KomonsakiID.Text = "00001"
           Me.KomonsakiID.Top = 0.80315!
           Me.KomonsakiID.Width = 0.52874!
           '
           'KomonsakiName
           '
           Me.KomonsakiName.CanGrow = False
           Me.KomonsakiName.Height = 0.1968504!
           Me.KomonsakiName.Left = 0.5787401!
           Me.KomonsakiName.Name = "KomonsakiName"
           Me.KomonsakiName.Style = "font-size: 12pt; text-align: left; vertical-align: middle"
           Me.KomonsakiName.Text = "キャッシュフロー株式会社ＸＸＸＸＸＸＸＸ"
           Me.KomonsakiName.Top = 0.80315!
           Me.KomonsakiName.Width = 3.605069!
           '
           'lblVersion_1_0_14
           '
           Me.lblVersion_1_0_14.Height = 0.2!
           Me.lblVersion_1_0_14.HyperLink = Nothing
           Me.lblVersion_1_0_14.Left = 0.0!
           Me.lblVersion_1_0_14.Name = "lblVersion_1_0_14"
           Me.lblVersion_1_0_14.Style = ""
           Me.lblVersion_1_0_14.Text = "Label"
           Me.lblVersion_1_0_14.Top = 0.0!
           Me.lblVersion_1_0_14.Visible = False
           Me.lblVersion_1_0_14.Width = 0.2!
           '
           'LineKakunin1_c1
           '
           Me.LineKakunin1_c1.Height = 0.0!
           Me.LineKakunin1_c1.Left = 2.083!
           Me.LineKakunin1_c1.LineWeight = 1.0!
           Me.LineKakunin1_c1.Name = "LineKakunin1_c1"
           Me.LineKakunin1_c1.Top = 0.5!
           Me.LineKakunin1_c1.Width = 2.834056!
           Me.LineKakunin1_c1.X1 = 2.083!
           Me.LineKakunin1_c1.X2 = 4.917056!
           Me.LineKakunin1_c1.Y1 = 0.5!
           Me.LineKakunin1_c1.Y2 = 0.5!
           '
           'LineKakunin2_c1
           '
           Me.LineKakunin2_c1.Height = 0.0!
           Me.LineKakunin2_c1.Left = 2.083!
           Me.LineKakunin2_c1.LineWeight = 1.0!
           Me.LineKakunin2_c1.Name = "LineKakunin2_c1"
           Me.LineKakunin2_c1.Top = 0.54!
           Me.LineKakunin2_c1.Width = 2.834056!
           Me.LineKakunin2_c1.X1 = 2.083!
           Me.LineKakunin2_c1.X2 = 4.917056!
           Me.LineKakunin2_c1.Y1 = 0.54!
           Me.LineKakunin2_c1.Y2 = 0.54!
           '
           'Tanni
           '
           Me.Tanni.CanGrow = False
           Me.Tanni.Height = 0.1574803!
           Me.Tanni.Left = 6.191496!
           Me.Tanni.Name = "Tanni"
           Me.Tanni.Style = "text-align: right"
           Me.Tanni.Text = "XXXX"
           Me.Tanni.Top = 0.8384597!
           Me.Tanni.Width = 0.2959056!
           '
           'Page
           '
           Me.Page.CanGrow = False
           Me.Page.Height = 0.1574803!
           Me.Page.Left = 6.555117!
           Me.Page.Name = "Page"
           Me.Page.Style = "font-family: JalnorexFont; text-align: right; ddo-char-set: 1"
           Me.Page.Text = "XXX"
           Me.Page.Top = 0.8384597!
           Me.Page.Width = 0.2362205!
           '
           'lblKingakuTanni_c1
           '
           Me.lblKingakuTanni_c1.Height = 0.1574803!
           Me.lblKingakuTanni_c1.HyperLink = Nothing
           Me.lblKingakuTanni_c1.Left = 5.894882!
           Me.lblKingakuTanni_c1.Name = "lblKingakuTanni_c1"
           Me.lblKingakuTanni_c1.Style = "font-size: 9pt; text-align: left"
           Me.lblKingakuTanni_c1.Text = "単位"
           Me.lblKingakuTanni_c1.Top = 0.8384597!
           Me.lblKingakuTanni_c1.Width = 0.2952756!
           '
           'lblTitleSakusei_c1
           '
           Me.lblTitleSakusei_c1.Height = 0.31425!
           Me.lblTitleSakusei_c1.HyperLink = Nothing
           Me.lblTitleSakusei_c1.Left = 2.455528!
           Me.lblTitleSakusei_c1.Name = "lblTitleSakusei_c1"
           Me.lblTitleSakusei_c1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: midd" &
   "le"
           Me.lblTitleSakusei_c1.Text = "調 整 入 力 表"
           Me.lblTitleSakusei_c1.Top = 0.1656004!
           Me.lblTitleSakusei_c1.Width = 2.088833!
           '
           'Shape_b3
           '
           Me.Shape_b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
           Me.Shape_b3.Height = 0.39!
           Me.Shape_b3.Left = 0.009!
           Me.Shape_b3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
           Me.Shape_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
           Me.Shape_b3.Name = "Shape_b3"
           Me.Shape_b3.RoundingRadius = 9.999999!
           Me.Shape_b3.Top = 0.2!
           Me.Shape_b3.Width = 6.982!
           '
           'ChoseiKbnName
           '
           Me.ChoseiKbnName.CanGrow = False
           Me.ChoseiKbnName.Height = 0.2!
           Me.ChoseiKbnName.Left = 0.173!
           Me.ChoseiKbnName.Name = "ChoseiKbnName"
           Me.ChoseiKbnName.Style = "text-align: left; vertical-align: middle"
           Me.ChoseiKbnName.Text = "01.現金及び現金同等物の調整"
           Me.ChoseiKbnName.Top = 0.015!
           Me.ChoseiKbnName.Width = 3.85!
           '
           'lblCode_c3
           '
           Me.lblCode_c3.Height = 0.2!
           Me.lblCode_c3.HyperLink = Nothing
           Me.lblCode_c3.Left = -0.006249999!
           Me.lblCode_c3.Name = "lblCode_c3"
           Me.lblCode_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: mid" &
   "dle"
           Me.lblCode_c3.Text = "ｺｰﾄﾞ"
           Me.lblCode_c3.Top = 0.3!
           Me.lblCode_c3.Width = 0.3205!
           '
           'Line2_c1
           '
           Me.Line2_c1.Height = 0.0!
           Me.Line2_c1.Left = 0.003!
           Me.Line2_c1.LineWeight = 3.0!
           Me.Line2_c1.Name = "Line2_c1"
           Me.Line2_c1.Top = 0.009!
           Me.Line2_c1.Width = 6.989!
           Me.Line2_c1.X1 = 0.003!
           Me.Line2_c1.X2 = 6.992!
           Me.Line2_c1.Y1 = 0.009!
           Me.Line2_c1.Y2 = 0.009!
           '
           'Line3_c1
           '
           Me.Line3_c1.AnchorBottom = True
           Me.Line3_c1.Height = 0.5950001!
           Me.Line3_c1.Left = 0.009!
           Me.Line3_c1.LineWeight = 3.0!
           Me.Line3_c1.Name = "Line3_c1"
           Me.Line3_c1.Top = 0.003!
           Me.Line3_c1.Width = 0.0!
           Me.Line3_c1.X1 = 0.009!
           Me.Line3_c1.X2 = 0.009!
           Me.Line3_c1.Y1 = 0.003!
           Me.Line3_c1.Y2 = 0.5980001!
           '
           'Line4_c1
           '
           Me.Line4_c1.AnchorBottom = True
           Me.Line4_c1.Height = 0.594!
           Me.Line4_c1.Left = 6.991!
           Me.Line4_c1.LineWeight = 3.0!
           Me.Line4_c1.Name = "Line4_c1"
           Me.Line4_c1.Top = 0.003!
           Me.Line4_c1.Width = 0.0!
           Me.Line4_c1.X1 = 6.991!
           Me.Line4_c1.X2 = 6.991!
           Me.Line4_c1.Y1 = 0.003!
           Me.Line4_c1.Y2 = 0.597!
           '
           'Line10_c1
           '
           Me.Line10_c1.AnchorBottom = True
           Me.Line10_c1.Height = 0.4000001!
           Me.Line10_c1.Left = 2.63325!
           Me.Line10_c1.LineWeight = 2.0!
           Me.Line10_c1.Name = "Line10_c1"
           Me.Line10_c1.Top = 0.2!
           Me.Line10_c1.Width = 0.0!
           Me.Line10_c1.X1 = 2.63325!
           Me.Line10_c1.X2 = 2.63325!
           Me.Line10_c1.Y1 = 0.2!
           Me.Line10_c1.Y2 = 0.6000001!
           '
           'Line11_c1
           '
           Me.Line11_c1.AnchorBottom = True
           Me.Line11_c1.Height = 0.4000001!
           Me.Line11_c1.Left = 0.276!
           Me.Line11_c1.LineWeight = 2.0!
           Me.Line11_c1.Name = "Line11_c1"
           Me.Line11_c1.Top = 0.2!
           Me.Line11_c1.Width = 0.0!
           Me.Line11_c1.X1 = 0.276!
           Me.Line11_c1.X2 = 0.276!
           Me.Line11_c1.Y1 = 0.2!
           Me.Line11_c1.Y2 = 0.6000001!
           '
           'lblChoseiKamokuName_c3
           '
           Me.lblChoseiKamokuName_c3.Height = 0.2!
           Me.lblChoseiKamokuName_c3.HyperLink = Nothing
           Me.lblChoseiKamokuName_c3.Left = 0.92825!
           Me.lblChoseiKamokuName_c3.Name = "lblChoseiKamokuName_c3"
           Me.lblChoseiKamokuName_c3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mi" &
   "ddle; white-space: inherit"
           Me.lblChoseiKamokuName_c3.Text = "調 整 科 目 名"
           Me.lblChoseiKamokuName_c3.Top = 0.3!
           Me.lblChoseiKamokuName_c3.Width = 1.05275!
           '
           'lblKingaku_c3
           '
           Me.lblKingaku_c3.Height = 0.2!
           Me.lblKingaku_c3.HyperLink = Nothing
           Me.lblKingaku_c3.Left = 2.943625!
           Me.lblKingaku_c3.Name = "lblKingaku_c3"
           Me.lblKingaku_c3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mi" &
   "ddle; white-space: inherit"
           Me.lblKingaku_c3.Text = "金　額"
           Me.lblKingaku_c3.Top = 0.3!
           Me.lblKingaku_c3.Width = 0.453!
           '
           'lblChoseiKamokuKbn_c3
           '
           Me.lblChoseiKamokuKbn_c3.Height = 0.4!
           Me.lblChoseiKamokuKbn_c3.HyperLink = Nothing
           Me.lblChoseiKamokuKbn_c3.Left = 3.71!
           Me.lblChoseiKamokuKbn_c3.Name = "lblChoseiKamokuKbn_c3"
           Me.lblChoseiKamokuKbn_c3.Style = "font-family: ＭＳ 明朝; font-size: 8.25pt; text-align: center; vertical-align: mi" &
   "ddle"
           Me.lblChoseiKamokuKbn_c3.Text = "科目区分"
           Me.lblChoseiKamokuKbn_c3.Top = 0.2!
           Me.lblChoseiKamokuKbn_c3.Width = 0.258!
           '
           'Line12_c1
           '
           Me.Line12_c1.AnchorBottom = True
           Me.Line12_c1.Height = 0.4000001!
           Me.Line12_c1.Left = 3.971!
           Me.Line12_c1.LineWeight = 2.0!
           Me.Line12_c1.Name = "Line12_c1"
           Me.Line12_c1.Top = 0.2!
           Me.Line12_c1.Width = 0.0!
           Me.Line12_c1.X1 = 3.971!
           Me.Line12_c1.X2 = 3.971!
           Me.Line12_c1.Y1 = 0.2!
           Me.Line12_c1.Y2 = 0.6000001!
           '
           'Line17_c1
           '
           Me.Line17_c1.AnchorBottom = True
           Me.Line17_c1.Height = 0.4000001!
           Me.Line17_c1.Left = 3.707!
           Me.Line17_c1.LineWeight = 2.0!
           Me.Line17_c1.Name = "Line17_c1"
           Me.Line17_c1.Top = 0.2!
           Me.Line17_c1.Width = 0.0!
           Me.Line17_c1.X1 = 3.707!
           Me.Line17_c1.X2 = 3.707!
           Me.Line17_c1.Y1 = 0.2!
           Me.Line17_c1.Y2 = 0.6000001!
           '
           'lblBiko_c3
           '
           Me.lblBiko_c3.Height = 0.2!
           Me.lblBiko_c3.HyperLink = Nothing
           Me.lblBiko_c3.Left = 4.976!
           Me.lblBiko_c3.Name = "lblBiko_c3"
           Me.lblBiko_c3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mid" &
   "dle; white-space: inherit"
           Me.lblBiko_c3.Text = "備考（計算式）"
           Me.lblBiko_c3.Top = 0.2!
           Me.lblBiko_c3.Width = 1.004!
           '
           'Line19_c1
           '
           Me.Line19_c1.Height = 0.0!
           Me.Line19_c1.Left = 0.003!
           Me.Line19_c1.LineWeight = 2.5!
           Me.Line19_c1.Name = "Line19_c1"
           Me.Line19_c1.Top = 0.2!
           Me.Line19_c1.Width = 6.987!
           Me.Line19_c1.X1 = 0.003!
           Me.Line19_c1.X2 = 6.99!
           Me.Line19_c1.Y1 = 0.2!
           Me.Line19_c1.Y2 = 0.2!
           '
           'lblShukeiCFKamokuName_c3
           '
           Me.lblShukeiCFKamokuName_c3.Height = 0.2!
           Me.lblShukeiCFKamokuName_c3.HyperLink = Nothing
           Me.lblShukeiCFKamokuName_c3.Left = 4.5035!
           Me.lblShukeiCFKamokuName_c3.Name = "lblShukeiCFKamokuName_c3"
           Me.lblShukeiCFKamokuName_c3.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: center; vertical-align: mi" &
   "ddle; white-space: inherit"
           Me.lblShukeiCFKamokuName_c3.Text = "キャッシュ・フロー科目集計先"
           Me.lblShukeiCFKamokuName_c3.Top = 0.4!
           Me.lblShukeiCFKamokuName_c3.Width = 1.949!
           '
           'Line27_c1
           '
           Me.Line27_c1.Height = 0.0!
           Me.Line27_c1.Left = 3.971!
           Me.Line27_c1.LineWeight = 1.0!
           Me.Line27_c1.Name = "Line27_c1"
           Me.Line27_c1.Top = 0.4!
           Me.Line27_c1.Width = 3.02!
           Me.Line27_c1.X1 = 3.971!
           Me.Line27_c1.X2 = 6.991!
           Me.Line27_c1.Y1 = 0.4!
           Me.Line27_c1.Y2 = 0.4!
           '
           'Line28_c1
           '
           Me.Line28_c1.Height = 0.0!
           Me.Line28_c1.Left = 0.003!
           Me.Line28_c1.LineWeight = 3.0!
           Me.Line28_c1.Name = "Line28_c1"
           Me.Line28_c1.Top = 0.59!
           Me.Line28_c1.Width = 6.987!
           Me.Line28_c1.X1 = 0.003!
           Me.Line28_c1.X2 = 6.99!
           Me.Line28_c1.Y1 = 0.59!
           Me.Line28_c1.Y2 = 0.59!
           '
           'Shukeisaki
           '
           Me.Shukeisaki.CanGrow = False
           Me.Shukeisaki.Height = 0.2!
           Me.Shukeisaki.Left = 3.974!
           Me.Shukeisaki.Name = "Shukeisaki"
           Me.Shukeisaki.Style = "font-size: 8.25pt; text-align: left"
           Me.Shukeisaki.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
           Me.Shukeisaki.Top = 0.2!
           Me.Shukeisaki.Width = 3.03925!
           '
           'Biko
           '
           Me.Biko.CanGrow = False
           Me.Biko.Height = 0.2!
           Me.Biko.Left = 3.974!
           Me.Biko.MultiLine = False
           Me.Biko.Name = "Biko"
           Me.Biko.Style = "font-size: 8.25pt; text-align: left"
           Me.Biko.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
           Me.Biko.Top = 0.0!
           Me.Biko.Width = 3.03925!
           '
           'Kingaku
           '
           Me.Kingaku.Height = 0.2!
           Me.Kingaku.Left = 2.584!
           Me.Kingaku.Name = "Kingaku"
           Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
           Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: right; vertical-align: mid" &
   "dle; white-space: nowrap; ddo-char-set: 1"
           Me.Kingaku.Text = "△1,234,567,890,123"
           Me.Kingaku.Top = 0.1!
           Me.Kingaku.Width = 1.12!
           '
           'ChoseiKamokuCode
           '
           Me.ChoseiKamokuCode.CanGrow = False
           Me.ChoseiKamokuCode.Height = 0.2!
           Me.ChoseiKamokuCode.Left = 0.017!
           Me.ChoseiKamokuCode.Name = "ChoseiKamokuCode"
           Me.ChoseiKamokuCode.Style = "font-family: JalnorexFont; font-size: 8.25pt; text-align: left; vertical-align: mid" &
   "dle; ddo-char-set: 1"
           Me.ChoseiKamokuCode.Text = "8888"
           Me.ChoseiKamokuCode.Top = 0.1!
           Me.ChoseiKamokuCode.Width = 0.28925!
           '
           'Line9_c1
           '
           Me.Line9_c1.AnchorBottom = True
           Me.Line9_c1.Height = 0.398!
           Me.Line9_c1.Left = 0.009!
           Me.Line9_c1.LineWeight = 3.0!
           Me.Line9_c1.Name = "Line9_c1"
           Me.Line9_c1.Top = 0.0!
           Me.Line9_c1.Width = 0.0!
           Me.Line9_c1.X1 = 0.009!
           Me.Line9_c1.X2 = 0.009!
           Me.Line9_c1.Y1 = 0.0!
           Me.Line9_c1.Y2 = 0.398!
           '
           'Line8_c1
           '
           Me.Line8_c1.Height = 0.0!
           Me.Line8_c1.Left = 0.003!
           Me.Line8_c1.LineWeight = 2.0!
           Me.Line8_c1.Name = "Line8_c1"
           Me.Line8_c1.Top = 0.392!
           Me.Line8_c1.Width = 6.987!
           Me.Line8_c1.X1 = 0.003!
           Me.Line8_c1.X2 = 6.99!
           Me.Line8_c1.Y1 = 0.392!
           Me.Line8_c1.Y2 = 0.392!
           '
           'ChoseiKamokuName
           '
           Me.ChoseiKamokuName.CanGrow = False
           Me.ChoseiKamokuName.Height = 0.2!
           Me.ChoseiKamokuName.Left = 0.279!
           Me.ChoseiKamokuName.Name = "ChoseiKamokuName"
           Me.ChoseiKamokuName.Style = "font-size: 8.25pt; text-align: left; vertical-align: middle"
           Me.ChoseiKamokuName.Text = "ＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸＸ"
           Me.ChoseiKamokuName.Top = 0.1!
           Me.ChoseiKamokuName.Width = 2.398125!
           '
           'Line14_c1
           '
           Me.Line14_c1.AnchorBottom = True
           Me.Line14_c1.Height = 0.392!
           Me.Line14_c1.Left = 2.63325!
           Me.Line14_c1.LineWeight = 2.0!
           Me.Line14_c1.Name = "Line14_c1"
           Me.Line14_c1.Top = 0.0!
           Me.Line14_c1.Width = 0.0!
           Me.Line14_c1.X1 = 2.63325!
           Me.Line14_c1.X2 = 2.63325!
           Me.Line14_c1.Y1 = 0.0!
           Me.Line14_c1.Y2 = 0.392!
           '
           'ChoseiKamokuKbn
           '
           Me.ChoseiKamokuKbn.CanGrow = False
           Me.ChoseiKamokuKbn.Height = 0.2!
           Me.ChoseiKamokuKbn.Left = 3.694375!
           Me.ChoseiKamokuKbn.Name = "ChoseiKamokuKbn"
           Me.ChoseiKamokuKbn.Style = "font-size: 8.25pt; vertical-align: middle"
           Me.ChoseiKamokuKbn.Text = "ﾁｪｯｸ"
           Me.ChoseiKamokuKbn.Top = 0.1!
           Me.ChoseiKamokuKbn.Width = 0.28925!
           '
           'Line18_c1
           '
           Me.Line18_c1.Height = 0.0!
           Me.Line18_c1.Left = 3.971!
           Me.Line18_c1.LineWeight = 1.0!
           Me.Line18_c1.Name = "Line18_c1"
           Me.Line18_c1.Top = 0.2!
           Me.Line18_c1.Width = 3.02!
           Me.Line18_c1.X1 = 3.971!
           Me.Line18_c1.X2 = 6.991!
           Me.Line18_c1.Y1 = 0.2!
           Me.Line18_c1.Y2 = 0.2!
           '
           'Line6_c1
           '
           Me.Line6_c1.AnchorBottom = True
           Me.Line6_c1.Height = 0.398!
           Me.Line6_c1.Left = 6.991!
           Me.Line6_c1.LineWeight = 3.0!
           Me.Line6_c1.Name = "Line6_c1"
           Me.Line6_c1.Top = 0.0!
           Me.Line6_c1.Width = 0.0!
           Me.Line6_c1.X1 = 6.991!
           Me.Line6_c1.X2 = 6.991!
           Me.Line6_c1.Y1 = 0.0!
           Me.Line6_c1.Y2 = 0.398!
           '
           'Line15_c1
           '
           Me.Line15_c1.AnchorBottom = True
           Me.Line15_c1.Height = 0.392!
           Me.Line15_c1.Left = 3.971!
           Me.Line15_c1.LineWeight = 2.0!
           Me.Line15_c1.Name = "Line15_c1"
           Me.Line15_c1.Top = 0.0!
           Me.Line15_c1.Width = 0.0!
           Me.Line15_c1.X1 = 3.971!
           Me.Line15_c1.X2 = 3.971!
           Me.Line15_c1.Y1 = 0.0!
           Me.Line15_c1.Y2 = 0.392!
           '
           'Line13_c1
           '
           Me.Line13_c1.AnchorBottom = True
           Me.Line13_c1.Height = 0.392!
           Me.Line13_c1.Left = 0.276!
           Me.Line13_c1.LineWeight = 2.0!
           Me.Line13_c1.Name = "Line13_c1"
           Me.Line13_c1.Top = 0.0!
           Me.Line13_c1.Width = 0.0!
           Me.Line13_c1.X1 = 0.276!
           Me.Line13_c1.X2 = 0.276!
           Me.Line13_c1.Y1 = 0.0!
           Me.Line13_c1.Y2 = 0.392!
           '
           'Line16_c1
           '
           Me.Line16_c1.AnchorBottom = True
           Me.Line16_c1.Height = 0.392!
           Me.Line16_c1.Left = 3.707!
           Me.Line16_c1.LineWeight = 2.0!
           Me.Line16_c1.Name = "Line16_c1"
           Me.Line16_c1.Top = 0.0!
           Me.Line16_c1.Width = 0.0!
           Me.Line16_c1.X1 = 3.707!
           Me.Line16_c1.X2 = 3.707!
           Me.Line16_c1.Y1 = 0.0!
           Me.Line16_c1.Y2 = 0.392!
           '
           'ZaiCfChoseiKakuninHyoOutputEdit
           '
           Me.MasterReport = False
           Me.PageSettings.DefaultPaperSize = False
           Me.PageSettings.Margins.Bottom = 0.6!
           Me.PageSettings.Margins.Left = 0.7083333!
           Me.PageSettings.Margins.Right = 0.4965278!
           Me.PageSettings.Margins.Top = 0.6361111!
           Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
           Me.PageSettings.PaperHeight = 11.69306!
           Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
           Me.PageSettings.PaperWidth = 8.268056!
           Me.PrintWidth = 7.0!
           Me.Script = resources.GetString("$this.Script")
           Me.Sections.Add(Me.PageHeader)
           Me.Sections.Add(Me.GroupHeader1)
           Me.Sections.Add(Me.Detail)
           Me.Sections.Add(Me.GroupFooter1)
           Me.Sections.Add(Me.PageFooter)
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-" &
                       "size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: italic; font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adj" &
                       "ust: inherit; font-stretch: inherit; font-family: ＭＳ 明朝", "Heading2", "Normal"))
           Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bold; font-" &
                       "size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
           CType(Me.lblTitleKakunin_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lbl1_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lbl2_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblNen1_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblNen2_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblTsuki1_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblTsuki2_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblHi1_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblHi2_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.FromJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ToJigyoNendoGGG, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.FromJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ToJigyoNendoYY, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.FromJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ToJigyoNendoMM, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.FromJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ToJigyoNendoDD, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblPage_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KomonsakiID, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.KomonsakiName, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblVersion_1_0_14, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Page, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblKingakuTanni_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblTitleSakusei_c1, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ChoseiKbnName, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblCode_c3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblChoseiKamokuName_c3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblKingaku_c3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblChoseiKamokuKbn_c3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblBiko_c3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.lblShukeiCFKamokuName_c3, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Shukeisaki, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Biko, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ChoseiKamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ChoseiKamokuName, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me.ChoseiKamokuKbn, System.ComponentModel.ISupportInitialize).EndInit()
           CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

       End Sub

#End Region

   End Class
