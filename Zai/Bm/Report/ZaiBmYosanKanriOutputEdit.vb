' Builds one department's landscape page of the 部門別予算管理表 from the report's customize data. The
' constructor fixes the paper, the title and nine columns. ReportStart uses HairetsuNumber to pick
' one header set and the matching detail set, fills in the header texts and binds the details. The
' page-header and detail handlers then read each row's YosanKanriKbn. bumon and shoTitle are
' filled in ReportStart and read on every page, so ReportStart has to run first.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別予算管理表の1部門分の帳票。ZaiBmYosanKanriOutputEditControl が HairetsuNumber 番目の
''' ヘッダと明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmYosanKanriOutputEdit
    Inherits ZaiFwListOutputEditBase

    ''' <summary>部門の見出し</summary>
    Private txtBumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>
    ''' Department code and name joined by a space, kept for the per-page heading.
    ''' </summary>
    Private bumon As String
    ''' <summary>製造原価の部の表題（ヘッダの ShoTitle）</summary>
    Private shoTitle As String

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        ' 11.69 by 8.268 inches with landscape orientation is A4 on its side.
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PageSettings.PaperHeight = 8.268056!
        ' The title is given the same 10.8 width. The nine column widths add up to 8.15, which
        ' fits inside it.
        Me.PrintWidth = 10.8!
        Me.lblTitle.Width = 10.8!
        SetTitle("部門別予算管理表")
        AddColumn("KamokuName", "科目", "KamokuName", 1.6!, "")
        AddColumn("TogetsuHassei", "当月実績", "TogetsuHassei", 0.95!, "#,##0")
        AddColumn("TogetsuYosan", "当月予算", "TogetsuYosan", 0.95!, "#,##0")
        AddColumn("TogetsuShokaritsu", "消化率(%)", "TogetsuShokaritsu", 0.6!, "#,##0.0")
        AddColumn("TogetsuRuikei", "累計実績", "TogetsuRuikei", 0.95!, "#,##0")
        AddColumn("RuikeiYosan", "累計予算", "RuikeiYosan", 0.95!, "#,##0")
        AddColumn("RuikeiShokaritsu", "消化率(%)", "RuikeiShokaritsu", 0.6!, "#,##0.0")
        AddColumn("NenkanYosan", "年間予算", "NenkanYosan", 0.95!, "#,##0")
        AddColumn("NenkanShokaritsu", "消化率(%)", "NenkanShokaritsu", 0.6!, "#,##0.0")
    End Sub

    Private Sub ZaiBmYosanKanriOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiBmYosanKanriOutputResultData = CType(Me.OutputInfo.Customize, ZaiBmYosanKanriOutputResultData)
        ' Only row 0 of the first table is read, so the header set at HairetsuNumber needs at
        ' least one row.
        Dim header As DataRow = customInfo.YosanKanriHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        bumon = Convert.ToString(header("BumonCode")) & " " & Convert.ToString(header("BumonName"))
        shoTitle = Convert.ToString(header("ShoTitle"))
        txtBumonName = AddHeaderText("txtBumonName", bumon)
        AddHeaderText("txtKikan", WarekiText(header("KessanDateGGG"), header("KessanDateYY"), header("KessanDateMM")) & "分　（" & WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "）　（単位：" & Convert.ToString(header("Tanni")) & "）")
        ' 円の表でもロジック(087)は予算の金額だけを 1000 で割る（予算は千円で出す）ので、予算の列の見出しに千円と書く
        If Convert.ToString(header("Tanni")) = "円" Then
            SetColumnCaption("TogetsuYosan", "当月予算(千円)")
            SetColumnCaption("RuikeiYosan", "累計予算(千円)")
            SetColumnCaption("NenkanYosan", "年間予算(千円)")
        End If
        ' The same index as the header is used, so the rows match the department shown.
        Me.DataSource = customInfo.YosanKanriMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

    ''' <summary>
    ''' ロジック(087)は ShoTitle（製造原価報告書の表題）を製造原価の部（YosanKanriKbn 1）の表題とする：部門の見出しには
    ''' そのページの部の表題を付ける（損益の部は損益計算書）
    ''' </summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' The value is compared as a string, so any value other than "1", including an empty one,
        ' gives 損益計算書.
        txtBumonName.Text = bumon & "　" & If(Convert.ToString(Me.Fields("YosanKanriKbn").Value) = "1", shoTitle, "損益計算書")
    End Sub

    ''' <summary>部の変わる明細（製造原価の部の初め）は新しいページから</summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        NewPageByPart(Me.Fields("YosanKanriKbn").Value)
    End Sub

End Class
