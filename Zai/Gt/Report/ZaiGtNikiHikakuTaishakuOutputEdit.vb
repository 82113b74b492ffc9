' Builds one page of the two-period comparison balance sheet. The constructor defines six columns.
' ReportStart takes the header at index HairetsuNumber, writes the client name and the submission
' date with unit, and binds the detail table at the same index.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 二期比較貸借対照表の1ページ分の帳票。ZaiGtNikiHikakuTaishakuOutputEditControl が HairetsuNumber 番目の
''' ヘッダと明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiGtNikiHikakuTaishakuOutputEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        SetTitle("二期比較貸借対照表")
        AddColumn("KamokuName", "科目", "KamokuName", 2.3!, "")
        AddColumn("ZenZanKingaku", "前期残高", "ZenZanKingaku", 1.2!, "#,##0")
        AddColumn("TokiKingaku", "当期残高", "TokiKingaku", 1.2!, "#,##0")
        AddColumn("ZenkihiZogen", "増減", "ZenkihiZogen", 1.2!, "#,##0")
        AddColumn("Hiritsu", "前期比(%)", "Hiritsu", 0.8!, "#,##0.0")
        AddColumn("TokiKoseihi", "構成比(%)", "TokiKoseihi", 0.8!, "#,##0.0")
    End Sub

    Private Sub ZaiGtNikiHikakuTaishakuOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiGtNikiHikakuTaishakuOutputResultData = CType(Me.OutputInfo.Customize, ZaiGtNikiHikakuTaishakuOutputResultData)
        Dim header As DataRow = customInfo.TaishakuOutputHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        ' The client name goes in as plain header text. Unlike the two sibling pages, no subtitle
        ' is passed here.
        AddHeaderText("txtKomonsakiName", Convert.ToString(header("KomonsakiName")))
        ' The date uses four parts, including the day, unlike the month-only date of the trial
        ' balance.
        AddHeaderText("txtTeishutsu", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki"), header("TeishutsuHi")) & "　（単位：" & Convert.ToString(header("Tanni")) & "）")
        Me.DataSource = customInfo.TaishakuOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
