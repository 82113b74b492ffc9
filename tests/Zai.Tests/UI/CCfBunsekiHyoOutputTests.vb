Imports System.IO

''' <summary>
''' The three-period cash-flow analysis (048 frmZaiCfBunsekiHyoOutput, menu mnuCfBunsekiHyoOutput): F9
''' (Excel, the screen's choice; 050 ZaiCfBunsekiHyoXlsOutputEdit) writes the analysis sheet for the
''' client, its code and name at its head.
''' </summary>
<Collection("Database")>
Public Class CCfBunsekiHyoOutputTests

    <Fact>
    Public Sub F9WritesTheAnalysisForTheClient()
        Dim context = Program.CreateMenu().UserContext
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        Dim job As New BMenuJob(Function(f) False)
        CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfBunsekiHyoOutput", Sub(frm) BMenuJob.Press(frm, 9)))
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
        End Using
    End Sub

End Class
