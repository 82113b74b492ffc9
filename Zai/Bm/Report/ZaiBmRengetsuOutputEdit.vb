' Lays out one department's month-by-month profit-and-loss report in yen, and serves as the base
' for the thousand-yen variant. ReportStart keeps the whole header table, writes the headings from
' its first row, names the twelve month columns from the header and binds the details. As pages
' print, PageHeader_Format retitles the department heading from the header row whose TitleKbn
' matches the current detail. Detail_Format hands each TitleKbn to the base so that a new part
' starts a page. Both handlers rely on ReportStart having set headers and txtBumonName first.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data

''' <summary>
''' 部門別連続損益計算書（円単位）の1部門分の帳票。ZaiBmRengetsuOutputEditControl が Tanni 0 のときに
''' HairetsuNumber 番目のヘッダと明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiBmRengetsuOutputEdit
    Inherits ZaiFwListOutputEditBase

    ''' <summary>部門の見出し</summary>
    Private txtBumonName As GrapeCity.ActiveReports.SectionReportModel.TextBox
    ''' <summary>部ごとのヘッダ（TitleKbn 1 損益計算書、2 製造原価報告書）</summary>
    Private headers As DataTable

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PageSettings.PaperHeight = 8.268056!
        Me.PrintWidth = 10.8!
        Me.lblTitle.Width = 10.8!
        SetTitle("部門別連続損益計算書")
        ' Widths total 1.6 + 12 × 0.62 + 0.9 + 0.6 = 10.54 inches, within the 10.8-inch print
        ' width.
        AddColumn("KamokuName", "科目", "KamokuName", 1.6!, "")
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
        AddColumn("RuikeiKingaku", "累計", "RuikeiKingaku", 0.9!, "#,##0")
        AddColumn("Koseihi", "構成比(%)", "Koseihi", 0.6!, "#,##0.0")
    End Sub

    ''' <summary>金額の単位（ZaiBmRengetsu2OutputEdit は千円）</summary>
    Protected Overridable ReadOnly Property TanniText As String
        Get
            Return "円"
        End Get
    End Property

    Private Sub ZaiBmRengetsuOutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiBmRengetsuOutputResultData = CType(Me.OutputInfo.Customize, ZaiBmRengetsuOutputResultData)
        ' Kept in a field because PageHeader_Format looks up rows by TitleKbn later; only row 0
        ' supplies the first headings.
        headers = customInfo.RengetsuOutputHeaderDs(customInfo.HairetsuNumber).Tables(0)
        Dim header As DataRow = headers.Rows(0)
        ' AddHeaderText returns the text box, and it is kept so that each page header can
        ' overwrite its text.
        txtBumonName = AddHeaderText("txtBumonName", Convert.ToString(header("BumonCode")) & " " & Convert.ToString(header("BumonName")) & "　" & Convert.ToString(header("ShoTitle")))
        ' The unit comes from TanniText, not from the header's Tanni column, so the subclass
        ' decides it.
        AddHeaderText("txtKikan", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki")) & "分　（" & WarekiText(header("FromJigyoNendoGGG"), header("FromJigyoNendoYY"), header("FromJigyoNendoMM"), header("FromJigyoNendoDD")) & "～" & WarekiText(header("ToJigyoNendoGGG"), header("ToJigyoNendoYY"), header("ToJigyoNendoMM"), header("ToJigyoNendoDD")) & "）　（単位：" & TanniText & "）")
        ' 月の列の見出しはヘッダの各月
        For i As Integer = 1 To 12
            ' The caption is the header's TsukiN plus 月: a Tsuki1 of 4 gives 4月, and a DBNull
            ' month gives only 月.
            SetColumnCaption("Kingaku" & i, Convert.ToString(header("Tsuki" & i)) & "月")
        Next
        Me.DataSource = customInfo.RengetsuOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

    ''' <summary>ロジック(087)は部ごとにヘッダを作る（TitleKbn）：部門の見出しにはそのページの部のヘッダの表題を付ける</summary>
    Private Sub PageHeader_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles PageHeader.Format
        ' Val turns the field's text into a number, so "2" filters on TitleKbn = 2 and an empty
        ' value on TitleKbn = 0. When no row matches, the previous page's text stays; when several
        ' match, the last one wins.
        For Each header As DataRow In headers.Select("TitleKbn = " & Val(Convert.ToString(Me.Fields("TitleKbn").Value)))
            txtBumonName.Text = Convert.ToString(header("BumonCode")) & " " & Convert.ToString(header("BumonName")) & "　" & Convert.ToString(header("ShoTitle"))
        Next
    End Sub

    ''' <summary>部の変わる明細（製造原価の部の初め）は新しいページから</summary>
    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' Each detail row's TitleKbn goes to the base's NewPageByPart, so the detail table must
        ' carry a TitleKbn column.
        NewPageByPart(Me.Fields("TitleKbn").Value)
    End Sub

End Class
