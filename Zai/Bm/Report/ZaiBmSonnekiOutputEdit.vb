' Lays out one A4 landscape page of the department profit-and-loss report, with six departments
' side by side, each as an amount and a composition ratio. It shares ZaiBmSonnekiOutputResultData
' with the accrual-and-cumulative layout. ReportStart reads the first row of the HairetsuNumber-th
' header, writes the header's Title and the period line, names each RuikeiKingakuN column after
' BumonNameN, and binds the matching detail table.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別損益計算書（発生額）の1ページ分の帳票。ZaiBmSonnekiOutputEditControl が ShutsuKingaku 3 以外の
''' ときに HairetsuNumber 番目のヘッダ（6部門の名前）と明細を渡す。部門の金額は明細の RuikeiKingaku 列（発生のときは
''' 発生額、累計のときは残高。HasseiKingaku 列は発生と累計の両方を出すときだけ埋まる）。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmSonnekiOutputEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PageSettings.PaperHeight = 8.268056!
        ' Widths total 1.6 + 6 × (1.0 + 0.5) = 10.6 inches, within the 10.8-inch print width.
        Me.PrintWidth = 10.8!
        Me.lblTitle.Width = 10.8!
        SetTitle("部門別損益計算書")
        AddColumn("KamokuName", "科目", "KamokuName", 1.6!, "")
        AddColumn("RuikeiKingaku1", "部門1", "RuikeiKingaku1", 1.0!, "#,##0")
        AddColumn("Koseihi1", "構成比(%)", "Koseihi1", 0.5!, "#,##0.0")
        AddColumn("RuikeiKingaku2", "部門2", "RuikeiKingaku2", 1.0!, "#,##0")
        AddColumn("Koseihi2", "構成比(%)", "Koseihi2", 0.5!, "#,##0.0")
        AddColumn("RuikeiKingaku3", "部門3", "RuikeiKingaku3", 1.0!, "#,##0")
        AddColumn("Koseihi3", "構成比(%)", "Koseihi3", 0.5!, "#,##0.0")
        AddColumn("RuikeiKingaku4", "部門4", "RuikeiKingaku4", 1.0!, "#,##0")
        AddColumn("Koseihi4", "構成比(%)", "Koseihi4", 0.5!, "#,##0.0")
        AddColumn("RuikeiKingaku5", "部門5", "RuikeiKingaku5", 1.0!, "#,##0")
        AddColumn("Koseihi5", "構成比(%)", "Koseihi5", 0.5!, "#,##0.0")
        AddColumn("RuikeiKingaku6", "部門6", "RuikeiKingaku6", 1.0!, "#,##0")
        AddColumn("Koseihi6", "構成比(%)", "Koseihi6", 0.5!, "#,##0.0")
    End Sub

    Private Sub ZaiBmSonnekiOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiBmSonnekiOutputResultData = CType(Me.OutputInfo.Customize, ZaiBmSonnekiOutputResultData)
        ' Only row 0 of the selected header table is read; an empty header table throws.
        Dim header As DataRow = customInfo.SonnekiOutputHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        ' The heading uses the header's Title column, not ShoTitle as the allocation and monthly
        ' reports do.
        AddHeaderText("txtTitle", Convert.ToString(header("Title")))
        AddHeaderText("txtKikan", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki")) & "分　（" & WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "）　（単位：" & Convert.ToString(header("Tanni")) & "）")
        ' 部門の列の見出しはヘッダの各部門の名前
        For i As Integer = 1 To 6
            ' Only the amount columns are renamed; each 構成比(%) caption stays as given. A DBNull
            ' BumonNameN gives an empty caption.
            SetColumnCaption("RuikeiKingaku" & i, Convert.ToString(header("BumonName" & i)))
        Next
        Me.DataSource = customInfo.SonnekiOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
