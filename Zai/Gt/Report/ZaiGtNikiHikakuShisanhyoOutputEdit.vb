' Builds one page of the two-period comparison trial balance. The constructor defines eight
' columns. ReportStart takes the header and detail datasets at index HairetsuNumber. It fills the
' client name, the period line and one column caption from the header's first row, then binds the
' detail table.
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

    ''' <summary>
    ''' The same HairetsuNumber indexes both the header array and the detail array, so the two must
    ''' stay aligned entry for entry.
    ''' </summary>
    Private Sub ZaiGtNikiHikakuShisanhyoOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiGtNikiHikakuShisanhyouOutputResultData = CType(Me.OutputInfo.Customize, ZaiGtNikiHikakuShisanhyouOutputResultData)
        Dim header As DataRow = customInfo.NikiHikakuShisanhyoOutputHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        AddKomonsakiNameText(Convert.ToString(header("KomonsakiName")), header("ChohyoFukudai"))
        ' The period line reads as the era date from year and month, a full-width space,
        ' RuikeiKikan, then "（単位：" with KingakuTanni and a closing bracket.
        AddHeaderText("txtKikan", WarekiText(header("ShutsuryokuGengo"), header("ShutsuryokuYear"), header("ShutsuryokuTsuki")) & "　" & Convert.ToString(header("RuikeiKikan")) & "　（単位：" & Convert.ToString(header("KingakuTanni")) & "）")
        ' The caption 前年同月残高 set in the constructor is only a default. Each page replaces it with
        ' its header's TitleDoKingaku.
        SetColumnCaption("ZennenDogetsuZandaka", Convert.ToString(header("TitleDoKingaku")))
        Me.DataSource = customInfo.NikiHikakuShisanhyoOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
