Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 二期比較試算表の1ページ分の帳票。ZaiGtNikiHikakuShisanhyoOutputEditControl が HairetsuNumber 番目の
''' ヘッダと明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiGtNikiHikakuShisanhyoOutputEdit
    Inherits ZaiFwListOutputEditBase

    ''' <summary>顧問先名の見出し</summary>
    Private txtKomonsakiName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    Private komonsakiName As String
    ''' <summary>製造原価報告書の表題（ヘッダの ChohyoFukudai）</summary>
    Private chohyoFukudai As String

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.ShisanHyo
        SetTitle("二期比較試算表")
        AddColumn("KamokuName", "科目", "KamokuName", 1.6!, "")
        AddColumn("ZengetsuZandaka", "前月残高", "ZengetsuZandaka", 0.95!, "#,##0")
        AddColumn("Karikata", "借方", "Karikata", 0.95!, "#,##0")
        AddColumn("Kashikata", "貸方", "Kashikata", 0.95!, "#,##0")
        AddColumn("Zandaka", "当月残高", "Zandaka", 0.95!, "#,##0")
        AddColumn("ZennenDogetsuZandaka", "前年同月残高", "ZennenDogetsuZandaka", 0.95!, "#,##0")
        AddColumn("Zogengaku", "増減額", "Zogengaku", 0.9!, "#,##0")
        AddColumn("Zogenritsu", "増減率(%)", "Zogenritsu", 0.6!, "#,##0.0")
    End Sub

    Private Sub ZaiGtNikiHikakuShisanhyoOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiGtNikiHikakuShisanhyouOutputResultData = CType(Me.OutputInfo.Customize, ZaiGtNikiHikakuShisanhyouOutputResultData)
        Dim header As DataRow = customInfo.NikiHikakuShisanhyoOutputHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        komonsakiName = Convert.ToString(header("KomonsakiName"))
        chohyoFukudai = Convert.ToString(header("ChohyoFukudai"))
        txtKomonsakiName = AddHeaderText("txtKomonsakiName", komonsakiName)
        AddHeaderText("txtKikan", WarekiText(header("ShutsuryokuGengo"), header("ShutsuryokuYear"), header("ShutsuryokuTsuki")) & "　" & Convert.ToString(header("RuikeiKikan")) & "　（単位：" & Convert.ToString(header("KingakuTanni")) & "）")
        SetColumnCaption("ZennenDogetsuZandaka", Convert.ToString(header("TitleDoKingaku")))
        Me.DataSource = customInfo.NikiHikakuShisanhyoOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

    ''' <summary>
    ''' ChohyoFukudai は製造原価の部（HyoKbn 5）の表題：Excel の出力(ZaiGtNikiHikakuShisanhyoOutputEditControl_exl)が
    ''' 製造原価報告書のシートにだけ書くとおり、そのページの見出しにだけ付ける
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        txtKomonsakiName.Text = komonsakiName & If(Convert.ToString(Me.Fields("HyoKbn").Value) = "5", "　" & chohyoFukudai, "")
    End Sub

    ''' <summary>製造原価の部は新しいページから</summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        NewPageByPart(Convert.ToString(Me.Fields("HyoKbn").Value) = "5")
    End Sub

End Class
