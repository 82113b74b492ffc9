' Lays out one department's three-period comparison profit-and-loss page. It shows the amounts for
' 前々期, 前期 and 当期, with their changes, the year-on-year ratio and the composition ratio. The
' constructor registers the columns by name. ReportStart fills the heading lines from the first
' row of the HairetsuNumber-th header, replaces the two earlier periods' captions with titles from
' the header, and binds the matching detail table.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別三期比較損益計算書の1部門分の帳票。ZaiBmSankiHikakuSonnekiOutputEditControl が
''' HairetsuNumber 番目のヘッダと明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmSankiHikakuSonnekiOutputEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        SetTitle("部門別三期比較損益計算書")
        ' Widths total 1.9 + 3 × 0.95 + 2 × 0.9 + 2 × 0.6 = 7.75 inches; page size and orientation
        ' are left to the base.
        AddColumn("KamokuName", "科目", "KamokuName", 1.9!, "")
        AddColumn("ZenzenkiKingaku", "前々期", "ZenzenkiKingaku", 0.95!, "#,##0")
        AddColumn("ZenkiKingaku", "前期", "ZenkiKingaku", 0.95!, "#,##0")
        AddColumn("ZenkiZogenGaku", "前期増減", "ZenkiZogenGaku", 0.9!, "#,##0")
        AddColumn("TokiKingaku", "当期", "TokiKingaku", 0.95!, "#,##0")
        AddColumn("TokiZogenGaku", "当期増減", "TokiZogenGaku", 0.9!, "#,##0")
        AddColumn("TokiZennenhi", "前年比(%)", "TokiZennenhi", 0.6!, "#,##0.0")
        AddColumn("TokiKoseihi", "構成比(%)", "TokiKoseihi", 0.6!, "#,##0.0")
    End Sub

    Private Sub ZaiBmSankiHikakuSonnekiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiBmSankiHikakuSonnekiOutputResultData = CType(Me.OutputInfo.Customize, ZaiBmSankiHikakuSonnekiOutputResultData)
        ' Only row 0 of the selected header table is read; an empty header table throws.
        Dim header As DataRow = customInfo.SankiHikakuSonnekiHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        AddHeaderText("txtKomonsakiName", Convert.ToString(header("KomonsakiName")) & "　" & Convert.ToString(header("BumonCode")) & " " & Convert.ToString(header("BumonName")))
        AddHeaderText("txtKikan", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki")) & "分　（" & WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "）　（単位：" & Convert.ToString(header("Tanni")) & "）")
        ' Only the two earlier periods take captions from the header, while 当期 keeps its fixed
        ' caption. These names must match those given to AddColumn.
        SetColumnCaption("ZenzenkiKingaku", Convert.ToString(header("ZenZenkiTitle")))
        SetColumnCaption("ZenkiKingaku", Convert.ToString(header("ZenkiTitle")))
        ' The data sets here are named SankiHikakuSonnekiHeaderDs and SankiHikakuSonnekiMeisaiDs,
        ' without Output, unlike the other reports.
        Me.DataSource = customInfo.SankiHikakuSonnekiMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
