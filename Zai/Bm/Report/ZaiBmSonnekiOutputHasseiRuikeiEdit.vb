' Lays out one A4 landscape page of the department profit-and-loss report in which each of six
' departments has an accrual column and a cumulative column. It reads the same
' ZaiBmSonnekiOutputResultData as ZaiBmSonnekiOutputEdit and builds the same heading lines. It
' differs only in its columns: HasseiKingakuN is captioned with BumonNameN, while each
' RuikeiKingakuN keeps 累計.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別損益計算書（発生額と累計額）の1ページ分の帳票。ZaiBmSonnekiOutputEditControl が ShutsuKingaku 3 の
''' ときに HairetsuNumber 番目のヘッダ（6部門の名前）と明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmSonnekiOutputHasseiRuikeiEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PageSettings.PaperHeight = 8.268056!
        Me.PrintWidth = 10.8!
        Me.lblTitle.Width = 10.8!
        SetTitle("部門別損益計算書")
        ' Widths total 1.5 + 6 × (0.75 + 0.8) = 10.8 inches and fill the print width exactly, so
        ' widening any column leaves no room for it.
        AddColumn("KamokuName", "科目", "KamokuName", 1.5!, "")
        AddColumn("HasseiKingaku1", "部門1", "HasseiKingaku1", 0.75!, "#,##0")
        AddColumn("RuikeiKingaku1", "累計", "RuikeiKingaku1", 0.8!, "#,##0")
        AddColumn("HasseiKingaku2", "部門2", "HasseiKingaku2", 0.75!, "#,##0")
        AddColumn("RuikeiKingaku2", "累計", "RuikeiKingaku2", 0.8!, "#,##0")
        AddColumn("HasseiKingaku3", "部門3", "HasseiKingaku3", 0.75!, "#,##0")
        AddColumn("RuikeiKingaku3", "累計", "RuikeiKingaku3", 0.8!, "#,##0")
        AddColumn("HasseiKingaku4", "部門4", "HasseiKingaku4", 0.75!, "#,##0")
        AddColumn("RuikeiKingaku4", "累計", "RuikeiKingaku4", 0.8!, "#,##0")
        AddColumn("HasseiKingaku5", "部門5", "HasseiKingaku5", 0.75!, "#,##0")
        AddColumn("RuikeiKingaku5", "累計", "RuikeiKingaku5", 0.8!, "#,##0")
        AddColumn("HasseiKingaku6", "部門6", "HasseiKingaku6", 0.75!, "#,##0")
        AddColumn("RuikeiKingaku6", "累計", "RuikeiKingaku6", 0.8!, "#,##0")
    End Sub

    Private Sub ZaiBmSonnekiOutputHasseiRuikeiEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiBmSonnekiOutputResultData = CType(Me.OutputInfo.Customize, ZaiBmSonnekiOutputResultData)
        ' Only row 0 of the selected header table is read; an empty header table throws.
        Dim header As DataRow = customInfo.SonnekiOutputHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        AddHeaderText("txtTitle", Convert.ToString(header("Title")))
        AddHeaderText("txtKikan", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki")) & "分　（" & WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "）　（単位：" & Convert.ToString(header("Tanni")) & "）")
        ' 部門の列の見出しはヘッダの各部門の名前
        For i As Integer = 1 To 6
            ' A DBNull BumonNameN gives an empty caption over that department's accrual column.
            SetColumnCaption("HasseiKingaku" & i, Convert.ToString(header("BumonName" & i)))
        Next
        ' The detail table must carry HasseiKingakuN and RuikeiKingakuN for N from 1 to 6, because
        ' the constructor binds the columns by those names.
        Me.DataSource = customInfo.SonnekiOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
