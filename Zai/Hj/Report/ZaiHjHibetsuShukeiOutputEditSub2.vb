' Prints a narrow subreport with one column per group of data rows, each column headed by a code
' and a name and followed by detail rows of amounts. ReportStart binds the report to the result
' rows and builds the colour list, the per-column row maximum and the justification setup.
' DataInitialize then chooses the header fields by output kind. For each row, FetchData stores the
' row kind and the column number in fields that the group header and detail Format handlers read
' to choose shading and rule weights. A counter carried across detail rows tracks each row's
' position within its column.
Imports GrapeCity.ActiveReports
Imports GrapeCity.ActiveReports.SectionReportModel
Imports GrapeCity.ActiveReports.Document.Section

Imports System.ComponentModel
Imports System.Drawing

Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report

Public Class ZaiHjHibetsuShukeiOutputEditSub2

    Inherits Zai.Fw.Report.ZaiFwAREditBase 'FwkARDefBase

#Region "定数"
    Const TyokuzenLine As Integer = 1 '前月残高行
    Const GokeiLine As Integer = 2  '合計　
    Const MaxLine As Integer = 32
#End Region

#Region "変数"
    ''' <summary>
    ''' Filled in ReportStart from OutputInfo.Customize; it supplies the bound rows, the output kind
    ''' and the row maximum.
    ''' </summary>
    Dim m_CustomInfo As Zai.Hj.Data.ZaiHjHibetsuShukeiOutputResultData
    ''' <summary>
    ''' Set by FetchData for each row and read by Detail_Format1 to pick shading and the bottom
    ''' rule.
    ''' </summary>
    Dim m_GyoKbn As Integer
    ''' <summary>
    ''' Set by FetchData and read by both Format handlers to choose the right-hand rule weight.
    ''' </summary>
    Dim m_RetsuNumber As Integer
    ''' <summary>
    ''' Built in ReportStart and looked up by the key "b1" when a row of kind 2 is shaded.
    ''' </summary>
    Dim m_ColorList() As Zai.Fw.Data.ZaiCategoryColorData  '科目見出し行色
    ''' <summary>
    ''' Equals the number of C_ZaiHiduke rows and is taken as the number of detail rows in each
    ''' column.
    ''' </summary>
    Dim m_HibetsuRowMax As Integer
    ''' <summary>
    ''' Starts at 1 and gives the position of the current detail row within its column.
    ''' </summary>
    Dim m_HibetsuRowCount As Integer = 1
#End Region

#Region "コンストラクタ"
    Public Sub New()
        ' この呼び出しは、System.ComponentModel.IContainerサポートに必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

        Category = ZaiFwConst.Category.Hibetsu

    End Sub
#End Region

#Region " ActiveReports デザイナで生成されたコード "

    ''' <summary>
    ''' The header section holds the code and name, and the detail section holds one amount with its
    ''' shading and rules; the print width of 1.2 makes each group a narrow strip.
    ''' </summary>
    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private WithEvents PageHeader As GrapeCity.ActiveReports.SectionReportModel.PageHeader
    Private WithEvents PageFooter As GrapeCity.ActiveReports.SectionReportModel.PageFooter
    Private WithEvents GroupHeader1 As GrapeCity.ActiveReports.SectionReportModel.GroupHeader
    Private WithEvents GroupFooter1 As GrapeCity.ActiveReports.SectionReportModel.GroupFooter
    Private lblVersion_1_0_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Shape1_b3 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private KamokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line1_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private KamokuCode As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line3_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Line_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Shape_b1 As GrapeCity.ActiveReports.SectionReportModel.Shape
    Private Line50_c1 As GrapeCity.ActiveReports.SectionReportModel.Line
    Private Kingaku As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Line2_c1 As GrapeCity.ActiveReports.SectionReportModel.Line

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiHjHibetsuShukeiOutputEditSub2))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail()
        Me.PageHeader = New GrapeCity.ActiveReports.SectionReportModel.PageHeader()
        Me.PageFooter = New GrapeCity.ActiveReports.SectionReportModel.PageFooter()
        Me.GroupHeader1 = New GrapeCity.ActiveReports.SectionReportModel.GroupHeader()
        Me.GroupFooter1 = New GrapeCity.ActiveReports.SectionReportModel.GroupFooter()
        Me.lblVersion_1_0_6 = New GrapeCity.ActiveReports.SectionReportModel.Label()
        Me.Shape1_b3 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.KamokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line1_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.KamokuCode = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line3_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Line_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Shape_b1 = New GrapeCity.ActiveReports.SectionReportModel.Shape()
        Me.Line50_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        Me.Kingaku = New GrapeCity.ActiveReports.SectionReportModel.TextBox()
        Me.Line2_c1 = New GrapeCity.ActiveReports.SectionReportModel.Line()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape_b1, Me.Line50_c1, Me.Kingaku, Me.Line2_c1})
        Me.Detail.Height = 0.26875!
        Me.Detail.Name = "Detail"
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.lblVersion_1_0_6})
        Me.PageHeader.Height = 0.2597222!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Visible = False
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0!
        Me.PageFooter.Name = "PageFooter"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.CanGrow = False
        Me.GroupHeader1.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Shape1_b3, Me.KamokuName, Me.Line1_c1, Me.KamokuCode, Me.Line3_c1, Me.Line_c1})
        Me.GroupHeader1.GroupKeepTogether = GrapeCity.ActiveReports.SectionReportModel.GroupKeepTogether.All
        Me.GroupHeader1.Height = 0.3958333!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'GroupFooter1
        '
        Me.GroupFooter1.Height = 0!
        Me.GroupFooter1.KeepTogether = True
        Me.GroupFooter1.Name = "GroupFooter1"
        '
        'lblVersion_1_0_6
        '
        Me.lblVersion_1_0_6.Height = 0.2!
        Me.lblVersion_1_0_6.HyperLink = Nothing
        Me.lblVersion_1_0_6.Left = 0!
        Me.lblVersion_1_0_6.Name = "lblVersion_1_0_6"
        Me.lblVersion_1_0_6.Style = ""
        Me.lblVersion_1_0_6.Text = "Label1"
        Me.lblVersion_1_0_6.Top = 0!
        Me.lblVersion_1_0_6.Visible = False
        Me.lblVersion_1_0_6.Width = 0.2!
        '
        'Shape1_b3
        '
        Me.Shape1_b3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape1_b3.Height = 0.383!
        Me.Shape1_b3.Left = 0!
        Me.Shape1_b3.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape1_b3.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape1_b3.LineWeight = 0!
        Me.Shape1_b3.Name = "Shape1_b3"
        Me.Shape1_b3.RoundingRadius = 9.999999!
        Me.Shape1_b3.Top = 0.012!
        Me.Shape1_b3.Width = 1.2!
        '
        'KamokuName
        '
        Me.KamokuName.Height = 0.1732283!
        Me.KamokuName.Left = 0.055875!
        Me.KamokuName.Name = "KamokuName"
        Me.KamokuName.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left"
        Me.KamokuName.Text = "ＸＸＸＸＸＸＸＸ"
        Me.KamokuName.Top = 0.1962499!
        Me.KamokuName.Width = 1.125984!
        '
        'Line1_c1
        '
        Me.Line1_c1.Height = 0!
        Me.Line1_c1.Left = 0!
        Me.Line1_c1.LineWeight = 3!
        Me.Line1_c1.Name = "Line1_c1"
        Me.Line1_c1.Top = 0.387!
        Me.Line1_c1.Width = 1.2!
        Me.Line1_c1.X1 = 0!
        Me.Line1_c1.X2 = 1.2!
        Me.Line1_c1.Y1 = 0.387!
        Me.Line1_c1.Y2 = 0.387!
        '
        'KamokuCode
        '
        Me.KamokuCode.Height = 0.1732283!
        Me.KamokuCode.Left = 0.006625001!
        Me.KamokuCode.Name = "KamokuCode"
        Me.KamokuCode.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: left; ddo-char-set: 1"
        Me.KamokuCode.Text = "XXXX"
        Me.KamokuCode.Top = 0.046875!
        Me.KamokuCode.Width = 0.3149606!
        '
        'Line3_c1
        '
        Me.Line3_c1.Height = 0.386!
        Me.Line3_c1.Left = 1.194!
        Me.Line3_c1.LineWeight = 2!
        Me.Line3_c1.Name = "Line3_c1"
        Me.Line3_c1.Top = 0.009!
        Me.Line3_c1.Width = 0!
        Me.Line3_c1.X1 = 1.194!
        Me.Line3_c1.X2 = 1.194!
        Me.Line3_c1.Y1 = 0.009!
        Me.Line3_c1.Y2 = 0.395!
        '
        'Line_c1
        '
        Me.Line_c1.Height = 0!
        Me.Line_c1.Left = 0!
        Me.Line_c1.LineWeight = 3!
        Me.Line_c1.Name = "Line_c1"
        Me.Line_c1.Top = 0.012!
        Me.Line_c1.Width = 1.2!
        Me.Line_c1.X1 = 0!
        Me.Line_c1.X2 = 1.2!
        Me.Line_c1.Y1 = 0.012!
        Me.Line_c1.Y2 = 0.012!
        '
        'Shape_b1
        '
        Me.Shape_b1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Shape_b1.Height = 0.269!
        Me.Shape_b1.Left = 0!
        Me.Shape_b1.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Shape_b1.LineStyle = GrapeCity.ActiveReports.SectionReportModel.LineStyle.Transparent
        Me.Shape_b1.LineWeight = 0!
        Me.Shape_b1.Name = "Shape_b1"
        Me.Shape_b1.RoundingRadius = 9.999999!
        Me.Shape_b1.Top = 0!
        Me.Shape_b1.Width = 1.2!
        '
        'Line50_c1
        '
        Me.Line50_c1.Height = 0!
        Me.Line50_c1.Left = 0!
        Me.Line50_c1.LineWeight = 1!
        Me.Line50_c1.Name = "Line50_c1"
        Me.Line50_c1.Top = 0.263!
        Me.Line50_c1.Width = 1.2!
        Me.Line50_c1.X1 = 0!
        Me.Line50_c1.X2 = 1.2!
        Me.Line50_c1.Y1 = 0.263!
        Me.Line50_c1.Y2 = 0.263!
        '
        'Kingaku
        '
        Me.Kingaku.CanGrow = False
        Me.Kingaku.Height = 0.181375!
        Me.Kingaku.Left = 0.01699996!
        Me.Kingaku.Name = "Kingaku"
        Me.Kingaku.OutputFormat = resources.GetString("Kingaku.OutputFormat")
        Me.Kingaku.Style = "font-family: JalnorexFont; font-size: 9.75pt; text-align: right; white-space: nowra" & _
    "p; ddo-char-set: 1"
        Me.Kingaku.Text = "△99,999,999,999"
        Me.Kingaku.Top = 0.05425!
        Me.Kingaku.Width = 1.128!
        '
        'Line2_c1
        '
        Me.Line2_c1.Height = 0.269!
        Me.Line2_c1.Left = 1.194!
        Me.Line2_c1.LineWeight = 2!
        Me.Line2_c1.Name = "Line2_c1"
        Me.Line2_c1.Top = 0!
        Me.Line2_c1.Width = 0!
        Me.Line2_c1.X1 = 1.194!
        Me.Line2_c1.X2 = 1.194!
        Me.Line2_c1.Y1 = 0!
        Me.Line2_c1.Y2 = 0.269!
        '
        'ZaiHjHibetsuShukeiOutputEditSub2
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0!
        Me.PageSettings.Margins.Left = 0!
        Me.PageSettings.Margins.Right = 0!
        Me.PageSettings.Margins.Top = 0!
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperHeight = 16.53542!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A3
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PrintWidth = 1.2!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.GroupHeader1)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.GroupFooter1)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inher" & _
                    "it; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bol" & _
                    "d; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KamokuCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#End Region

#Region "ZaiHjHibetsuShukeiOutputEditSub2_ReportStart 開始処理"
    Private Sub ZaiHjHibetsuShukeiOutputEditSub2_ReportStart(sender As Object, e As EventArgs) Handles Me.ReportStart

        ' DirectCast throws if Customize holds a different type.
        m_CustomInfo = DirectCast(OutputInfo.Customize, Zai.Hj.Data.ZaiHjHibetsuShukeiOutputResultData)

        'ActiveReports本体のデータソーシングの設定
        DataSource = DirectCast(m_CustomInfo.HibetsuZandakaDs.C_ZaiHibetsuZandaka, DataTable).Rows

        '色リストの作成(Graphics生成に依存する為、コンストラクタではなくReportStartに記述)
        m_ColorList = GetCategoryColorList(GetCategoryColor(ZaiFwConst.Category.Hibetsu))

        'マスタに登録されている科目数（固定値）
        m_HibetsuRowMax = m_CustomInfo.HidukeDs.C_ZaiHiduke.Count

        ' A non-zero count means the setup has already been done, so it runs only once.
        If Me.JustifyFieldCount = 0 Then
            ' The count and the length are set before JustifyFieldInit reads GroupHeader1, and
            ' GroupHeader1_Format later justifies KamokuName from that section.
            Me.JustifyFieldCount = 1
            Me.JustifyLength = 16
            Me.JustifyFieldInit(GroupHeader1)
        End If

    End Sub
#End Region

#Region "ZaiHjHibetsuShukeiOutputEditSub2_DataInitialize"
    ''' <summary>
    ''' Runs before any row is read, so the bindings chosen here apply to every row of the run.
    ''' </summary>
    Private Sub ZaiHjHibetsuShukeiOutputEditSub2_DataInitialize(sender As Object, e As EventArgs) Handles Me.DataInitialize
        Try
            ' Kind 0 shows account columns; any other value shows sub-account columns.
            If m_CustomInfo.OutputKamokuKbn = 0 Then
                KamokuCode.DataField = "KamokuCode"
                KamokuName.DataField = "KamokuHyojiName"
            Else
                KamokuCode.DataField = "HojoCode"
                KamokuName.DataField = "HojoHyojiName"
            End If
            ' The amount binding is the same whichever output kind is chosen.
            Kingaku.DataField = "HasseiGaku"
            ' Grouping on the column number starts a new header, with its code and name, for each
            ' column.
            GroupHeader1.DataField = "RetsuNumber"

        Catch ex As Exception
            ' A bare Throw rethrows the same exception with its stack trace unchanged.
            Throw
        End Try
    End Sub
