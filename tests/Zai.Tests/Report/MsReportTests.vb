Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' The code description list (070 ZaiMsCodeTekiyoOutputEdit) printed from the data the gateway
''' makes for the seeded client, as 003 frmZaiMsTekiyoOutput does on F9: a stored code prints its
''' description and every slot 000 to 999 gets a row.
''' </summary>
<Collection("Database")>
Public Class MsReportTests

    <Fact>
    Public Sub CodeTekiyoPrintsTheStoredDescriptionAndEverySlot()
        Dim context = Program.CreateMenu().UserContext
        Dim dac As New ZaiTekiyoCodeDac()
        dac.DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, "005")
        Dim ds As New ZaiTekiyoCodeData()
        Dim row = ds.M_ZaiTekiyoCode.NewM_ZaiTekiyoCodeRow()
        row("JimushoID") = context.JimushoID
        row("NaibuID") = context.Komonsaki.NaibuID
        row("CodeTekiyoID") = "005"
        row("Tekiyo") = "事務所家賃"
        row("Furigana") = "ｼﾞﾑｼｮﾔﾁﾝ"
        row("LastUpdateUserID") = "zai01"
        row("LastUpdateTime") = Date.Now
        ds.M_ZaiTekiyoCode.AddM_ZaiTekiyoCodeRow(row)
        dac.InsertInfo(ds)
        Try
            Dim result = New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsCodeTekiyoOutputCreateLogicGW().CreateReportData(context)
            Dim text As String = ReportPdfText.Print(context, "ZaiMsCodeTekiyoOutputEdit", result)

            Assert.Matches(New Regex(" Tekiyo: 事務所家賃\r?$", RegexOptions.Multiline), text)
            Assert.Matches(New Regex(" Furigana: ｼﾞﾑｼｮﾔﾁﾝ\r?$", RegexOptions.Multiline), text)
            Assert.Matches(New Regex(" CodeTekiyoID: 999\r?$", RegexOptions.Multiline), text)
        Finally
            dac.DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, "005")
        End Try
    End Sub

End Class
