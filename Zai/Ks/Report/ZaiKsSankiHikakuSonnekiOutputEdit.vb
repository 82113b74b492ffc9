' Defines a list report's columns at construction and fills in its run-specific parts when the
' report starts. At ReportStart it casts OutputInfo.Customize to the result data and reads the
' first header row, which must exist. From that row it writes the name and period header lines and
' renames the two earlier-period columns. It then binds the first detail table as the data source.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' 三期比較損益計算書の1か月分の帳票。ZaiKsSankiHikakuSonnekiOutputEditControl がその月のヘッダと明細だけを
''' 入れた出力情報を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiKsSankiHikakuSonnekiOutputEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        SetTitle("三期比較損益計算書")
        AddColumn("KamokuName", "科目", "KamokuName", 1.9!, "")
        ' Captions set here are defaults, and ReportStart replaces this one and the next with
        ' titles from the header row.
        AddColumn("ZenzenkiKingaku", "前々期", "ZenzenkiKingaku", 0.95!, "#,##0")
        AddColumn("ZenkiKingaku", "前期", "ZenkiKingaku", 0.95!, "#,##0")
        AddColumn("ZenkiZougenGaku", "前期増減", "ZenkiZougenGaku", 0.9!, "#,##0")
        AddColumn("ToukiKingaku", "当期", "ToukiKingaku", 0.95!, "#,##0")
        AddColumn("ToukiZougenGaku", "当期増減", "ToukiZougenGaku", 0.9!, "#,##0")
        ' The two percentage columns show one decimal place, while the amount columns are whole
        ' numbers.
        AddColumn("ToukiZennenhi", "前年比(%)", "ToukiZennenhi", 0.6!, "#,##0.0")
        AddColumn("ToukiKoseihi", "構成比(%)", "ToukiKoseihi", 0.6!, "#,##0.0")
    End Sub

    Private Sub ZaiKsSankiHikakuSonnekiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiKsSankiHikakuSonnekiOutputResultData = CType(Me.OutputInfo.Customize, ZaiKsSankiHikakuSonnekiOutputResultData)
        Dim header As DataRow = customInfo.SankiHikakuSonnekiHeaderDs.Tables(0).Rows(0)
        AddKomonsakiNameText(Convert.ToString(header("KomonsakiName")), customInfo.OutputStyleDs.M_ZaiOutputStyle.Rows(0)("ShosaiSeizogenkaHyodai"))
        ' The header text is start date "～" end date, a full-width space, the output year and
        ' month, then the unit in parentheses.
        AddHeaderText("txtKikan", WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "　" & WarekiText(header("OutputGengo"), header("OutputNen"), header("OutputTsuki")) & "　（単位：" & Convert.ToString(header("Tanni")) & "）")
        SetColumnCaption("ZenzenkiKingaku", Convert.ToString(header("ZenZenkiTitle")))
        SetColumnCaption("ZenkiKingaku", Convert.ToString(header("ZenkiTitle")))
        ' Set last, after the captions, so rows bind to columns whose headings are already final.
        Me.DataSource = customInfo.SankiHikakuSonnekiMeisaiDs.Tables(0)
    End Sub

End Class