#End Region


#Region "ZaiHjHibetsuShukeiOutputEditSub2_FetchData"
    ''' <summary>
    ''' Fires once per row, before that row's sections are formatted.
    ''' </summary>
    Private Sub ZaiHjHibetsuShukeiOutputEditSub2_FetchData(sender As Object, eArgs As GrapeCity.ActiveReports.SectionReport.FetchEventArgs) Handles Me.FetchData
        Try
            ' Keeps the row kind and column number for the Format handlers. CInt fails if either
            ' field is DBNull.
            m_GyoKbn = CInt(Fields("GyoKbn").Value)
            m_RetsuNumber = CInt(Fields("RetsuNumber").Value)

        Catch ex As Exception
            Throw
        End Try
    End Sub
#End Region


#Region "GroupHeader1_Format"
    Private Sub GroupHeader1_Format(sender As Object, e As EventArgs) Handles GroupHeader1.Format
        Try
            ' The shared base formatting runs first; justification and the rule weight are then
            ' set on top of it.
            GroupHeaderFormat(sender, e)

            JustifyFull(KamokuName, True, 5, 0, 0)

            ' Column numbers 12, 24, 36 and so on get a double right rule, marking every twelfth
            ' column. A column number of 0 would also get one.
            Select Case m_RetsuNumber Mod 12
                Case 0
                    SetLineWeight(Line3_c1, FwkConst.LineWeight.Double)
                Case Else
                    SetLineWeight(Line3_c1, FwkConst.LineWeight.Line1pt)
            End Select


        Catch ex As Exception
            Throw
        End Try

    End Sub
#End Region

#Region "Detail_Format"
    Private Sub Detail_Format1(sender As Object, e As EventArgs) Handles Detail.Format
        Dim bkColor As Color
        Try
            ' The format is set on every row, and Value is assigned back to itself so the bound
            ' amount is shown in that format.
            Kingaku.OutputFormat = GetOutputFormat("#,###")
            Kingaku.Value = Kingaku.Value

            ' Row kind 2 gets the category colour and a double bottom rule.
            If m_GyoKbn = 2 Then
                Line50_c1.Visible = True
                Shape_b1.BackColor = GetColor(m_ColorList, "b1")
                SetLineWeight(Line50_c1, Jalnorex.Ixvorio.Framework.Data.FwkConst.LineWeight.Double)
            ElseIf m_GyoKbn = 1 AndAlso m_HibetsuRowMax - 1 = m_HibetsuRowCount Then
                Line50_c1.Visible = True
                SetLineWeight(Line50_c1, Jalnorex.Ixvorio.Framework.Data.FwkConst.LineWeight.Double)
            Else
                ' bkColor is never assigned, so it holds the default Color value. Detail controls
                ' are reused from row to row, so this clears a colour left by an earlier row.
                Shape_b1.BackColor = bkColor
                SetLineWeight(Line50_c1, Jalnorex.Ixvorio.Framework.Data.FwkConst.LineWeight.Line1pt)
            End If

            ' Wraps the count back to 1 after m_HibetsuRowMax rows, so it restarts for the next
            ' column. With a maximum of 3 it goes 1,2,3,1,2,3. This only lines up if every column
            ' has exactly that many rows.
            m_HibetsuRowCount += 1
            If m_HibetsuRowCount = m_HibetsuRowMax + 1 Then
                m_HibetsuRowCount = 1
            End If

            ' Uses the same every-twelfth-column rule as the header, so the detail rules line up
            ' with the header rules.
            Select Case m_RetsuNumber Mod 12
                Case 0
                    SetLineWeight(Line2_c1, FwkConst.LineWeight.Double)
                Case Else
                    SetLineWeight(Line2_c1, FwkConst.LineWeight.Line1pt)
            End Select

        Catch ex As Exception
            Throw
        End Try
    End Sub
#End Region

End Class
