' Base form for print-instruction screens. It builds the output kind, print method, duplex and
' page options and a report list sheet of copy counts, then runs output through
' ReportOutput.Execute. The list comes from GetReportList, either by group codes through the
' service gateway or from an array the screen supplies. It is held as a DataSet and DataView, and
' FillReportListSheet copies the view into shtReportList again whenever the view changes.
' ReportStartCallingAuto sums each item's copy columns to set its count, while ReportListSheet,
' SetBusu and ChangeReportName find rows by class name. F8 opens the printer dialog and raises
' PrinterSettingChanged.
Imports Jalnorex.Ixvorio.Framework.UI

Namespace Jalnorex.Ixvorio.Framework.Report.Engine

    ''' <summary>
    ''' 印刷指示画面の基本クラス。出力種類（プレビュー・印刷・PDF・Excel）を選ばせ、
    ''' 派生画面が渡す出力情報から帳票を作って出力する。
    ''' </summary>
    Public Class frmFwkPrintShijiBase
        Inherits FormBase

        ''' <summary>出力順の方向</summary>
        Public Enum Direction
            ''' <summary>
            ''' There are only four distinct values, and every other name below is an alias of one
            ''' of them, so comparisons cannot tell aliases apart.
            ''' </summary>
            Vertical = 0
            Horizontal = 1
            Ascending = 2
            Descending = 3
            ''' <summary>縦（Vertical）</summary>
            Tate = Vertical
            ''' <summary>横（Horizontal）</summary>
            Yoko = Horizontal
            ''' <summary>昇順（Ascending）</summary>
            Ascend = Ascending
            ''' <summary>昇順（Ascending）</summary>
            ASC = Ascending
            ''' <summary>降順（Descending）</summary>
            Desc = Descending
            ''' <summary>東西（Horizontal）</summary>
            OutputEastWest = Horizontal
            ''' <summary>下へ（Vertical）</summary>
            Down = Vertical
            ''' <summary>上から下へ（Vertical）</summary>
            UpToDown = Vertical
            ''' <summary>縦（Vertical）</summary>
            VerticalDisable = Vertical
            ''' <summary>明細順（Vertical）</summary>
            Detail = Vertical
            ''' <summary>右へ（Horizontal）</summary>
            Right = Horizontal
            ''' <summary>左から右へ（Horizontal）</summary>
            FromLeftToRight = Horizontal
            ''' <summary>逆順（Descending）</summary>
            Reverse = Descending
            ''' <summary>降順（Descending）</summary>
            OUTPUT_ORDER_DESC = Descending
            ''' <summary>一方向（Vertical）</summary>
            ONE_DIRECTION = Vertical
        End Enum

        ''' <summary>
        ''' 帳票一覧シート(ReportListSheet)の列。部数の列は画面により別の名前で呼ばれる。
        ''' </summary>
        Public Enum ColumnShurui
            ''' <summary>編集クラス名</summary>
            ClassName = 0
            ''' <summary>帳票グループコード</summary>
            GroupCode = 1
            ''' <summary>帳票名</summary>
            ReportName = 2
            ''' <summary>帳票定義体名</summary>
            FormName = 3
            ''' <summary>提出用の部数</summary>
            Teishutsu = 4
            ''' <summary>控用の部数</summary>
            Hikae = 5
            ''' <summary>事務所控の部数</summary>
            JimushoHikae = 6
            ''' <summary>重面の部数</summary>
            Jumen = 7
            ''' <summary>その他1（既定は部数）</summary>
            Etc1 = 8
            ''' <summary>その他2</summary>
            Etc2 = 9
            ''' <summary>並び順</summary>
            SortNo = 10
            ''' <summary>
            ''' These six names, and mSort below, all equal Etc1, so whatever a derived screen calls
            ''' its copy column, it reads the same Etc1 column.
            ''' </summary>
            Busu = Etc1
            CheckBox = Etc1
            ListPrintKbn = Etc1
            Print = Etc1
            Sel = Etc1
            Zasshi = Etc1
            ''' <summary>出力指示の種類（PrintShijiShurui の値）: その他2</summary>
            PrintShijiShurui = Etc2
            ''' <summary>帳票を選んだか（部数、0は未選択）: その他1</summary>
            mSort = Etc1
        End Enum

        ''' <summary>帳票一覧の出力指示の種類（ColumnShurui.PrintShijiShurui の列の値）</summary>
        Public Enum PrintShijiShurui
            ''' <summary>レイアウト登録: 019 の履歴出力だけが読む値で、空の列が読む0とは別の値</summary>
            LayoutRegister = 1
        End Enum

        ''' <summary>帳票一覧の列名（ColumnShurui の順）</summary>
        Private Shared ReadOnly ReportListColumns As String() = {"ClassName1", "GroupCode", "ReportName", "FormName", "Teishutsu", "Hikae", "JimushoHikae", "Jumen", "Etc1", "Etc2", "SortNo"}

#Region "Controls"
        Protected Friend WithEvents uclHeader As JalnorexHeaderControl
        Public WithEvents uclFunction As JalnorexFunctionControl
        Protected Friend WithEvents JalnorexStatusBar1 As JalnorexStatusBar
        Protected Friend WithEvents JalnorexPanel1 As JalnorexPanel
        Protected Friend WithEvents JalnorexPanel2 As JalnorexPanel
        Protected Friend WithEvents pnlOutputShurui As JalnorexPanel
        Protected Friend WithEvents pnlPrintShurui As JalnorexPanel
        Protected Friend WithEvents pnlDuplex As JalnorexPanel
        Protected Friend WithEvents pnlMyNumber As JalnorexPanel
        Protected Friend WithEvents JalnorexGroupBox1 As JalnorexGroupBox
        Protected Friend WithEvents btnAllSelect As JalnorexButton
        Protected Friend WithEvents btnAllClear As JalnorexButton
        Protected Friend WithEvents lblOutput As JalnorexLabel
        Protected Friend WithEvents lblOutputColon As JalnorexLabel
        Protected Friend WithEvents optPreview As JalnorexRadioButton
        Protected Friend WithEvents optDirectPrint As JalnorexRadioButton
        Protected Friend WithEvents optDirectPrintA3 As JalnorexRadioButton
        Protected Friend WithEvents optPdf As JalnorexRadioButton
        Protected Friend WithEvents optExcel As JalnorexRadioButton
        Protected Friend WithEvents lblPrint As JalnorexLabel
        Protected Friend WithEvents lblPrintColon As JalnorexLabel
        Protected Friend WithEvents optFormPrint As JalnorexRadioButton
        Public WithEvents optPrintOut As JalnorexRadioButton
        Protected Friend WithEvents lblDuplex As JalnorexLabel
        Protected Friend WithEvents lblDuplexColon As JalnorexLabel
        Protected Friend WithEvents optSimplex As JalnorexRadioButton
        Protected Friend WithEvents optManualDuplex As JalnorexRadioButton
        Protected Friend WithEvents optAutoDuplex As JalnorexRadioButton
        Protected Friend WithEvents lblMultiPage As JalnorexLabel
        Protected Friend WithEvents lblMultiPageColon As JalnorexLabel
        Protected Friend WithEvents optSinglePage As JalnorexRadioButton
        Protected Friend WithEvents optMultiPage As JalnorexRadioButton
        ''' <summary>出力する帳票の一覧（部数などの列）</summary>
        Protected Friend WithEvents shtReportList As ReportListSheetControl
