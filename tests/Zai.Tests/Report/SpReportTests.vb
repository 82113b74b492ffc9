Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Sp.Data

''' <summary>
''' The accounting-data export instruction list (071 ZaiSpKaikeiDataOutputEdit) printed from the
''' data the gateway makes, as 019 frmZaiSpKaikeiDataOutput does on F9 with the instruction and its
''' columns its opener hands over: the title joins number and name, and the previous-month type
''' prints only on a row for the chosen month.
''' </summary>
<Collection("Database")>
Public Class SpReportTests

    <Fact>
    Public Sub KaikeiDataPrintsTheInstructionAndItsColumns()
        Dim context = Program.CreateMenu().UserContext

        Dim shiji As New CZaiKaikeiDataExportShijiOutputData()
        Dim s = shiji.C_ZaiKaikeiDataExportShijiOutput.NewC_ZaiKaikeiDataExportShijiOutputRow()
        s("SortNumber") = 3
        s("Hyodai") = "月次残高"
        s("DataKbnName") = "残高"
        s("KessanShiwakeKbnName") = "含む"
        s("MeisaiGokeiKbnName") = "明細"
        s("OutputFileName") = "zandaka.csv"
        shiji.C_ZaiKaikeiDataExportShijiOutput.AddC_ZaiKaikeiDataExportShijiOutputRow(s)
        Dim shosai As New CZaiKaikeiDataExportShijiShosaiOutputData()
        For Each c In {New With {.No = 1, .Name = "勘定科目", .Tsuki = "全月"}, New With {.No = 2, .Name = "当月残高", .Tsuki = "抽出指定月"}}
            Dim d = shosai.C_ZaiKaikeiDataExportShijiShosaiOutput.NewC_ZaiKaikeiDataExportShijiShosaiOutputRow()
            d("SortNumber") = c.No
            d("KoumokuName") = c.Name
            d("BumonCode") = ""
            d("DataTypeName") = "金額"
            d("NendoKbnName") = "当年度"
            d("TsukisuName") = c.Tsuki
            d("ZengetsuKbnName") = "前月残"
            shosai.C_ZaiKaikeiDataExportShijiShosaiOutput.AddC_ZaiKaikeiDataExportShijiShosaiOutputRow(d)
        Next
        Dim input As New ZaiSpKaikeiDataOutputData()
        input.KaikeiDataExportShijiOutput = shiji
        input.KaikeiDataExportShijiShosaiOutput = shosai

        Dim result = New Jalnorex.Ixvorio.Zai.Sp.UI.ServiceGateway.ZaiSpKaikeiDataOutputCreateLogicGW().CreateReportData(context, input)
        Assert.True(result.OutputDataFlg)
        Dim text As String = ReportPdfText.Print(context, "ZaiSpKaikeiDataOutputEdit", result)

        Assert.Matches(New Regex(" Hyodai: 3:月次残高\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" ColumnKomoku: 当月残高\r?$", RegexOptions.Multiline), text)
        ' Only the chosen-month row prints its previous-month type.
        Assert.Single(Regex.Matches(text, " ZengetsuKbn: 前月残\r?$", RegexOptions.Multiline).Cast(Of Match)())
    End Sub

End Class
