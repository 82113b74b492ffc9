' Defines a subreport with five columns, one row per subject: code, name, debit, credit and total,
' where the three amounts use thousands separators.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 仕訳チェックリストの月合計の科目別集計のサブレポート。ZaiSwCheckListAsshukuOutputEdit がグループフッタで
''' その月の科目別集計行（C_ZaiTsukiKamokuSummaryRow の配列）を DataSource に渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiSwCheckListAsshukuOutputEditSub
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.NoneCategory
        ' The first and third arguments both carry the row field name, and the last is a number
        ' format, left empty for the two text columns.
        AddColumn("KamokuCode", "コード", "KamokuCode", 0.5!, "")
        AddColumn("KamokuName", "科目", "KamokuName", 1.8!, "")
        AddColumn("KamokuKariHassei", "借方", "KamokuKariHassei", 1.3!, "#,##0")
        AddColumn("KamokuKashiHassei", "貸方", "KamokuKashiHassei", 1.3!, "#,##0")
        AddColumn("KamokuSogokei", "合計", "KamokuSogokei", 1.3!, "#,##0")
    End Sub

End Class
