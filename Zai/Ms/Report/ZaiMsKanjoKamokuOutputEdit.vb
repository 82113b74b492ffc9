' Builds the account-list page in code and binds it to the caller's account rows. The constructor
' lays out a page header with the title, the client, the page number and one caption per column,
' and a detail line of text boxes bound by column name. ReportStart takes the rows through the
' overridable KanjoKamokuOutput, so a subclass can read them from its own result data. Each header
' format fills the client from the user context, and each detail format defers to the base class.
Imports GrapeCity.ActiveReports.SectionReportModel
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ms.Data

''' <summary>
''' 勘定科目一覧表 (01-32's print screen, frmZaiMsKanjoKamokuOutput: printData "ZaiMsKanjoKamokuOutputEdit" with a
''' ZaiMsKanjoKamokuOutputResultData). No piece held it; written from its sibling ZaiMsHojoKamokuOutputEdit: one line per
''' row of KanjoKamokuOutputDs (C_ZaiKanjoKamokuOutput, in the order the logic reads it), its columns named as there.
''' </summary>
Public Class ZaiMsKanjoKamokuOutputEdit
    Inherits ZaiFwAREditBase

    Private WithEvents PageHeader As PageHeader
    Private WithEvents Detail As Detail
    Private WithEvents PageFooter As PageFooter
    Private KomonsakiID As TextBox
    Private KomonsakiName As TextBox
    Private Page As TextBox

    ' The detail's fields: (column of C_ZaiKanjoKamokuOutput, header, width in inches).
    Private Shared ReadOnly Columns As String(,) = {
        {"ShiyoKbnName", "使用", "0.4"}, {"KamokuCode", "ｺｰﾄﾞ", "0.4"}, {"KamokuNameLv1", "勘定科目名称", "1.5"},
        {"HyojiName", "表示科目名称", "1.1"}, {"Furigana", "ﾌﾘｶﾞﾅ", "0.8"}, {"KariKashiKbnName", "貸借", "0.4"},
        {"KazeiKbn", "課税区分", "0.5"}, {"ZeirituKbnName", "税率区分", "0.6"}, {"ZeiritsuHenkoKbnName", "税率変更", "0.4"},
        {"InputKbnName", "入力区分", "0.5"}, {"SeikyuKbnName", "請求区分", "0.4"}}

    Public Sub New()
        MyBase.New()
        ' The section names matter, because the subclass finds this header through
        ' Sections("PageHeader") to add its own box.
        PageHeader = New PageHeader() With {.Name = "PageHeader", .Height = 1.2!}
        Detail = New Detail() With {.Name = "Detail", .Height = 0.2!}
        PageFooter = New PageFooter() With {.Name = "PageFooter", .Height = 0.2!}
        KomonsakiID = New TextBox() With {.Name = "KomonsakiID", .Left = 0!, .Top = 0.6!, .Width = 0.5!, .Height = 0.2!}
        KomonsakiName = New TextBox() With {.Name = "KomonsakiName", .Left = 0.6!, .Top = 0.6!, .Width = 3.5!, .Height = 0.2!}
        Page = New TextBox() With {.Name = "Page", .Left = 6.5!, .Top = 0.6!, .Width = 0.3!, .Height = 0.2!}
        PageHeader.Controls.AddRange(New ARControl() {
            New Label() With {.Name = "lblTitle1", .Text = "勘　定　科　目　一　覧　表", .Left = 1.6!, .Top = 0.1!, .Width = 3.8!, .Height = 0.35!},
            KomonsakiID, KomonsakiName, Page, New Label() With {.Name = "lblPage", .Text = "頁", .Left = 6.8!, .Top = 0.6!, .Width = 0.2!, .Height = 0.2!}})
        ' Columns sit side by side, each starting where the previous one ended: 使用 at 0, ｺｰﾄﾞ at
        ' 0.4, 勘定科目名称 at 0.8, and the eleven widths sum to 7.0 inches.
        Dim left As Single = 0!
        For i As Integer = 0 To Columns.GetLength(0) - 1
            ' Val always reads the period as the decimal point, whatever the culture.
            Dim width As Single = CSng(Val(Columns(i, 2)))
            ' The caption's name takes an "lbl" prefix so it differs from the detail box, which
            ' takes the bare column name and binds to that column.
            PageHeader.Controls.Add(New Label() With {.Name = "lbl" & Columns(i, 0), .Text = Columns(i, 1), .Left = left, .Top = 0.95!, .Width = width, .Height = 0.2!})
            Detail.Controls.Add(New TextBox() With {.Name = Columns(i, 0), .DataField = Columns(i, 0), .Left = left, .Top = 0!, .Width = width, .Height = 0.2!, .CanGrow = False})
            left += width
        Next
        Sections.Add(PageHeader)
        Sections.Add(Detail)
        Sections.Add(PageFooter)
    End Sub

    ''' <summary>The account rows the caller's data holds (the account-system original's list hands its own result data)</summary>
    Protected Overridable Function KanjoKamokuOutput(ByVal customize As Object) As DataTable
        Return CType(customize, ZaiMsKanjoKamokuOutputResultData).KanjoKamokuOutputDs.C_ZaiKanjoKamokuOutput
    End Function

    Private Sub ZaiMsKanjoKamokuOutputEdit_ReportStart(ByVal sender As Object, ByVal e As EventArgs) Handles Me.ReportStart
        ' A Customize of a type other than the one the override casts to makes the cast throw
        ' InvalidCastException.
        DataSource = KanjoKamokuOutput(OutputInfo.Customize)
        ' Summed over the whole report, the page-count summary prints the current page number
        ' beside 頁.
        Page.SummaryRunning = SummaryRunning.All
        Page.SummaryType = SummaryType.PageCount
    End Sub

    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As EventArgs) Handles PageHeader.Format
        KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
        KomonsakiName.Value = UserContext.Komonsaki.Name
    End Sub

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As EventArgs) Handles Detail.Format
        MyBase.DetailFormat(sender, e)
    End Sub

End Class
