' Builds the detail subreport of the report-style trial balance, one row per account line. The
' constructor lays out seven columns and a group title on TitleName. At ReportStart the subreport
' finds the page report two levels up and reads that page's output style and header. It then hides
' the code and composition-ratio columns when the style turns them off. For a header of report
' kind 1 it also keeps only the first amount column and renames its heading.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 報告式試算表の明細のサブレポート。ZaiGtHokokushikiShisanhyoOutputEditSubL / SubR が
''' 表区分ごとの明細行（C_ZaiShisanhyoHakushiMeisaiRow の配列）を DataSource に渡し、
''' 表の見出し（TitleName）が変わるところで見出しとその下に列の見出しを出す（親帳票のページヘッダに列の見出しはない）。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiGtHokokushikiShisanhyoOutputEditSub
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.NoneCategory
        ' Widths add up to 7.0 (0.45 + 1.9 + 4 × 1.0 + 0.65). Only the ratio column shows one
        ' decimal place.
        AddColumn("KamokuCode", "コード", "KamokuCode", 0.45!, "")
        AddColumn("KamokuName", "科目", "KamokuName", 1.9!, "")
        AddColumn("ZengetsuZandaka", "前月残高", "ZengetsuZandaka", 1.0!, "#,##0")
        AddColumn("KarikataHasseiGaku", "借方", "KarikataHasseiGaku", 1.0!, "#,##0")
        AddColumn("KashikataHasseiGaku", "貸方", "KashikataHasseiGaku", 1.0!, "#,##0")
        AddColumn("TogetsuZandaka", "当月残高", "TogetsuZandaka", 1.0!, "#,##0")
        AddColumn("Koseihi", "構成比(%)", "Koseihi", 0.65!, "#,##0.0")
        ' A new group heading is printed each time TitleName changes between consecutive rows.
        AddGroupTitle("TitleName")
    End Sub

    ''' <summary>
    ''' 出力様式の科目コード・構成比が出力しない（False）なら、その列を出さない（兄弟の勘定式・A4 の帳票と同じ）。
    ''' 精算表（ヘッダの帳票区分 1）: ロジック(046)は期間の残高を前月残高の項目に入れ、借方・貸方・当月残高を 0 にする。
    ''' その残高を「残高」の見出しの下に出し、0 のままの列は出さない。
    ''' </summary>
    Private Sub ZaiGtHokokushikiShisanhyoOutputEditSub_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' The page report sits two levels up (the subreport's parent is the L or R subreport). If
        ' either level is missing or of another type, edit is Nothing and every column stays
        ' visible.
        Dim edit As ZaiGtHokokushikiShisanhyoOutputEdit = TryCast(If(Me.ParentReport Is Nothing, Nothing, Me.ParentReport.ParentReport), ZaiGtHokokushikiShisanhyoOutputEdit)
        If edit Is Nothing Then Return
        ' Only the first style row is read, so the style table must hold at least one row.
        Dim style As ZaiOutputStyleData.M_ZaiOutputStyleRow = edit.customInfo.OutputStyleDs.M_ZaiOutputStyle(0)
        For Each section As GrapeCity.ActiveReports.SectionReportModel.Section In Me.Sections
            For Each ctrl As GrapeCity.ActiveReports.SectionReportModel.ARControl In section.Controls
                ' Stripping "lbl" makes a heading label and its value control map to one column.
                ' For example, lblKoseihi and Koseihi both become Koseihi and are hidden together.
                Dim column As String = ctrl.Name.Replace("lbl", "")
                If (column = "KamokuCode" AndAlso Not style.KamokuCodeOutputKbn) OrElse (column = "Koseihi" AndAlso Not style.KoseihiOutputKbn) Then ctrl.Visible = False
            Next
        Next
        ' The style pass above runs for every kind. Only kind 1 goes on to the balance-only
        ' layout.
        If edit.shisanhyoHakushiHeaderRow.ChohyoKbn <> 1 Then Return
        For Each section As GrapeCity.ActiveReports.SectionReportModel.Section In Me.Sections
            For Each ctrl As GrapeCity.ActiveReports.SectionReportModel.ARControl In section.Controls
                If ctrl.Name = "lblZengetsuZandaka" Then
                    ' Only the heading label is renamed. The value control keeps its binding to
                    ' ZengetsuZandaka, where kind 1 carries the balance.
                    DirectCast(ctrl, GrapeCity.ActiveReports.SectionReportModel.Label).Text = "残高"
                ElseIf {"KarikataHasseiGaku", "KashikataHasseiGaku", "TogetsuZandaka"}.Contains(ctrl.Name.Replace("lbl", "")) Then
                    ctrl.Visible = False
                End If
            Next
        Next
    End Sub

End Class
