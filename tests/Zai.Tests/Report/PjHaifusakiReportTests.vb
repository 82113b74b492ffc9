Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Pj.Data

''' <summary>
''' The allocation list (049 ZaiPjHaifusakiOutputEdit) printed the way its screen prints it: one group per overhead code,
''' one detail row per project.
''' </summary>
<Collection("Database")>
Public Class PjHaifusakiReportTests

    ''' <summary>A code whose 43 projects fill page 1, a code with one project that starts page 2, then a code with one row and
    ''' no project: that code prints no project row, and its header's line closes it.</summary>
    <Fact>
    Public Sub ACodeWithoutProjectsAfterAPageBreakPrintsNoProjectRow()
        Dim context = Program.CreateMenu().UserContext
        Dim ds As New CZaiHaifusakiOutputData()
        For i As Integer = 0 To 44
            Dim r = ds.C_ZaiPjHaifusakiOutput.NewC_ZaiPjHaifusakiOutputRow()
            r("KansetsuhiCode") = If(i < 43, "K01", If(i = 43, "K02", "K03"))
            r("KansetsuhiName") = If(i < 43, "共通費", If(i = 43, "製造費", "管理費"))
            r("KansetsuhiFurigana") = ""
            r("HaifuKijun") = ""
            r("HaifusakiCode") = ""
            r("HaifusakiName") = ""
            r("PjCode") = If(i < 44, "P" & i.ToString("00"), "")
            r("PjName") = If(i < 44, "工事" & i.ToString("00"), "")
            ds.C_ZaiPjHaifusakiOutput.AddC_ZaiPjHaifusakiOutputRow(r)
        Next
        Dim result As New ZaiPjHaifusakiOutputResultData()
        result.Title = "配賦先一覧表"
        result.OutputDataFlg = True
        result.PjHaifusakiOutputDs = ds

        Dim text As String = ReportPdfText.Print(context, "ZaiPjHaifusakiOutputEdit", result)
        Dim page2 As String = text.Substring(text.IndexOf("=== Page 2 "))
        Assert.Contains(" KansetsuhiName: 管理費", page2)
        Assert.Equal({" PjCode: P43"}, Regex.Matches(page2, " PjCode: .*?(?=\r?$)", RegexOptions.Multiline).Cast(Of Match)().Select(Function(m) m.Value))
        Assert.Contains(" Line Line5 ", page2)
    End Sub

End Class
