' Fills a report with the table of coded summary entries supplied through OutputInfo.Customize,
' printing one detail row per record under a header that shows the current client. ReportStart
' picks the data source and sets rowCount to 1, DataInitialize binds controls to columns, and each
' Detail_Format chooses which tax-rate control to show and advances rowCount to place a rule every
' tenth row.
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Framework.Library
Imports GrapeCity.ActiveReports


Public Class ZaiMsCodeTekiyoOutputEdit

#Region "インスタンス変数"

    Private customInfo As ZaiMsCodeTekiyoOutputResultData
    Private rowCount As Integer

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "レポートイベント"

    Private Sub ZaiMsCodeTekiyoOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' Customize must hold a ZaiMsCodeTekiyoOutputResultData, or CType throws before any data
        ' is bound.
        customInfo = CType(OutputInfo.Customize, ZaiMsCodeTekiyoOutputResultData)

        DataSource = customInfo.CodeTekiyoOutputDs.C_ZaiCodeTekiyoOutput

        ' Counting pages across the whole report provides the page-count summary.
        Page.SummaryRunning = GrapeCity.ActiveReports.SectionReportModel.SummaryRunning.All
        Page.SummaryType = GrapeCity.ActiveReports.SectionReportModel.SummaryType.PageCount
        rowCount = 1
    End Sub

    Private Sub ZaiMsCodeTekiyoOutputEdit_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        CodeTekiyoID.DataField = "CodeTekiyoID"
        Tekiyo.DataField = "Tekiyo"
        Furigana.DataField = "Furigana"
        KariKashiKbn.DataField = "KariKashiKbn"
        KazeiKbn.DataField = "KazeiKbn"
        ZeiRituKbn.DataField = "ZeiRituKbn"
        InputKbn.DataField = "InputKbn"
        SeikyuKbn.DataField = "SeikyuKbn"
        ' Both tax-rate controls read the same column so Detail_Format can show either one.
        ZeiRituKbnJido.DataField = "ZeiRituKbn"
    End Sub

    Private Sub PageHeader_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        KomonsakiID.Value = UserContext.Komonsaki.KomonsakiID
        KomonsakiName.Value = UserContext.Komonsaki.Name

        If rowCount <> 1 Then
            rowCount = 2
        End If

    End Sub

    Private Sub Detail_Format(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Only the exact text 自動設定 shows the Jido control, and the ordinary control is then
        ' hidden.
        If "自動設定".Equals(NullReplace.NStr(Fields(ZeiRituKbnJido.DataField).Value)) Then
            ZeiRituKbnJido.Visible = True
        Else
            ZeiRituKbnJido.Visible = False
        End If
        ZeiRituKbn.Visible = Not ZeiRituKbnJido.Visible

        '10行ごとに罫線
        '0下2016/01/19 《品証指摘》罫線10行ごと
        If (rowCount Mod 10) = 0 Then
            Line4.Visible = True
        Else
            Line4.Visible = False
        End If
        rowCount = rowCount + 1
        '0上2016/01/19 《品証指摘》罫線10行ごと

    End Sub

    Private Sub ZaiMsCodeTekiyoOutputEdit_ReportEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportEnd
        ' Drops the reference once the report has finished.
        customInfo = Nothing
    End Sub

#End Region

End Class
