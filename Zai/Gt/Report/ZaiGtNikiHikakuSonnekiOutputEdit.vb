' Builds one page of the two-period comparison income statement. The constructor defines a name
' column, then two matching sets of four: previous, current, change and ratio, first for the month
' and then cumulative. ReportStart takes the header and detail datasets at index HairetsuNumber,
' writes the client name, subtitle and period line, and binds the detail table.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 二期比較損益計算書の1ページ分の帳票。ZaiGtNikiHikakuSonnekiOutputEditControl が HairetsuNumber 番目の
''' ヘッダと明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiGtNikiHikakuSonnekiOutputEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        SetTitle("二期比較損益計算書")
        AddColumn("KamokuName", "科目", "KamokuName", 1.5!, "")
        ' The month set and the cumulative set share the widths 0.85, 0.85, 0.75 and 0.55, so the
        ' two halves line up.
        AddColumn("TogetsuZenKingaku", "当月前期", "TogetsuZenKingaku", 0.85!, "#,##0")
        AddColumn("TogetsuTokiKingaku", "当月当期", "TogetsuTokiKingaku", 0.85!, "#,##0")
        AddColumn("TogetsuZogen", "当月増減", "TogetsuZogen", 0.75!, "#,##0")
        AddColumn("TogetsuHiritsu", "前期比(%)", "TogetsuHiritsu", 0.55!, "#,##0.0")
        AddColumn("RuikeiZenKingaku", "累計前期", "RuikeiZenKingaku", 0.85!, "#,##0")
        AddColumn("RuikeiTokiKingaku", "累計当期", "RuikeiTokiKingaku", 0.85!, "#,##0")
        AddColumn("RuikeiZogen", "累計増減", "RuikeiZogen", 0.75!, "#,##0")
        AddColumn("RuikeiHiritsu", "前期比(%)", "RuikeiHiritsu", 0.55!, "#,##0.0")
    End Sub

    Private Sub ZaiGtNikiHikakuSonnekiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiGtNikiHikakuSonnekiOutputResultData = CType(Me.OutputInfo.Customize, ZaiGtNikiHikakuSonnekiOutputResultData)
        Dim header As DataRow = customInfo.NikiHikakuSonnekiHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        ' The subtitle comes from the first row of the output style (ShosaiSeizogenkaHyodai), not
        ' from the header. That row must exist.
        AddKomonsakiNameText(Convert.ToString(header("KomonsakiName")), customInfo.OutputStyleDs.M_ZaiOutputStyle.Rows(0)("ShosaiSeizogenkaHyodai"))
        ' The line reads as the submission year and month plus 分, then the fiscal period from and
        ' to with day precision in full-width brackets, then the unit from Tanni.
        AddHeaderText("txtKikan", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki")) & "分　（" & WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "）　（単位：" & Convert.ToString(header("Tanni")) & "）")
        Me.DataSource = customInfo.NikiHikakuSonnekiMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