#End Region

        ''' <summary>
        ''' InitializeComponent must run here because properties such as Etc1Caption and
        ''' AutoDuplexUse read the controls it creates.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

        Private Sub InitializeComponent()
            Me.uclHeader = New JalnorexHeaderControl()
            Me.uclFunction = New JalnorexFunctionControl()
            Me.JalnorexStatusBar1 = New JalnorexStatusBar()
            Me.JalnorexPanel1 = New JalnorexPanel()
            Me.JalnorexPanel2 = New JalnorexPanel()
            Me.pnlOutputShurui = New JalnorexPanel()
            Me.pnlPrintShurui = New JalnorexPanel()
            Me.pnlDuplex = New JalnorexPanel()
            Me.pnlMyNumber = New JalnorexPanel()
            Me.JalnorexGroupBox1 = New JalnorexGroupBox()
            Me.btnAllSelect = New JalnorexButton()
            Me.btnAllClear = New JalnorexButton()
            Me.lblOutput = New JalnorexLabel()
            Me.lblOutputColon = New JalnorexLabel()
            Me.optPreview = New JalnorexRadioButton()
            Me.optDirectPrint = New JalnorexRadioButton()
            Me.optDirectPrintA3 = New JalnorexRadioButton()
            Me.optPdf = New JalnorexRadioButton()
            Me.optExcel = New JalnorexRadioButton()
            Me.lblPrint = New JalnorexLabel()
            Me.lblPrintColon = New JalnorexLabel()
            Me.optFormPrint = New JalnorexRadioButton()
            Me.optPrintOut = New JalnorexRadioButton()
            Me.lblDuplex = New JalnorexLabel()
            Me.lblDuplexColon = New JalnorexLabel()
            Me.optSimplex = New JalnorexRadioButton()
            Me.optManualDuplex = New JalnorexRadioButton()
            Me.optAutoDuplex = New JalnorexRadioButton()
            Me.lblMultiPage = New JalnorexLabel()
            Me.lblMultiPageColon = New JalnorexLabel()
            Me.optSinglePage = New JalnorexRadioButton()
            Me.optMultiPage = New JalnorexRadioButton()
            Me.shtReportList = New ReportListSheetControl()
            Me.SuspendLayout()

            Me.uclHeader.Dock = DockStyle.Top
            Me.uclHeader.Name = "uclHeader"
            Me.uclFunction.Dock = DockStyle.Bottom
            Me.uclFunction.Name = "uclFunction"
            Me.uclFunction.F8KeyText = "ﾌﾟﾘﾝﾀ設定"
            Me.uclFunction.F9KeyText = "印刷"
            Me.uclFunction.F12KeyText = "終了"
            Me.JalnorexStatusBar1.Dock = DockStyle.Bottom
            Me.JalnorexStatusBar1.Name = "JalnorexStatusBar1"

            ' 出力種類
            Me.pnlOutputShurui.Name = "pnlOutputShurui"
            Me.pnlOutputShurui.Location = New System.Drawing.Point(5, 142)
            Me.pnlOutputShurui.Size = New System.Drawing.Size(480, 28)
            SetLabel(Me.lblOutput, "lblOutput", "出力", 0, 5)
            SetLabel(Me.lblOutputColon, "lblOutputColon", "：", 60, 5)
            SetOption(Me.optPreview, "optPreview", "プレビュー", 80, 5)
            SetOption(Me.optPrintOut, "optPrintOut", "印刷", 200, 5)
            SetOption(Me.optPdf, "optPdf", "PDF", 300, 5)
            SetOption(Me.optExcel, "optExcel", "Excel", 400, 5)
            SetOption(Me.optDirectPrintA3, "optDirectPrintA3", "A3印刷", 200, 32)
            Me.optDirectPrintA3.Visible = False
            Me.optExcel.Visible = False
            Me.optPreview.Checked = True
            Me.pnlOutputShurui.Controls.AddRange(New Control() {Me.lblOutput, Me.lblOutputColon, Me.optPreview, Me.optPrintOut, Me.optPdf, Me.optExcel, Me.optDirectPrintA3})

            ' 印刷の方法（派生画面の多くはフォーム印刷を既定にする）
            Me.pnlPrintShurui.Name = "pnlPrintShurui"
            Me.pnlPrintShurui.Location = New System.Drawing.Point(540, 160)
            Me.pnlPrintShurui.Size = New System.Drawing.Size(460, 35)
            SetLabel(Me.lblPrint, "lblPrint", "印刷方法", 0, 5)
            SetLabel(Me.lblPrintColon, "lblPrintColon", "：", 60, 5)
            SetOption(Me.optFormPrint, "optFormPrint", "フォーム印刷", 80, 5)
            SetOption(Me.optDirectPrint, "optDirectPrint", "直接印刷", 200, 5)
            Me.optFormPrint.Checked = True
            Me.pnlPrintShurui.Controls.AddRange(New Control() {Me.lblPrint, Me.lblPrintColon, Me.optFormPrint, Me.optDirectPrint})

            ' 両面
            Me.pnlDuplex.Name = "pnlDuplex"
            Me.pnlDuplex.Location = New System.Drawing.Point(540, 200)
            Me.pnlDuplex.Size = New System.Drawing.Size(460, 35)
            SetLabel(Me.lblDuplex, "lblDuplex", "両面", 0, 5)
            SetLabel(Me.lblDuplexColon, "lblDuplexColon", "：", 60, 5)
            SetOption(Me.optSimplex, "optSimplex", "片面", 80, 5)
            SetOption(Me.optManualDuplex, "optManualDuplex", "手動両面", 200, 5)
            SetOption(Me.optAutoDuplex, "optAutoDuplex", "自動両面", 320, 5)
            Me.optSimplex.Checked = True
            Me.optAutoDuplex.Visible = False
            Me.pnlDuplex.Controls.AddRange(New Control() {Me.lblDuplex, Me.lblDuplexColon, Me.optSimplex, Me.optManualDuplex, Me.optAutoDuplex})

            ' ページ
            Me.pnlMyNumber.Name = "pnlMyNumber"
            Me.pnlMyNumber.Location = New System.Drawing.Point(540, 240)
            Me.pnlMyNumber.Size = New System.Drawing.Size(460, 35)
            Me.pnlMyNumber.Visible = False
            Me.JalnorexPanel1.Name = "JalnorexPanel1"
            Me.JalnorexPanel1.Location = New System.Drawing.Point(540, 280)
            Me.JalnorexPanel1.Size = New System.Drawing.Size(460, 35)
            SetLabel(Me.lblMultiPage, "lblMultiPage", "ページ", 0, 5)
            SetLabel(Me.lblMultiPageColon, "lblMultiPageColon", "：", 60, 5)
            SetOption(Me.optSinglePage, "optSinglePage", "1ページ", 80, 5)
            SetOption(Me.optMultiPage, "optMultiPage", "複数ページ", 200, 5)
            Me.optSinglePage.Checked = True
            Me.JalnorexPanel1.Controls.AddRange(New Control() {Me.lblMultiPage, Me.lblMultiPageColon, Me.optSinglePage, Me.optMultiPage})

            ' 帳票一覧: 右の列の上に置く台紙。最初のコントロールが帳票一覧のシートを持つブック(060
            ' frmZaiBmHaifuritsuOutput が Controls(0) の ActiveSheet を読みます)で、高さは派生画面が帳票の数に合わせ、
            ' 派生画面はその下と左の列に自分の欄を置きます
            Me.JalnorexPanel2.Name = "JalnorexPanel2"
            Me.JalnorexPanel2.Location = New System.Drawing.Point(488, 80)
            Me.JalnorexPanel2.Size = New System.Drawing.Size(524, 485)
            Me.JalnorexPanel2.Controls.Add(New GrapeCity.Win.ElTabelle.WorkBook() With {.Name = "bkReportList", .Dock = DockStyle.Fill})
            ' 印刷項目の枠(PrintItemVisible)
            Me.JalnorexGroupBox1.Name = "JalnorexGroupBox1"
            Me.JalnorexGroupBox1.Location = New System.Drawing.Point(540, 320)
            Me.JalnorexGroupBox1.Size = New System.Drawing.Size(460, 100)
            Me.JalnorexGroupBox1.Visible = False
            Me.shtReportList.Name = "shtReportList"
            Me.shtReportList.Dock = DockStyle.Fill
            Me.shtReportList.MaxRows = 0
            Me.shtReportList.MaxColumns = ReportListColumns.Length
            SetReportListCaption(ColumnShurui.ReportName, "帳票名")
            SetReportListCaption(ColumnShurui.Teishutsu, "提出用")
            SetReportListCaption(ColumnShurui.Hikae, "控用")
            SetReportListCaption(ColumnShurui.JimushoHikae, "事務所控")
            SetReportListCaption(ColumnShurui.Jumen, "重面")
            SetReportListCaption(ColumnShurui.Etc1, "その他1")
            For Each hidden As ColumnShurui In New ColumnShurui() {ColumnShurui.ClassName, ColumnShurui.GroupCode, ColumnShurui.FormName, ColumnShurui.Etc2, ColumnShurui.SortNo}
                Me.shtReportList.Columns(hidden).Hidden = True
            Next
            Me.shtReportList.Columns(ColumnShurui.ReportName).Width = 200
            ' 帳票名には止まらず入力もできない。部数の列は数字だけ
            Me.shtReportList.Columns(ColumnShurui.ReportName).CanActivate = False
            For Each count As ColumnShurui In New ColumnShurui() {ColumnShurui.Teishutsu, ColumnShurui.Hikae, ColumnShurui.JimushoHikae, ColumnShurui.Jumen, ColumnShurui.Etc1}
                Me.shtReportList.Columns(count).Editor = New GrapeCity.Win.ElTabelle.Editors.NumberEditor()
            Next
            Me.JalnorexPanel2.Controls(0).Controls.Add(Me.shtReportList)
            Me.btnAllSelect.Name = "btnAllSelect"
            Me.btnAllSelect.Text = "全選択"
            Me.btnAllSelect.Location = New System.Drawing.Point(540, 430)
            Me.btnAllSelect.Visible = False
            Me.btnAllClear.Name = "btnAllClear"
            Me.btnAllClear.Text = "全解除"
            Me.btnAllClear.Location = New System.Drawing.Point(640, 430)
            Me.btnAllClear.Visible = False

            Me.ClientSize = New System.Drawing.Size(1016, 696)
            Me.Controls.Add(Me.JalnorexPanel2)
            Me.Controls.Add(Me.pnlOutputShurui)
            Me.Controls.Add(Me.pnlPrintShurui)
            Me.Controls.Add(Me.pnlDuplex)
            Me.Controls.Add(Me.pnlMyNumber)
            Me.Controls.Add(Me.JalnorexPanel1)
            Me.Controls.Add(Me.JalnorexGroupBox1)
            Me.Controls.Add(Me.btnAllSelect)
            Me.Controls.Add(Me.btnAllClear)
            Me.Controls.Add(Me.uclHeader)
            Me.Controls.Add(Me.JalnorexStatusBar1)
            Me.Controls.Add(Me.uclFunction)
            Me.Name = "frmFwkPrintShijiBase"
            Me.ResumeLayout(False)
        End Sub

        Private Shared Sub SetLabel(ByVal lbl As JalnorexLabel, ByVal name As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer)
            lbl.Name = name
            lbl.Text = text
            lbl.AutoSize = True
            lbl.Location = New System.Drawing.Point(x, y)
        End Sub

        Private Shared Sub SetOption(ByVal opt As JalnorexRadioButton, ByVal name As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer)
            opt.Name = name
            opt.Text = text
            opt.AutoSize = True
            opt.Location = New System.Drawing.Point(x, y)
        End Sub

#Region "Properties"

        ''' <summary>出力順の方向</summary>
        <System.ComponentModel.DefaultValue(GetType(Direction), "Vertical")>
        Public Property OutputOrderDirection As Direction = Direction.Vertical
        ''' <summary>出力中に進捗の代わりの表示をする場合True</summary>
        Public Property IsDummyProgressbar As Boolean
        ''' <summary>項目設定のある画面の場合True</summary>
        Public Property IsKoumokuSettei As Boolean
        ''' <summary>出力を別スレッドで行う場合True（この端末では画面のスレッドで行う）</summary>
        Public Property isMultiThreadPrint As Boolean
        ''' <summary>プレビューを帳票の作成後に開く場合True</summary>
        Public Property UseDelayPreview As Boolean
        ''' <summary>欄外設定の対象の帳票グループ</summary>
        Public Property GroupCode As String()
        ''' <summary>サブシステムの参考フォントを使う場合True</summary>
        Public Property IsOriginalFont As Boolean

        ''' <summary>プレビューの画面でPDF出力を選べる場合True</summary>
        Public Property PDFButtonVisible As Boolean = True

        ''' <summary>選ばれている出力種類</summary>
        Protected ReadOnly Property SelectedOutputSyurui As OutputSyurui
            Get
                ' The options are checked in order: Preview, Pdf, Excel. optPrintOut, or any other
                ' state, falls through to Print.
                If optPreview.Checked Then
                    Return OutputSyurui.Preview
                ElseIf optPdf.Checked Then
                    Return OutputSyurui.Pdf
                ElseIf optExcel.Checked Then
                    Return OutputSyurui.ExcelF
                End If
                Return OutputSyurui.Print
            End Get
        End Property

