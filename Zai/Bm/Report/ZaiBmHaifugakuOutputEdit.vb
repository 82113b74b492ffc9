' Lays out one A4 landscape page of the department allocation amount report and fills it from the
' HairetsuNumber-th header and detail data sets of the customize data. The constructor registers
' an account column and six amount-and-rate column pairs by name. ReportStart then writes the
' title lines, renames the six amount columns after the header's department names and binds the
' detail table.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別配賦額表の1ページ分の帳票。ZaiBmHaifugakuOutputEditControl が HairetsuNumber 番目の
''' ヘッダ（6部門の名前）と明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmHaifugakuOutputEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PageSettings.PaperHeight = 8.268056!
        ' Columns total 1.6 + 6 × (0.95 + 0.5) = 10.3 inches, inside the 10.8-inch width set here
        ' for the print area and the title label.
        Me.PrintWidth = 10.8!
        Me.lblTitle.Width = 10.8!
        SetTitle("部門別配賦額表")
        AddColumn("KamokuName", "科目", "KamokuName", 1.6!, "")
        AddColumn("Kingaku1", "部門1", "Kingaku1", 0.95!, "#,##0")
        AddColumn("Haifuritsu1", "配賦率(%)", "Haifuritsu1", 0.5!, "#,##0.00")
        AddColumn("Kingaku2", "部門2", "Kingaku2", 0.95!, "#,##0")
        AddColumn("Haifuritsu2", "配賦率(%)", "Haifuritsu2", 0.5!, "#,##0.00")
        AddColumn("Kingaku3", "部門3", "Kingaku3", 0.95!, "#,##0")
        AddColumn("Haifuritsu3", "配賦率(%)", "Haifuritsu3", 0.5!, "#,##0.00")
        AddColumn("Kingaku4", "部門4", "Kingaku4", 0.95!, "#,##0")
        AddColumn("Haifuritsu4", "配賦率(%)", "Haifuritsu4", 0.5!, "#,##0.00")
        AddColumn("Kingaku5", "部門5", "Kingaku5", 0.95!, "#,##0")
        AddColumn("Haifuritsu5", "配賦率(%)", "Haifuritsu5", 0.5!, "#,##0.00")
        AddColumn("Kingaku6", "部門6", "Kingaku6", 0.95!, "#,##0")
        AddColumn("Haifuritsu6", "配賦率(%)", "Haifuritsu6", 0.5!, "#,##0.00")
    End Sub

    Private Sub ZaiBmHaifugakuOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        ' OutputInfo.Customize must hold a ZaiBmHaifugakuOutputResultData, or this cast throws.
        Dim customInfo As Jalnorex.Ixvorio.Zai.Bm.Data.ZaiBmHaifugakuOutputResultData = CType(Me.OutputInfo.Customize, Jalnorex.Ixvorio.Zai.Bm.Data.ZaiBmHaifugakuOutputResultData)
        ' Only the first row of the selected header table is read; an empty header table throws
        ' here.
        Dim header As DataRow = customInfo.HaifugakuOutputHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        AddHeaderText("txtShoTitle", Convert.ToString(header("ShoTitle")))
        ' The period line reads as the submission month plus 分, then the fiscal period from and to
        ' in full-width brackets, then the unit taken from the header's Tanni.
        AddHeaderText("txtKikan", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki")) & "分　（" & WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "）　（単位：" & Convert.ToString(header("Tanni")) & "）")
        ' 部門の列の見出しはヘッダの各部門の名前
        For i As Integer = 1 To 6
            ' These names must match those given to AddColumn. Convert.ToString turns a DBNull
            ' department name into an empty caption.
            SetColumnCaption("Kingaku" & i, Convert.ToString(header("BumonName" & i)))
        Next
        Me.DataSource = customInfo.HaifugakuOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
