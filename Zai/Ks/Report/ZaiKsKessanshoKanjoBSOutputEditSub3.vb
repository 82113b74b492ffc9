' A detail-only subreport that prints one line per row with an account name, a note, and an amount
' in yen or thousand yen, chosen by the unit code in the customize data. ReportStart takes that
' data from OutputInfo.Customize and sets up justification. DataInitialize binds the name, the
' note and the amount box that matches the unit. Each Detail.Format justifies the name and shows
' the unit text only beside a nonzero amount. All three handlers read the cached m_CustomInfo.
Option Strict Off
Option Explicit On

Imports Jalnorex.Ixvorio.Framework.Report
Imports Jalnorex.Ixvorio.Framework.Library
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway



Public Class ZaiKsKessanshoKanjoBSOutputEditSub3
    Inherits ZaiFwAREditBase
    ''' <summary>
    ''' Cast from OutputInfo.Customize in ReportStart; a Customize object of another type makes that
    ''' cast throw, and the DataInitialize and Format handlers read KessanshoShiji and Tanni from
    ''' it.
    ''' </summary>
    Private m_CustomInfo As ZaiKsKessanshoResultData
    Private m_Kingaku1 As String = String.Empty
    Private m_Kingaku2 As String = String.Empty


    '*/ジャスティング処理関連
    Const KintouWaritukeCount As Integer = 1
    Const KintouWaritukeLength As Integer = 30
    Const KintouWaritukeFontSize As Single = 8


    ''' <summary>
    ''' Unit codes compared with KessanshoShiji.KingakuTanni; the yen code selects Kingaku1 and the
    ''' thousand-yen code selects Kingaku2.
    ''' </summary>
    Const Yen As Integer = 0
    Const SenYen As Integer = 1

    Private WithEvents Detail As GrapeCity.ActiveReports.SectionReportModel.Detail
    Private Tanni As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KomokuName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private KyakuchuChui As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private Kingaku1 As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private lblVersion_1_0_6 As GrapeCity.ActiveReports.SectionReportModel.Label
    Private Kingaku2 As GrapeCity.ActiveReports.SectionReportModel.TextBox


    Public Sub New()
        MyBase.New()

        '/*Fw移行に付き追加
        InitializeComponent()
        BoldOutputPermit = False
        '/*Fw移行に付き追加
    End Sub

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ZaiKsKessanshoKanjoBSOutputEditSub3))
        Me.Detail = New GrapeCity.ActiveReports.SectionReportModel.Detail
        Me.Tanni = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.KomokuName = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.KyakuchuChui = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.Kingaku1 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        Me.lblVersion_1_0_6 = New GrapeCity.ActiveReports.SectionReportModel.Label
        Me.Kingaku2 = New GrapeCity.ActiveReports.SectionReportModel.TextBox
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KomokuName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KyakuchuChui, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New GrapeCity.ActiveReports.SectionReportModel.ARControl() {Me.Tanni, Me.KomokuName, Me.KyakuchuChui, Me.Kingaku1, Me.lblVersion_1_0_6, Me.Kingaku2})
        Me.Detail.Height = 0.1875!
        Me.Detail.Name = "Detail"
        '
        'Tanni
        '
        Me.Tanni.Height = 0.188!
        Me.Tanni.Left = 3.169875!
        Me.Tanni.Name = "Tanni"
        Me.Tanni.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: right; ddo-char-set: 1"
        Me.Tanni.Text = "千円"
        Me.Tanni.Top = 0.0004999935!
        Me.Tanni.Width = 0.375!
        '
        'KomokuName
        '
        Me.KomokuName.Height = 0.188!
        Me.KomokuName.Left = 0.291!
        Me.KomokuName.Name = "KomokuName"
        Me.KomokuName.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; text-align: left; ddo-char-set: 1"
        Me.KomokuName.Text = "０１２３４５６７８"
        Me.KomokuName.Top = 0.0!
        Me.KomokuName.Width = 1.52!
        '
        'KyakuchuChui
        '
        Me.KyakuchuChui.Height = 0.1875!
        Me.KyakuchuChui.Left = 3.844!
        Me.KyakuchuChui.Name = "KyakuchuChui"
        Me.KyakuchuChui.Style = "font-family: ＭＳ 明朝; font-size: 10.8pt; ddo-char-set: 1"
        Me.KyakuchuChui.Text = "１２３４５６７８９０１２３４５６７８"
        Me.KyakuchuChui.Top = 0.0!
        Me.KyakuchuChui.Width = 2.8125!
        '
        'Kingaku1
        '
        Me.Kingaku1.CanGrow = False
        Me.Kingaku1.Height = 0.188!
        Me.Kingaku1.Left = 1.88!
        Me.Kingaku1.Name = "Kingaku1"
        Me.Kingaku1.OutputFormat = resources.GetString("Kingaku1.OutputFormat")
        Me.Kingaku1.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; white-space: nowrap" & _
            "; ddo-char-set: 1"
        Me.Kingaku1.Text = "△012,345,678,900"
        Me.Kingaku1.Top = 0.0!
        Me.Kingaku1.Width = 1.5!
        '
        'lblVersion_1_0_6
        '
        Me.lblVersion_1_0_6.Height = 0.2!
        Me.lblVersion_1_0_6.HyperLink = Nothing
        Me.lblVersion_1_0_6.Left = 0.0!
        Me.lblVersion_1_0_6.Name = "lblVersion_1_0_6"
        Me.lblVersion_1_0_6.Style = ""
        Me.lblVersion_1_0_6.Text = "Label1"
        Me.lblVersion_1_0_6.Top = 0.0!
        Me.lblVersion_1_0_6.Visible = False
        Me.lblVersion_1_0_6.Width = 0.2!
        '
        'Kingaku2
        '
        Me.Kingaku2.CanGrow = False
        Me.Kingaku2.Height = 0.188!
        Me.Kingaku2.Left = 1.873375!
        Me.Kingaku2.Name = "Kingaku2"
        Me.Kingaku2.OutputFormat = resources.GetString("Kingaku2.OutputFormat")
        Me.Kingaku2.Style = "font-family: JalnorexFont; font-size: 10.8pt; text-align: right; vertical-align: top" & _
            "; white-space: nowrap; ddo-char-set: 1"
        Me.Kingaku2.Text = "△012,345,678,0"
        Me.Kingaku2.Top = 0.0!
        Me.Kingaku2.Width = 1.361!
        '
        'ZaiKsKessanshoKanjoBSOutputEditSub3
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69306!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.268056!
        Me.PrintWidth = 6.9!
        Me.Script = resources.GetString("$this.Script")
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule(resources.GetString("$this.StyleSheet"), "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 16pt; font-size-adjust: inherit; font-stretch: inherit", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-variant: inherit; font-weight: bold; font-size: 14pt; font-size-adjust: inh" & _
                    "erit; font-stretch: inherit; font-family: MS UI Gothic; font-style: inherit", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-family: inherit; font-style: inherit; font-variant: inherit; font-weight: bo" & _
                    "ld; font-size: 13pt; font-size-adjust: inherit; font-stretch: inherit", "Heading3", "Normal"))
        CType(Me.Tanni, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KomokuName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KyakuchuChui, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVersion_1_0_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kingaku2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    ''' <summary>
    ''' The detail height in inches, 0.1875.
    ''' </summary>
    Public ReadOnly Property SubReport3DetailHeight() As Single
        Get
            SubReport3DetailHeight = Me.Detail.Height
        End Get
    End Property

    ''' <summary>
    ''' Sets m_CustomInfo and the justification settings. DataInitialize and Detail.Format both read
    ''' m_CustomInfo, so this must run first. The count and length must also be set before
    ''' JustifyFieldInit runs.
    ''' </summary>
    Private Sub ZaiKsKessanshoKanjoBSOutputEditSub3_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        Try
            '/*非適用データエリア固有のデータセット
            m_CustomInfo = CType(MyBase.OutputInfo.Customize, ZaiKsKessanshoResultData)
            JustifyFieldCount = KintouWaritukeCount
            JustifyLength = KintouWaritukeLength
            Call JustifyFieldInit(Detail)
        Catch ex As System.Exception
            ' A bare Throw rethrows with the original stack trace, so a failed cast or
            ' justification setup reaches the report engine unchanged.
            Throw
        End Try
    End Sub


    Private Sub ZaiKsKessanshoKanjoBSOutputEditSub3_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' This binding runs once per report run, so the unit code is read here only once and does
        ' not change from row to row.
        Try
            ''*/科目・勘定科目
            Me.KomokuName.DataField = "KyakuchuKanjoName"
            '*/特記事項

            Me.KyakuchuChui.DataField = "KyakuchuChui"
            '*/千円
            If m_CustomInfo.KessanshoShiji.KingakuTanni = Yen Then
                ' Both amount boxes sit at almost the same position, and only the one for the
                ' chosen unit gets a data field. A unit code other than Yen or SenYen binds
                ' neither box.
                Me.Kingaku1.DataField = "KyakuchuKanjoToukiKingaku"
            Else
                If m_CustomInfo.KessanshoShiji.KingakuTanni = SenYen Then
                    Me.Kingaku2.DataField = "KyakuchuKanjoToukiKingaku"
                End If
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub
    Private Sub Detail_Format1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format

        Try

            ' The base formatting runs before this class justifies the name and sets or clears the
            ' amount boxes, so the values set below are the last ones written for the row.
            MyBase.DetailFormat(sender, e)
            ' The name is justified again for every row, because each row brings a new account
            ' name.
            Call JustifyFull(Me.KomokuName, False, 8, 0, 0)


            If m_CustomInfo.KessanshoShiji.KingakuTanni = Yen Then


                ' Whatever NullReplace.NDec turns into zero counts as no amount. For example, a
                ' value of 1500 sets Tanni from m_CustomInfo.Tanni, while a value of 0 blanks
                ' Tanni and both amount boxes.
                If NullReplace.NDec(Me.Kingaku1.Value) <> 0 Then
                    Me.Tanni.Value = m_CustomInfo.Tanni
                    ' In yen mode Kingaku2 has no data field, so it is blanked here to keep its
                    ' design-time sample text off the page.
                    Me.Kingaku2.Value = ""
                Else
                    ' A zero amount blanks the amount and its unit together, so the line shows
                    ' only the name and note.
                    Me.Tanni.Value = ""
                    Me.Kingaku1.Value = ""
                    Me.Kingaku2.Value = ""
                End If
            Else
                ' Same zero test against Kingaku2. A unit code that is neither value runs no
                ' branch, so the three boxes keep what the base formatting left.
                If m_CustomInfo.KessanshoShiji.KingakuTanni = SenYen Then
                    If NullReplace.NDec(Me.Kingaku2.Value) <> 0 Then
                        Me.Tanni.Value = m_CustomInfo.Tanni
                        ' In thousand-yen mode Kingaku1 has no data field, so it is blanked for
                        ' the same reason.
                        Me.Kingaku1.Value = ""
                    Else
                        Me.Tanni.Value = ""
                        Me.Kingaku1.Value = ""
                        Me.Kingaku2.Value = ""
                    End If
                End If
            End If
        Catch ex As System.Exception
            Throw
        End Try
    End Sub

End Class
