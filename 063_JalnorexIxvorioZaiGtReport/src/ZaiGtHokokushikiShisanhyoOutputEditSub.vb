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
        AddColumn("KamokuCode", "コード", "KamokuCode", 0.45!, "")
        AddColumn("KamokuName", "科目", "KamokuName", 1.9!, "")
        AddColumn("ZengetsuZandaka", "前月残高", "ZengetsuZandaka", 1.0!, "#,##0")
        AddColumn("KarikataHasseiGaku", "借方", "KarikataHasseiGaku", 1.0!, "#,##0")
        AddColumn("KashikataHasseiGaku", "貸方", "KashikataHasseiGaku", 1.0!, "#,##0")
        AddColumn("TogetsuZandaka", "当月残高", "TogetsuZandaka", 1.0!, "#,##0")
        AddColumn("Koseihi", "構成比(%)", "Koseihi", 0.65!, "#,##0.0")
        AddGroupTitle("TitleName")
    End Sub

End Class
