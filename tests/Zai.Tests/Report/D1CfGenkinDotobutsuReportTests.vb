Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' The cash-equivalents statement (050 ZaiCfGenkinDotobutsuNaiyoOutputEdit) printed from the data the
''' gateway makes on the screen's F9 (048 frmZaiCfGenkinDotobutsuNaiyoOutput, in yen): the output item
''' written through the program's DACs (042 ZaiCFGenkinDotobutsuOutput(+Shosai)Data, office "0001",
''' output 1) gives the report its first column title. The rows are removed at the end.
''' </summary>
<Collection("Database")>
Public Class D1CfGenkinDotobutsuReportTests

    <Fact>
    Public Sub TheStoredOutputItemTitlesTheFirstColumn()
        Dim context = Program.CreateMenu().UserContext
        Dim jimushoID As String = context.JimushoID
        Dim output As New ZaiCFGenkinDotobutsuOutputData()
        Dim o = output.M_ZaiCFGenkinDotobutsuOutput.NewM_ZaiCFGenkinDotobutsuOutputRow()
        o.JimushoID = jimushoID
        o.OutputNumber = 1
        o.OutputGroup = "1"
        o.ItemName1 = "D1現金同等物"
        o.ItemName2 = ""
        output.M_ZaiCFGenkinDotobutsuOutput.AddM_ZaiCFGenkinDotobutsuOutputRow(o)
        Dim shosai As New ZaiCFGenkinDotobutsuOutputShosaiData()
        Dim d = shosai.M_ZaiCFGenkinDotobutsuOutputShosai.NewM_ZaiCFGenkinDotobutsuOutputShosaiRow()
        d.JimushoID = jimushoID
        d.OutputNumber = 1
        d.Renban = 1
        d.KishuKimatsuKbn = "1"
        d.ShikibetsuKamokuKbn = "1"
        d.ShikibetsuKamokuNaibuID = 0
        d.ChoseiInputKbn = "0"
        d.KagenKbn = "0"
        shosai.M_ZaiCFGenkinDotobutsuOutputShosai.AddM_ZaiCFGenkinDotobutsuOutputShosaiRow(d)
        Assert.Equal(1, New ZaiCFGenkinDotobutsuOutputDac().InsertInfo(output))
        Try
            Assert.Equal(1, New ZaiCFGenkinDotobutsuOutputShosaiDac().InsertInfo(shosai))

            Dim result = New Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway.ZaiCfGenkinDotobutsuNaiyoOutputCreateLogicGW().CreateReportData(context, 0)
            Dim text As String = ReportPdfText.Print(context, "ZaiCfGenkinDotobutsuNaiyoOutputEdit", result)

            Assert.Contains("DataTitle1: D1現金同等物", text)
        Finally
            Call New ZaiCFGenkinDotobutsuOutputShosaiDac().DeleteInfo(jimushoID, 1, 1, "1")
            Call New ZaiCFGenkinDotobutsuOutputDac().DeleteInfo2(jimushoID, 1)
        End Try
    End Sub

End Class
