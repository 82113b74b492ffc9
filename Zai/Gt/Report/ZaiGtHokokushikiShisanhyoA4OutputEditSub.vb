Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 報告式試算表(A4)の明細のサブレポート。ZaiGtHokokushikiShisanhyoA4OutputEdit が
''' 表区分ごとの明細行（C_ZaiShisanhyoHakushiA4MeisaiRow の配列）を DataSource に渡す。
''' 列の見出しは親帳票のページヘッダにある。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiGtHokokushikiShisanhyoA4OutputEditSub
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.NoneCategory
        AddColumn("KamokuCode", "コード", "KamokuCode", 0.45!, "")
        AddColumn("KamokuName", "科目", "KamokuName", 1.9!, "")
        AddColumn("ZengetsuZandaka", "前月残高", "ZengetsuZandaka", 1.0!, "#,##0")
        AddColumn("KarikataHasseiGaku", "借方", "KarikataHasseiGaku", 1.0!, "#,##0")
        AddColumn("KashikataHasseiGaku", "貸方", "KashikataHasseiGaku", 1.0!, "#,##0")
        AddColumn("TogetsuZandaka", "当月残高", "TogetsuZandaka", 1.0!, "#,##0")
        AddColumn("Koseihi", "構成比(%)", "Koseihi", 0.65!, "#,##0.0")
        ' The parent counts this header's lines (its ReportStart reads Sections("ReportHeader")); the headings stand in its
        ' page header, so the header is empty.
        Me.Sections.Insert(0, New GrapeCity.ActiveReports.SectionReportModel.ReportHeader() With {.Name = "ReportHeader", .Height = 0!})
    End Sub

End Class
