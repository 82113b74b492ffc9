' The test fills two income-statement rows (HyoKbn 3) into the detail dataset and leaves the
' summary dataset empty. It runs the print form on the UI thread with Excel chosen, so the form
' writes a workbook to the shared temp directory. The new workbook is found by comparing directory
' listings taken before and after the run, then read back with XlsCreator. Sheet names are
' collected first and sheets are looked up by name, because a statement with no rows is dropped
' and that shifts the positions of the others.
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' The business-condition analysis workbook (004 ZaiKsKeieiJotaiBunsekiOutputEdit, printed to Excel by
''' 006 frmZaiKsKeieiJotaiBunsekiOutput): the income-statement detail sheet lists the HyoKbn 3 rows from
''' row 11 with both periods' amounts and ratios; a statement without rows is left out and the Work
''' sheet's flags say which statements were filled.
''' </summary>
<Collection("Database")>
Public Class M5KsKeieiJotaiBunsekiReportTests

    <Fact>
    Public Sub IncomeStatementSheetListsItsRowsAndWorkFlagsTellWhatWasFilled()
        Dim context = Program.CreateMenu().UserContext
        Dim data As New ZaiKsBunsekihyoResultData()
        data.FromDateStr = "令和 7年 4月 1日"
        data.ToDataStr = "令和 8年 3月31日 （決算）"
        data.CreateDateStr = String.Empty
        data.JimushoName = "事務所"
        data.KamokuTaikeiID = 0
        data.BunsekiHyoData = New CZaiKsBunsekihyoData()
        data.BunsekiHyoMeisaiData = New CZaiKsBunsekihyoData()
        AddRow(data.BunsekiHyoMeisaiData, 3, 1, "売上高", "4110", 1000000D, 1200000D)
        AddRow(data.BunsekiHyoMeisaiData, 3, 2, "売上原価", "5110", 600000D, 0D)

        Dim info As New PrintShijiDataInfo()
        info.Add("ZaiKsKeieiJotaiBunsekiOutputEdit", Nothing, data)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        ' Listing by this report's prefix before printing lets Except(...).Single() pick exactly
        ' the file this run wrote; zero or several new files fail the test.
        Dim before = Directory.GetFiles(dir, "ZaiKsKeieiJotaiBunsekiOutputEdit-*")
        ' The form is a Windows Forms control, so it is built and driven on the UI thread.
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             ' Find searches nested controls too, and Find(...)(0) throws if the
                             ' option is absent; choosing Excel fixes the output format before the
                             ' run.
                             DirectCast(frm.Controls.Find("optExcel", True)(0), RadioButton).Checked = True
                             frm.ReportStartCallingAuto(info)
                         End Using
                     End Sub)
        Dim file As String = Directory.GetFiles(dir, "ZaiKsKeieiJotaiBunsekiOutputEdit-*").Except(before).Single()

        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(file)
            Dim names As New List(Of String)()
            For i As Integer = 0 To xls.SheetCount - 1
                xls.SheetNo = i
                names.Add(xls.SheetName)
            Next
            Assert.DoesNotContain("貸借対照表", names)

            xls.SheetNo = names.IndexOf("損益計算書")
            Assert.Equal("集計期間(自) 令和 7年 4月 1日", xls.Cell("N3").Str)
            Assert.Equal("(至) 令和 8年 3月31日", xls.Cell("N4").Str)
            Assert.Equal("売上高", xls.Cell("C11").Str)
            Assert.Equal(1000000D, Convert.ToDecimal(xls.Cell("F11").Value))
            ' ZenkiKoseiHi is 50 on every row, and the sheet holds it as the fraction 0.5.
            Assert.Equal(0.5D, Convert.ToDecimal(xls.Cell("G11").Value))
            Assert.Equal(1200000D, Convert.ToDecimal(xls.Cell("H11").Value))
            Assert.Equal("売上原価", xls.Cell("C12").Str)
            ' A zero amount leaves its period's cells empty.
            Assert.Equal(String.Empty, xls.Cell("H12").Str)

            xls.SheetNo = names.IndexOf("Work")
            ' The balance sheet got no rows and the income statement got two, and the flags read 0
            ' and 1 accordingly.
            Assert.Equal("0", xls.Cell("B22").Str)
            Assert.Equal("1", xls.Cell("B23").Str)
        End Using
    End Sub

    ''' <summary>
    ''' Every row gets the same neutral kinds and empty brackets, and its ratios are fixed at 50 and
    ''' 60. Only the position, name, code and the two amounts vary.
    ''' </summary>
    Private Shared Sub AddRow(ByVal ds As CZaiKsBunsekihyoData, ByVal hyoKbn As Integer, ByVal gyoRenban As Integer, ByVal name As String,
                              ByVal code As String, ByVal zenki As Decimal, ByVal toki As Decimal)
        Dim r = ds.C_ZaiKsBunsekihyo.NewC_ZaiKsBunsekihyoRow()
        r.HyoKbn = hyoKbn
        r.GyoRenban = gyoRenban
        r.GyoKbn = "0"
        r.YosoKbn = "0"
        r.seifuKbn = "0"
        r.NameKakkoL = String.Empty
        r.NameKakkoR = String.Empty
        r.KasenKbn = "0"
        r.AmikakeKbn = "0"
        r.HyojiName = name
        r.KamokuCode = code
        r.ZenkiKingaku = zenki
        r.TokiKingaku = toki
        r.ZenkiKoseiHi = 50D
        r.TokiKoseiHi = 60D
        ds.C_ZaiKsBunsekihyo.AddC_ZaiKsBunsekihyoRow(r)
    End Sub

End Class
