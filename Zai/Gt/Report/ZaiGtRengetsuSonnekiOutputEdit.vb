' Lays out one landscape 連続損益計算書 page with amounts in 円 and serves as the base for the 千円 variant.
' The constructor registers a name column, twelve month columns, a running total and a ratio
' column. The ReportStart handler takes one header row and one detail table, both chosen by
' HairetsuNumber in the result data. It builds the client and period headings, replaces the month
' captions, and finally binds the detail table. The unit in the period line comes from TanniText,
' so a subclass changes only that word and keeps everything else.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 連続月の損益計算書（円単位）の1ページ分の帳票。ZaiGtRengetsuSonnekiOutputEditControl が金額単位
''' KingakuTanni 0 のときに HairetsuNumber 番目のヘッダと明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiGtRengetsuSonnekiOutputEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PageSettings.PaperHeight = 8.268056!
        ' The widths come to 1.6 + 12 × 0.62 + 0.9 + 0.6 = 10.54, just under this 10.8 print
        ' width.
        Me.PrintWidth = 10.8!
        Me.lblTitle.Width = 10.8!
        SetTitle("連続損益計算書")
        AddColumn("KamokuName", "科目", "KamokuName", 1.6!, "")
        ' A total line holds its name in GokeiName (046 ZaiGtRengetsuSonnekiOutputCreateLogic), printed in the name column.
        Me.Detail.Controls.Add(New GrapeCity.ActiveReports.SectionReportModel.TextBox() With {.Name = "GokeiName", .DataField = "GokeiName", .Width = 1.6!, .Height = 0.2!})
        ' The caption 1 is a placeholder. ReportStart renames Kingaku1 to Kingaku12 from the
        ' header, so any new month column needs a matching Tsuki field.
        AddColumn("Kingaku1", "1", "Kingaku1", 0.62!, "#,##0")
        AddColumn("Kingaku2", "2", "Kingaku2", 0.62!, "#,##0")
        AddColumn("Kingaku3", "3", "Kingaku3", 0.62!, "#,##0")
        AddColumn("Kingaku4", "4", "Kingaku4", 0.62!, "#,##0")
        AddColumn("Kingaku5", "5", "Kingaku5", 0.62!, "#,##0")
        AddColumn("Kingaku6", "6", "Kingaku6", 0.62!, "#,##0")
        AddColumn("Kingaku7", "7", "Kingaku7", 0.62!, "#,##0")
        AddColumn("Kingaku8", "8", "Kingaku8", 0.62!, "#,##0")
        AddColumn("Kingaku9", "9", "Kingaku9", 0.62!, "#,##0")
        AddColumn("Kingaku10", "10", "Kingaku10", 0.62!, "#,##0")
        AddColumn("Kingaku11", "11", "Kingaku11", 0.62!, "#,##0")
        AddColumn("Kingaku12", "12", "Kingaku12", 0.62!, "#,##0")
        AddColumn("Ruikei", "累計", "Ruikei", 0.9!, "#,##0")
        ' Unlike the 千円 前期累計 page, the last column here is a ratio formatted to one decimal, such
        ' as 12.5.
        AddColumn("Koseihi", "構成比(%)", "Koseihi", 0.6!, "#,##0.0")
    End Sub

    ''' <summary>金額の単位（ZaiGtRengetsuSonneki2OutputEdit は千円）</summary>
    Protected Overridable ReadOnly Property TanniText As String
        Get
            ' It appears only inside the period line built in ReportStart, as （単位：円）; an override
            ' such as the 千円 one changes just that text.
            Return "円"
        End Get
    End Property

    Private Sub ZaiGtRengetsuSonnekiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiGtRengetsuSonnekiResultData = CType(Me.OutputInfo.Customize, ZaiGtRengetsuSonnekiResultData)
        ' A Customize object of any other type makes the CType fail, and an empty header table
        ' fails at Rows(0).
        Dim header As DataRow = customInfo.RengetsuSonnekiOutputHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        AddKomonsakiNameText(Convert.ToString(header("KomonsakiName")), customInfo.OutputStyle.M_ZaiOutputStyle.Rows(0)("ShosaiSeizogenkaHyodai"))
        AddHeaderText("txtKikan", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki")) & "分　（" & WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "）　（単位：" & TanniText & "）")
        ' 月の列の見出しはヘッダの各月
        For i As Integer = 1 To 12
            ' A header month of 10 in Tsuki3 labels the third amount column 10月; a null month
            ' yields only 月.
            SetColumnCaption("Kingaku" & i, Convert.ToString(header("Tsuki" & i)) & "月")
        Next
        ' The DataSource is set last, after every caption and header text is in place, and it is
        ' taken from the same slot as the header.
        Me.DataSource = customInfo.RengetsuSonnekiOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