#End Region

        ''' <summary>
        ''' 印刷指示データの帳票を、選ばれた出力種類で出力する。各帳票は帳票一覧のその行の部数
        ''' (提出用・控用・事務所控・重面・その他1の和)だけ出力し、0部の帳票は出力しない(一覧にない帳票は1部)
        ''' </summary>
        Public Sub ReportStartCallingAuto(ByVal info As PrintShijiDataInfo)
            ' A new list is built so that items with no copies drop out, while the rest keep their
            ' order from PrintShijiDataInfo.
            Dim infos As New List(Of OutputInfoItem)()
            For Each item As OutputInfoItem In info.OutputInfos
                ' Rows are matched by exact class name. An item with no row keeps the Busu it
                ' already had and is output only if that is above 0.
                Dim row As Integer = FindReportListRow(item.ClassName)
                If row >= 0 Then
                    ' Example: Teishutsu 1, Hikae 2, Etc1 1 and the others 0 give Busu 4, so
                    ' Execute outputs that report four times. Etc2 is not counted.
                    item.Busu = ReportListSheet(row, ColumnShurui.Teishutsu) + ReportListSheet(row, ColumnShurui.Hikae) + ReportListSheet(row, ColumnShurui.JimushoHikae) +
                                ReportListSheet(row, ColumnShurui.Jumen) + ReportListSheet(row, ColumnShurui.Etc1)
                End If
                If item.Busu > 0 Then infos.Add(item)
            Next
            ' Passes the list with the selected output kind and this form's page-number, progress
            ' and preview options.
            ReportOutput.Execute(Me.UserContext, infos, SelectedOutputSyurui, IsShowMaxPage, isManualProgressPageUp, PrintButtonVisible, TreeViewVisible)
        End Sub

        ''' <summary>
        ''' 出力情報の帳票を、選ばれた出力種類で出力する
        ''' </summary>
        Public Sub ReportStartCalling(ByVal infos As OutputInfoCollection)
            ' Unlike ReportStartCallingAuto, copy counts come from the items as given, not from
            ' the sheet.
            ReportOutput.Execute(Me.UserContext, infos, SelectedOutputSyurui, IsShowMaxPage, isManualProgressPageUp, PrintButtonVisible, TreeViewVisible)
        End Sub

#Region "帳票一覧"

        ''' <summary>帳票一覧（テーブル ReportList：ReportName, ClassName1, GroupCode, FormName, 部数の列, SortNo）</summary>
        Protected m_ReportList As DataSet
        ''' <summary>帳票一覧のビュー（行の並びはシートの行の並び）</summary>
        Protected WithEvents m_ReportListView As DataView

        ''' <summary>
        ''' 設計時に GroupCode が決まっている画面は、その帳票一覧を派生画面のロード処理より前に読みます
        ''' (一覧をまだ読んでいない場合。派生画面のロードは一覧を読み替えることができます)。
        ''' </summary>
        Protected Overrides Sub OnLoad(e As EventArgs)
            ' Loads only at run time, with a user context, a non-empty GroupCode and no list yet.
            ' This runs before MyBase.OnLoad, so the derived screen's Load handlers already see
            ' the list.
            If Not Me.DesignMode AndAlso m_ReportList Is Nothing AndAlso Me.UserContext IsNot Nothing _
                AndAlso GroupCode IsNot Nothing AndAlso GroupCode.Length > 0 Then
                GetReportList(GroupCode)
            End If
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>
        ''' 帳票グループコードの帳票一覧を読み、シートに並べる。
        ''' 帳票名は帳票定義体名、部数は「その他1」に1部、他の部数の列は0。読んだグループは GroupCode になります。
        ''' </summary>
        Public Sub GetReportList(ByVal groupCode As String())
            Me.GroupCode = groupCode
            ' A Nothing array becomes an empty list, which is still sent to the gateway.
            Dim codes As New ArrayList()
            If groupCode IsNot Nothing Then
                codes.AddRange(groupCode)
            End If
            ' Only the first table of the result is read.
            Dim result As Jalnorex.Ixvorio.Framework.Data.PrintShijiResultData = New Jalnorex.Ixvorio.Framework.UI.ServiceGateway.FwkPrintShijiLogicGW().GetReportList(Me.UserContext, codes)
            Dim table As DataTable = NewReportListTable()
            For Each src As DataRow In result.ReportList.Tables(0).Rows
                ' Rows without ClassName1 are skipped and take no SortNo, because every lookup
                ' finds rows by class name.
                If String.IsNullOrEmpty(Convert.ToString(src("ClassName1"))) Then
                    Continue For
                End If
                ' 帳票の出力方式(登録の IsActiveReports、未設定は False)
                Dim isActiveReports As Boolean = src.Table.Columns.Contains("IsActiveReports") AndAlso Not IsDBNull(src("IsActiveReports")) AndAlso Convert.ToBoolean(src("IsActiveReports"))
                ' Values follow NewReportListTable's column order. SortNo is the 1-based position
                ' among the kept rows, so it reads 1, 2, 3 even if a blank row was skipped between
                ' them.
                table.Rows.Add(Convert.ToString(src("FormName")), Convert.ToString(src("ClassName1")), Convert.ToString(src("GroupCode")), Convert.ToString(src("FormName")), 0, 0, 0, 0, 1, 0, table.Rows.Count + 1, isActiveReports)
            Next
            SetReportList(table)
        End Sub

        ''' <summary>帳票グループコード1つの帳票一覧を読み、シートに並べる</summary>
        Public Sub GetReportList(ByVal groupCode As String)
            ' A single code is wrapped in an array, so GroupCode becomes a one-element array.
            GetReportList(New String() {groupCode})
        End Sub

        ''' <summary>
        ''' 画面が決めた帳票を一覧に並べる。使う列（...Use）の部数は1、使わない列は0。
        ''' </summary>
        ''' <param name="reports">並べる帳票</param>
        ''' <param name="isManual">True：登録の一覧を読まずにこの帳票だけを並べる</param>
        Public Sub GetReportList(ByVal reports As PrintShijiManualSettingInfo(), ByVal isManual As Boolean)
            ' The isManual flag does not change the result: only the given entries are listed.
            ' Etc2Use fills the hidden Etc2 column, which no copy sum includes.
            Dim table As DataTable = NewReportListTable()
            For Each info As PrintShijiManualSettingInfo In reports
                ' Nothing entries are skipped and take no SortNo.
                If info Is Nothing Then
                    Continue For
                End If
                ' No IsActiveReports value is given, so that column takes its default of False.
                table.Rows.Add(info.FormName, info.ClassNameOmote, info.GroupCode, info.FormName,
                               If(info.TeishutsuUse, 1, 0), If(info.HikaeUse, 1, 0), If(info.JimushoHikaeUse, 1, 0), If(info.JumenUse, 1, 0),
                               If(info.Etc1Use, 1, 0), If(info.Etc2Use, 1, 0), table.Rows.Count + 1)
            Next
            SetReportList(table)
        End Sub

        ''' <summary>帳票一覧の空のテーブル</summary>
        Private Shared Function NewReportListTable() As DataTable
            ' Each call makes a new DataSet, so SetReportList replaces the whole list instead of
            ' adding to it.
            Dim ds As New DataSet()
            Dim table As DataTable = ds.Tables.Add("ReportList")
            table.Columns.Add("ReportName", GetType(String))
            table.Columns.Add("ClassName1", GetType(String))
            table.Columns.Add("GroupCode", GetType(String))
            table.Columns.Add("FormName", GetType(String))
            For Each name As String In New String() {"Teishutsu", "Hikae", "JimushoHikae", "Jumen", "Etc1", "Etc2", "SortNo"}
                table.Columns.Add(name, GetType(Integer))
            Next
            ' IsActiveReports has no sheet column; it exists only in m_ReportList.
            table.Columns.Add("IsActiveReports", GetType(Boolean)).DefaultValue = False
            Return table
        End Function

        ''' <summary>
        ''' Assigning the WithEvents field hooks the new view's ListChanged event, which keeps the
        ''' sheet in step from now on.
        ''' </summary>
        Private Sub SetReportList(ByVal table As DataTable)
            m_ReportList = table.DataSet
            m_ReportListView = New DataView(table)
            FillReportListSheet()
        End Sub

        ''' <summary>
        ''' Any change in the view, such as a sort, filter or row edit, rewrites every cell, so
        ''' counts typed into the sheet are replaced by the view's values.
        ''' </summary>
        Private Sub m_ReportListView_ListChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles m_ReportListView.ListChanged
            FillReportListSheet()
        End Sub

        ''' <summary>ビューの行をシートに写す</summary>
        Private Sub FillReportListSheet()
            If m_ReportListView Is Nothing Then
                shtReportList.MaxRows = 0
                Return
            End If
            ' MaxRows is set to the view's row count first, so every cell written below exists.
            shtReportList.MaxRows = m_ReportListView.Count
            For row As Integer = 0 To m_ReportListView.Count - 1
                For col As Integer = 0 To ReportListColumns.Length - 1
                    ' The column index follows ReportListColumns, which is in the same order as
                    ' ColumnShurui.
                    shtReportList(col, row).Value = m_ReportListView(row)(ReportListColumns(col))
                Next
            Next
        End Sub

        ''' <summary>帳票一覧のシート</summary>
        Public ReadOnly Property ReportListSheet As ReportListSheetControl
            Get
                Return shtReportList
            End Get
        End Property

        ''' <summary>帳票一覧の row 行目の列の値（部数など、空は0）。入力中の部数は、その入力を終えてから読みます</summary>
        Public Property ReportListSheet(ByVal row As Integer, ByVal column As ColumnShurui) As Integer
            Get
                If shtReportList.EditState Then shtReportList.EditState = False
                Dim value As Object = shtReportList(CInt(column), row).Value
                Dim result As Integer
                ' Empty, DBNull or non-integer text reads as 0, so an empty count cell adds
                ' nothing to Busu.
                If value Is Nothing OrElse IsDBNull(value) OrElse Not Integer.TryParse(Convert.ToString(value), result) Then
                    Return 0
                End If
                Return result
            End Get
            Set(ByVal value As Integer)
                ' Writes the sheet only; m_ReportList and the view are not changed.
                shtReportList(CInt(column), row).Value = value
            End Set
        End Property

        ''' <summary>帳票一覧の編集クラス名 className の行の列の値（行がなければ0）</summary>
        Public Property ReportListSheet(ByVal className As String, ByVal column As ColumnShurui) As Integer
            Get
                Dim row As Integer = FindReportListRow(className)
                ' A missing class name reads as 0. Setting a value for a class name with no row
                ' does nothing.
                Return If(row < 0, 0, ReportListSheet(row, column))
            End Get
            Set(ByVal value As Integer)
                Dim row As Integer = FindReportListRow(className)
                If row >= 0 Then
                    ReportListSheet(row, column) = value
                End If
            End Set
        End Property

        ''' <summary>
        ''' 帳票一覧の編集クラス名 className の行に、提出用・控用・部数(その他1)・事務所控・重面・その他2 の部数を設定します
        ''' (行がなければ何もしません)。3 番目は一覧の部数の列です(072 frmZaiShKeisanOutput が帳票ごとの部数をそこに渡します)
        ''' </summary>
        Public Sub SetBusu(ByVal className As String, ByVal teishutsu As Integer, ByVal hikae As Integer, ByVal busu As Integer,
                           ByVal jimushoHikae As Integer, ByVal jumen As Integer, ByVal etc2 As Integer)
            Dim row As Integer = FindReportListRow(className)
            If row < 0 Then Return
            ReportListSheet(row, ColumnShurui.Teishutsu) = teishutsu
            ReportListSheet(row, ColumnShurui.Hikae) = hikae
            ' busu goes to the Etc1 column, the same column as the Busu alias in ColumnShurui.
            ReportListSheet(row, ColumnShurui.Etc1) = busu
            ReportListSheet(row, ColumnShurui.JimushoHikae) = jimushoHikae
            ReportListSheet(row, ColumnShurui.Jumen) = jumen
            ReportListSheet(row, ColumnShurui.Etc2) = etc2
        End Sub

        ''' <summary>
        ''' A linear scan of the sheet, not the DataView, with an exact ordinal match on the
        ''' ClassName column. The first matching row wins, and -1 means no match.
        ''' </summary>
        Private Function FindReportListRow(ByVal className As String) As Integer
            For row As Integer = 0 To shtReportList.MaxRows - 1
                If String.Equals(Convert.ToString(shtReportList(CInt(ColumnShurui.ClassName), row).Value), className, StringComparison.Ordinal) Then
                    Return row
                End If
            Next
            Return -1
        End Function

        ''' <summary>帳票一覧で編集クラス名 className の行の帳票名（行がなければ空、設定は無視）</summary>
        Public Property ChangeReportName(ByVal className As String) As String
            Get
                Dim row As Integer = FindReportListRow(className)
                Return If(row < 0, String.Empty, Convert.ToString(shtReportList(CInt(ColumnShurui.ReportName), row).Value))
            End Get
            Set(ByVal value As String)
                Dim row As Integer = FindReportListRow(className)
                If row >= 0 Then
                    shtReportList(CInt(ColumnShurui.ReportName), row).Value = value
                End If
            End Set
        End Property

        ''' <summary>出力種類の選択を既定（プレビュー）に戻す</summary>
        Protected Sub SetOutputType()
            ' Resets only the output option; the print method, duplex and page choices are left as
            ' they are.
            optPreview.Checked = True
        End Sub

        ''' <summary>「その他1」の列の見出し</summary>
        Public Property Etc1Caption As String
            Get
                Return shtReportList.Columns(ColumnShurui.Etc1).Caption
            End Get
            Set(ByVal value As String)
                SetReportListCaption(ColumnShurui.Etc1, value)
            End Set
        End Property

        ''' <summary>「その他1」の列を表示する場合True</summary>
        Public Property Etc1Visible As Boolean
            Get
                Return Not shtReportList.Columns(ColumnShurui.Etc1).Hidden
            End Get
            Set(ByVal value As Boolean)
                ' Hiding a column does not clear its value, so a hidden copy count still adds to
                ' Busu in ReportStartCallingAuto.
                shtReportList.Columns(ColumnShurui.Etc1).Hidden = Not value
            End Set
        End Property

        ''' <summary>控用の列を表示する場合True</summary>
        Public Property HikaeVisible As Boolean
            Get
                Return Not shtReportList.Columns(ColumnShurui.Hikae).Hidden
            End Get
            Set(ByVal value As Boolean)
                shtReportList.Columns(ColumnShurui.Hikae).Hidden = Not value
            End Set
        End Property

        ''' <summary>事務所控の列を表示する場合True</summary>
        Public Property JimushoHikaeVisible As Boolean
            Get
                Return Not shtReportList.Columns(ColumnShurui.JimushoHikae).Hidden
            End Get
            Set(ByVal value As Boolean)
                shtReportList.Columns(ColumnShurui.JimushoHikae).Hidden = Not value
            End Set
        End Property

        ''' <summary>重面の列を表示する場合True</summary>
        Public Property JumenVisible As Boolean
            Get
                Return Not shtReportList.Columns(ColumnShurui.Jumen).Hidden
            End Get
            Set(ByVal value As Boolean)
                shtReportList.Columns(ColumnShurui.Jumen).Hidden = Not value
            End Set
        End Property

        ''' <summary>提出用の列を表示する場合True</summary>
        Public Property TeishutsuVisible As Boolean
            Get
                Return Not shtReportList.Columns(ColumnShurui.Teishutsu).Hidden
            End Get
            Set(ByVal value As Boolean)
                shtReportList.Columns(ColumnShurui.Teishutsu).Hidden = Not value
            End Set
        End Property

        ''' <summary>印刷項目の枠を表示する場合True</summary>
        Public Property PrintItemVisible As Boolean
            Get
                Return JalnorexGroupBox1.Visible
            End Get
            Set(ByVal value As Boolean)
                JalnorexGroupBox1.Visible = value
            End Set
        End Property

        ''' <summary>ページ番号に総ページ数を付ける（n / N）場合True</summary>
        Public Property IsShowMaxPage As Boolean

        ''' <summary>進捗（ReportCommonInfo.ProgressCurrentValue）を帳票が自分で進める場合True（Falseは帳票ごとに作ったページ数）</summary>
        Public Property isManualProgressPageUp As Boolean

        ''' <summary>プレビューの画面に印刷のボタンを出す場合True</summary>
        Public Property PrintButtonVisible As Boolean = True

        ''' <summary>プレビューの画面にページ一覧を出す場合True</summary>
        Public Property TreeViewVisible As Boolean

        ''' <summary>自動両面を選べる場合True</summary>
        Public Property AutoDuplexUse As Boolean
            Get
                Return optAutoDuplex.Visible
            End Get
            Set(ByVal value As Boolean)
                optAutoDuplex.Visible = value
                ' If the option being hidden is the selected one, the selection moves to simplex
                ' so no hidden choice stays active.
                If Not value AndAlso optAutoDuplex.Checked Then
                    optSimplex.Checked = True
                End If
            End Set
        End Property

        ''' <summary>印字位置（欄外設定、F7）を使える場合True</summary>
        Public Property PrintPositionVisible As Boolean
            Get
                Return uclFunction.F7Enabled
            End Get
            Set(ByVal value As Boolean)
                ' Disabling also clears the F7 label; enabling F7 again does not bring the label
                ' back.
                uclFunction.F7Enabled = value
                If Not value Then
                    uclFunction.F7KeyText = String.Empty
                End If
            End Set
        End Property

        ''' <summary>「その他1」の列の文字</summary>
        Public Property Etc1Font As System.Drawing.Font
            Get
                Return shtReportList.Columns(ColumnShurui.Etc1).Font
            End Get
            Set(ByVal value As System.Drawing.Font)
                shtReportList.Columns(ColumnShurui.Etc1).Font = value
            End Set
        End Property

        Private Sub SetReportListCaption(ByVal column As ColumnShurui, ByVal caption As String)
            shtReportList.Columns(column).Caption = caption
        End Sub

#End Region

#Region "プリンタ設定"

        ''' <summary>プリンタ設定の画面を閉じたときに発生する（isCancel：取り消した場合True）</summary>
        Public Event PrinterSettingChanged(ByVal isCancel As Boolean)

        ''' <summary>
        ''' F8：プリンタ設定の画面を開き、閉じたら PrinterSettingChanged を発生させる
        ''' </summary>
        Private Sub frmFwkPrintShijiBase_F8KeyDown() Handles Me.F8KeyDown
            ' Starts as cancelled, so a failure before the dialog returns still raises the event
            ' as a cancel.
            Dim isCancel As Boolean = True
            Try
                Using dlg As New PrintDialog()
                    ' A fresh PrinterSettings starts on the default printer. The choice made in
                    ' the dialog is not kept by this form after the dialog is disposed.
                    dlg.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
                    isCancel = dlg.ShowDialog(Me) <> DialogResult.OK
                End Using
            Catch ex As InvalidOperationException
                ' この端末にプリンタがない
                isCancel = True
            End Try
            ' Raised on every path, including when no printer is available.
            RaiseEvent PrinterSettingChanged(isCancel)
        End Sub

#End Region

    End Class

    ''' <summary>
    ''' 印刷指示画面の帳票一覧のシート（列は frmFwkPrintShijiBase.ColumnShurui の順）
    ''' </summary>
    Public Class ReportListSheetControl
        Inherits JalnorexSheet

        ''' <summary>選ばれている行の帳票の編集クラス名（行がなければ空）</summary>
        Public ReadOnly Property CellText As String
            Get
                ' An empty sheet gives an empty string. Otherwise the active row is clamped into 0
                ' to MaxRows-1; for example, on a 5-row sheet row -1 reads row 0 and row 9 reads
                ' row 4.
                If MaxRows = 0 Then
                    Return String.Empty
                End If
                Dim row As Integer = Math.Min(Math.Max(0, ActivePosition.Row), MaxRows - 1)
                Return Convert.ToString(Me(CInt(frmFwkPrintShijiBase.ColumnShurui.ClassName), row).Value)
            End Get
        End Property

    End Class

End Namespace
