' Lays out one department's two-period comparison profit-and-loss page and fills it from the
' HairetsuNumber-th header and detail data sets. The constructor fixes the account column plus a
' Togetsu group and a Ruikei group, each holding the prior amount, current amount, change and
' ratio. Unlike the department-by-column reports, all captions stay as given here. ReportStart
' writes the heading lines from the header's first row and binds the detail table.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別二期比較損益計算書の1部門分の帳票。ZaiBmNikiHikakuSonnekiOutputEditControl が
''' HairetsuNumber 番目のヘッダと明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmNikiHikakuSonnekiOutputEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        SetTitle("部門別二期比較損益計算書")
        ' Widths total 1.9 + 4 × 0.85 + 2 × 0.8 + 2 × 0.55 = 8.0 inches; no orientation or paper
        ' size is set here, so the base's page settings apply.
        AddColumn("KamokuName", "科目", "KamokuName", 1.9!, "")
        AddColumn("TogetsuZenKingaku", "当月前期", "TogetsuZenKingaku", 0.85!, "#,##0")
        AddColumn("TogetsuTokiKingaku", "当月当期", "TogetsuTokiKingaku", 0.85!, "#,##0")
        AddColumn("TogetsuZogen", "当月増減", "TogetsuZogen", 0.8!, "#,##0")
        AddColumn("TogetsuHiritsu", "前期比(%)", "TogetsuHiritsu", 0.55!, "#,##0.0")
        AddColumn("RuikeiZenKingaku", "累計前期", "RuikeiZenKingaku", 0.85!, "#,##0")
        AddColumn("RuikeiTokiKingaku", "累計当期", "RuikeiTokiKingaku", 0.85!, "#,##0")
        AddColumn("RuikeiZogen", "累計増減", "RuikeiZogen", 0.8!, "#,##0")
        AddColumn("RuikeiHiritsu", "前期比(%)", "RuikeiHiritsu", 0.55!, "#,##0.0")
    End Sub

    Private Sub ZaiBmNikiHikakuSonnekiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiBmNikiHikakuSonnekiOutputResultData = CType(Me.OutputInfo.Customize, ZaiBmNikiHikakuSonnekiOutputResultData)
        ' Only row 0 of the selected header table is read; an empty header table throws.
        Dim header As DataRow = customInfo.NikiHikakuSonnekiOutputHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        ' The heading joins KomonsakiName, a full-width space, BumonCode, a space and BumonName; a
        ' DBNull value becomes an empty part.
        AddHeaderText("txtKomonsakiName", Convert.ToString(header("KomonsakiName")) & "　" & Convert.ToString(header("BumonCode")) & " " & Convert.ToString(header("BumonName")))
        AddHeaderText("txtKikan", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki")) & "分　（" & WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "）　（単位：" & Convert.ToString(header("Tanni")) & "）")
        Me.DataSource = customInfo.NikiHikakuSonnekiOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
