Imports System.IO

''' <summary>
''' The three-period cash-flow analysis (048 frmZaiCfBunsekiHyoOutput, menu mnuCfBunsekiHyoOutput): after the April
''' voucher 普通預金 / 売上高 110,000 is taken in by 08-31's F10, F9 (Excel, the screen's one output; 050
''' ZaiCfBunsekiHyoXlsOutputEdit) writes the analysis sheet for the client, its code and name at its head, and the
''' current period's operating cash flow on its titled row, in thousands of yen; its totals sheet the period's change of
''' cash (the voucher's 110) on the row titled 増減額 and its opening cash (0) on the row titled 期首残高.
''' </summary>
<Collection("Database")>
Public Class CCfBunsekiHyoOutputTests

    <Fact>
    Public Sub F9WritesTheAnalysisWithTheVouchersCashOnItsRow()
        Dim context = Program.CreateMenu().UserContext
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        Dim job As New BMenuJob(Function(f) False)
        CCfPeriodReportsTests.AfterPeriod(Sub() job.Run("mnuCfBunsekiHyoOutput", Sub(frm) BMenuJob.Press(frm, 9)))
        Assert.Empty(job.Errors)
        Dim book As String = Directory.GetFiles(dir, "ZaiCfBunsekiHyoOutputEdit-*.xlsx").Except(before).SingleOrDefault()
        Assert.True(book IsNot Nothing, "no analysis was written")
        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(book)
            xls.SheetNo = Enumerable.Range(0, xls.SheetCount).First(Function(i)
                                                                       xls.SheetNo = i
                                                                       Return xls.SheetName = "３期キャッシュ・フロー分析表"
                                                                   End Function)
            Assert.Equal(context.Komonsaki.KomonsakiID & context.Komonsaki.Name, Convert.ToString(xls.Cell("A3").Value))
            Dim row As Integer = Enumerable.Range(1, 80).FirstOrDefault(Function(r) xls.Cell("B" & r).Str = "営業活動によるキャッシュ・フロー")
            Assert.True(row > 0, "the operating cash flow is on no row")
            Assert.Equal(110D, Convert.ToDecimal(xls.Cell("W" & row).Value))
            xls.SheetNo = Enumerable.Range(0, xls.SheetCount).First(Function(i)
                                                                       xls.SheetNo = i
                                                                       Return xls.SheetName = "３期キャッシュ・フロー合計表"
                                                                   End Function)
            Dim current = Function(caption As String) Convert.ToString(xls.Cell("F" & Enumerable.Range(1, 80).First(Function(r) xls.Cell("B" & r).Str = caption)).Value)
            Assert.Equal("110|0", current("現金及び現金同等物の増減額") & "|" & current("現金及び現金同等物の期首残高"))
        End Using
    End Sub

End Class
