Imports Jalnorex.Ixvorio.Framework.Library.Attribute

''' <summary>
''' 仕訳チェックリストの月合計の科目別集計のサブレポート。ZaiSwCheckListStandardOutputEdit がグループフッタで
''' その月の科目別集計行（C_ZaiTsukiKamokuSummaryRow の配列）を DataSource に渡す。列は圧縮形式のもの
''' （ZaiSwCheckListAsshukuOutputEditSub）と同じ。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiSwCheckListStandardOutputEditSub
    Inherits ZaiSwCheckListAsshukuOutputEditSub

End Class
