' The test fills one balance-sheet row and one profit-and-loss row into the current-period
' datasets, sets month labels and a three-month count, and prints the workbook through the print
' form with Excel chosen. The output style and basic information come from the gateways for the
' user context, then have one field each overwritten. The workbook is found by diffing the temp
' directory listing. Cells on the two trend sheets are then checked: the name in B, the code in E,
' and the months from F onward.
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' The balance / profit-and-loss trend workbook (004 ZaiKsTaishakuSonekiSuiihyoOutputEdit, printed to
''' Excel by 006 frmZaiKsTaishakuSonekiSuiihyoOutput, mnuKsTaishakuSonekiSuiihyoOutput): each account's
''' row from row 6 with its name and code, and its monthly amounts only for the months from the first
''' month the header names up to the month count; the others stay empty.
''' </summary>
<Collection("Database")>
Public Class M5KsTaishakuSonekiSuiihyoReportTests

    <Fact>
    Public Sub TrendSheetsFillOnlyTheMonthsInRange()
        Dim context = Program.CreateMenu().UserContext
        Dim data As New ZaiKsTaishakuSonekiSuiihyoResultData()
        data.OutputDataFlg = True
        ' Read from the database for the user context; only the first row's ShosaiFugoKbn is
        ' changed afterwards.
        data.OutputStyleDs = New Jalnorex.Ixvorio.Zai.Fw2.UI.ServiceGateway.ZaiFw2OutputStyleLogicGW().GetData(context)
        data.OutputStyleDs.M_ZaiOutputStyle(0).ShosaiFugoKbn = "0"
        data.zaiBasicInfoData = New Jalnorex.Ixvorio.Zai.Fw.UI.ServiceGateway.ZaiFwBasicInfoLogicGW().GetBasicInfoData(context)
        data.zaiBasicInfoData.M_ZaiBasicInfo(0).KamokuTaikeiID = 0
        ' Twelve labels with the first one empty. The assertions show a month filled only when its
        ' label is set and it lies within Tsukisu, so with Tsukisu 3 only months 2 and 3 get
        ' amounts.
        data.HeaderYMData = {"", "5月", "6月", "7月", "8月", "9月", "10月", "11月", "12月", "1月", "2月", "3月"}
        data.Tsukisu = 3
        data.TitleNendoInfo = New ZaiKsTaishakuSonekiSuiihyoResultData.TitleNendoData() With {
            .JigyoDataFrom = "令和8年4月1日", .JigyoDataTo = "令和9年3月31日", .TsukiBun = "3ヶ月", .KonkiTsukime = "3ヶ月目", .Genzai = "令和8年6月30日現在"}
        data.TokiFastTsukiDate = New Date(2026, 4, 1)
        data.CreateDateStr = String.Empty
        ' Every dataset the result carries is set, with the unused ones left empty; only the two
        ' current-period sets get rows.
        data.TokiTaishakuData = New CZaiTaishakuSonekiSuiihyoData()
        data.TokiSonekiData = New CZaiTaishakuSonekiSuiihyoData()
        data.ZenkiTaishakuData = New CZaiTaishakuSonekiSuiihyoData()
        data.ZenkiSonekiData = New CZaiTaishakuSonekiSuiihyoData()
        data.YosanData = New CZaiTaishakuSonekiSuiihyoData()
        data.AverageTaishakuData = New CZaiTaishakuSonekiSuiihyoGokiAveData()
        data.AverageSonekiData = New CZaiTaishakuSonekiSuiihyoGokiAveData()
        data.AverageYosanData = New CZaiTaishakuSonekiSuiihyoGokiAveData()
        ' Codes are numeric here, and the sheet writes 111 as a number in E6.
        AddRow(data.TokiTaishakuData, 111, "現金", 100000D)
        AddRow(data.TokiSonekiData, 411, "売上高", 2000000D)

        Dim info As New PrintShijiDataInfo()
        info.Add("ZaiKsTaishakuSonekiSuiihyoOutputEdit", Nothing, data)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir, "ZaiKsTaishakuSonekiSuiihyoOutputEdit-*")
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             DirectCast(frm.Controls.Find("optExcel", True)(0), RadioButton).Checked = True
                             frm.ReportStartCallingAuto(info)
                         End Using
                     End Sub)
        Dim file As String = Directory.GetFiles(dir, "ZaiKsTaishakuSonekiSuiihyoOutputEdit-*").Except(before).Single()

        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(file)
            Dim names As New List(Of String)()
            For i As Integer = 0 To xls.SheetCount - 1
                xls.SheetNo = i
                names.Add(xls.SheetName)
            Next
            xls.SheetNo = names.IndexOf("貸借推移表")
            Assert.Equal("現金", xls.Cell("B6").Str)
            Assert.Equal(111D, Convert.ToDecimal(xls.Cell("E6").Value))
            ' The header names no first month, so month 1 stays empty; months 2 and 3 are filled.
            Assert.True(String.IsNullOrEmpty(Convert.ToString(xls.Cell("F6").Value)))
            ' Month i holds amount × i, so month 2 is 100,000 × 2 = 200,000 and month 3 is
            ' 300,000.
            Assert.Equal(200000D, Convert.ToDecimal(xls.Cell("G6").Value))
            Assert.Equal(300000D, Convert.ToDecimal(xls.Cell("H6").Value))
            ' Month 4 lies beyond Tsukisu 3 and stays empty, although the row holds an amount for
            ' it.
            Assert.True(String.IsNullOrEmpty(Convert.ToString(xls.Cell("I6").Value)))
            ' P4 joins Genzai and KonkiTsukime with two spaces.
            Assert.Equal("令和8年6月30日現在  3ヶ月目", xls.Cell("P4").Str)
            xls.SheetNo = names.IndexOf("損益推移表")
            Assert.Equal("売上高", xls.Cell("B6").Str)
            ' Month 3 of the sales row is 2,000,000 × 3 = 6,000,000.
            Assert.Equal(6000000D, Convert.ToDecimal(xls.Cell("H6").Value))
            Assert.True(String.IsNullOrEmpty(Convert.ToString(xls.Cell("I6").Value)))
            ' P3 prefixes 自 to JigyoDataFrom and appends TsukiBun after two spaces.
            Assert.Equal("自 令和8年4月1日  3ヶ月", xls.Cell("P3").Str)
        End Using
    End Sub

    ''' <summary>
    ''' Fills all twelve monthly amounts as amount × month number, so which cells stay empty is
    ''' decided by the report alone, not by missing data.
    ''' </summary>
    Private Shared Sub AddRow(ByVal ds As CZaiTaishakuSonekiSuiihyoData, ByVal code As Integer, ByVal name As String, ByVal amount As Decimal)
        Dim r = ds.C_ZaiTaishakuSonekiSuiihyo.NewC_ZaiTaishakuSonekiSuiihyoRow()
        r.No = 1
        r.KamokuKbn = 0
        r.RowType = 1
        r.KamokuCode = code
        r.HyojiName = name
        For i As Integer = 1 To 12
            r("Kingaku" & i) = amount * i
        Next
        ds.C_ZaiTaishakuSonekiSuiihyo.AddC_ZaiTaishakuSonekiSuiihyoRow(r)
    End Sub

End Class
