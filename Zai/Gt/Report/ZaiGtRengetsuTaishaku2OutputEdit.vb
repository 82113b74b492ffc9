' Lays out one landscape 連続貸借対照表 page in 千円. The constructor fixes a name column, a KishuZandaka
' column and twelve Zandaka month columns. In ReportStart, the header row and detail table for the
' page are picked by HairetsuNumber, the client name and submission date go into the header, the
' month captions are renamed, and the details are bound.
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data

''' <summary>
''' 連続月の貸借対照表（千円単位）の1ページ分の帳票。ZaiGtRengetsuTaishakuOutputEditControl が金額単位
''' KingakuTanni 1 のときに HairetsuNumber 番目のヘッダと明細を渡す。
''' </summary>
<ClassVersion("1.0.0")>
Public Class ZaiGtRengetsuTaishaku2OutputEdit
    Inherits ZaiFwListOutputEditBase

    Public Sub New()
        MyBase.New()
        Category = ZaiFwConst.Category.Gt
        Me.PageSettings.Orientation = GrapeCity.ActiveReports.Document.Section.PageOrientation.Landscape
        Me.PageSettings.PaperWidth = 11.69306!
        Me.PageSettings.PaperHeight = 8.268056!
        ' The widths total 1.5 + 0.9 + 12 × 0.64 = 10.08 of the 10.8 print width.
        Me.PrintWidth = 10.8!
        Me.lblTitle.Width = 10.8!
        SetTitle("連続貸借対照表")
        AddColumn("KamokuName", "科目", "KamokuName", 1.5!, "")
        ' KishuZandaka sits between the name and the month columns. Its caption stays as given
        ' here, because only the Zandaka captions are renamed later.
        AddColumn("KishuZandaka", "期首残高", "KishuZandaka", 0.9!, "#,##0")
        AddColumn("Zandaka1", "1", "Zandaka1", 0.64!, "#,##0")
        AddColumn("Zandaka2", "2", "Zandaka2", 0.64!, "#,##0")
        AddColumn("Zandaka3", "3", "Zandaka3", 0.64!, "#,##0")
        AddColumn("Zandaka4", "4", "Zandaka4", 0.64!, "#,##0")
        AddColumn("Zandaka5", "5", "Zandaka5", 0.64!, "#,##0")
        AddColumn("Zandaka6", "6", "Zandaka6", 0.64!, "#,##0")
        AddColumn("Zandaka7", "7", "Zandaka7", 0.64!, "#,##0")
        AddColumn("Zandaka8", "8", "Zandaka8", 0.64!, "#,##0")
        AddColumn("Zandaka9", "9", "Zandaka9", 0.64!, "#,##0")
        AddColumn("Zandaka10", "10", "Zandaka10", 0.64!, "#,##0")
        AddColumn("Zandaka11", "11", "Zandaka11", 0.64!, "#,##0")
        AddColumn("Zandaka12", "12", "Zandaka12", 0.64!, "#,##0")
    End Sub

    Private Sub ZaiGtRengetsuTaishaku2OutputEdit_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
        Dim customInfo As ZaiGtRengetsuTaishakuResultData = CType(Me.OutputInfo.Customize, ZaiGtRengetsuTaishakuResultData)
        Dim header As DataRow = customInfo.RengetsuTaishakuOutputHeaderDs(customInfo.HairetsuNumber).Tables(0).Rows(0)
        ' The name goes straight into txtKomonsakiName, without the output style heading that the
        ' 損益 pages pass through AddKomonsakiNameText.
        AddHeaderText("txtKomonsakiName", Convert.ToString(header("KomonsakiName")))
        ' This page shows a single date including the day, with no fiscal year range. The 千円 unit
        ' is written directly into the text.
        AddHeaderText("txtTeishutsu", WarekiText(header("TeishutsuGengo"), header("TeishutsuNen"), header("TeishutsuTsuki"), header("TeishutsuHi")) & "　（単位：千円）")
        ' 月の列の見出しはヘッダの各月
        For i As Integer = 1 To 12
            ' Tsuki1 to Tsuki12 in the header become captions such as 4月; a null value leaves 月
            ' alone.
            SetColumnCaption("Zandaka" & i, Convert.ToString(header("Tsuki" & i)) & "月")
        Next
        ' Binding is the last step, and it uses the same HairetsuNumber as the header row.
        Me.DataSource = customInfo.RengetsuTaishakuOutputMeisaiDs(customInfo.HairetsuNumber).Tables(0)
    End Sub

End Class
