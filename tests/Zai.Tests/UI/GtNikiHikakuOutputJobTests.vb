Imports System.IO
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The two-period income statement and balance sheet (038 frmZaiGtNikiHikakuSonnekiOutput / TaishakuOutput): the menu
''' button opens the screen, September typed in both month boxes, PDF chosen and F9 print the report with this year's
''' and last year's (same month) figures of the sales the basic check's test writes (110,000 and 50,000), within the page.
''' </summary>
<Collection("Database")>
Public Class GtNikiHikakuOutputJobTests

    <Theory>
    <InlineData("mnuGtNikiHikakuSonnekiOutput", "ZaiGtNikiHikakuSonnekiOutputEditControl", "売上高", "TogetsuTokiKingaku: 110,000", "TogetsuZenKingaku: 50,000", "当期純損益")>
    <InlineData("mnuGtNikiHikakuTaishakuOutput", "ZaiGtNikiHikakuTaishakuOutputEditControl", "売掛金", "TokiKingaku: 110,000", "ZenZanKingaku: 50,000", "負債純資産")>
    Public Sub F9PrintsBothPeriodsFigures(menuID As String, editName As String, account As String, toki As String, zenki As String, total As String)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, editName & "-*")
        Dim job As New BMenuJob(Function(f) False)
        ' The output style (F6) puts the balance sheet's prior period at the same month.
        Dim style As Object()() = {New Object() {"M_ZaiOutputStyle", "NikiHikakuTaishakuZenkiOutput", "1"}}
        KcBasicCheckJobTests.WithSales(Sub() ClientSettings.Run(style, Sub() job.Run(menuID, Sub(screen)
                                                                 For Each box As String In {"uclFromOutputMonth", "uclToOutputMonth"}
                                                                     DirectCast(screen.Controls.Find(box, True).Single(), ZaiFwTsukiAppointTextEditor).Value = 9
                                                                 Next
                                                                 DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                                                 BMenuJob.Press(screen, 9)
                                                             End Sub)))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Dim text As String = File.ReadAllText(Directory.GetFiles(dir, editName & "-*").Except(before).Single())
        Assert.Matches(New Regex(" KamokuName: " & account & "\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" " & toki & "\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" " & zenki & "\r?$", RegexOptions.Multiline), text)
        ' The statement's last total line.
        Assert.Matches(New Regex(" KamokuName: " & total & "\r?$", RegexOptions.Multiline), text)
        ' Every column within the page.
        Assert.Empty(Printed.PastTheEdge(text))
    End Sub

End Class
