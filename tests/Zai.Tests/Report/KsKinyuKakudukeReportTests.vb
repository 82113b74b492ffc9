' Builds one rating row in memory, prints it through the shared print-instruction form with the
' Excel option chosen, and reads the resulting workbook back to check three cells. Every column of
' the row is zeroed first, so only the four figures set afterwards differ from zero. The new
' output file is found by comparing the temp ReportPrint folder with the listing taken before
' printing. Being in the Database collection, the test does not run in parallel with the other
' tests of that collection.
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.Report
Imports Jalnorex.Ixvorio.Zai.Ks.Data

''' <summary>
''' The financial rating sheet (004 ZaiKsKinyuKakudukeOutputEdit, printed to Excel): equity and total capital on row 6,
''' cash and deposits and the monthly sales on row 10, each from its own figure of the rating data.
''' </summary>
<Collection("Database")>
Public Class KsKinyuKakudukeReportTests

    <Fact>
    Public Sub CashAndDepositsArePrintedBesideTheMonthlySales()
        Dim context = Program.CreateMenu().UserContext
        Dim data As New ZaiKsKinyuKakudukeResultData()
        data.CreateDateStr = String.Empty
        data.kinyuKakudukeData = New CZaiKsKinyuKakudukeData()
        Dim row = data.kinyuKakudukeData.C_ZaiKsKinyuKakuduke.NewC_ZaiKsKinyuKakudukeRow()
        ' Every column is set to 0 first so that no column of the new row is left DBNull for the
        ' report to read.
        For Each col As DataColumn In data.kinyuKakudukeData.C_ZaiKsKinyuKakuduke.Columns
            row(col) = 0D
        Next
        row.JikoShihon = 30000D
        row.SoShihon = 100000D
        row.GenkinYokin = 8765D
        row.Gessho = 2100D
        data.kinyuKakudukeData.C_ZaiKsKinyuKakuduke.AddC_ZaiKsKinyuKakudukeRow(row)

        Dim info As New PrintShijiDataInfo()
        info.Add("ZaiKsKinyuKakudukeOutputEdit", Nothing, data)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        ' The listing taken before printing lets the Except below pick out only the file this
        ' print made, even when earlier runs left files with the same prefix; Single fails if no
        ' new file or more than one appears.
        Dim before = Directory.GetFiles(dir, "ZaiKsKinyuKakudukeOutputEdit-*")
        UiThread.Run(Sub()
                         Using frm As New frmZaiFwPrintShijiBase()
                             frm.UserContext = context
                             ' Checking optExcel before ReportStartCallingAuto selects Excel as
                             ' the output for this print.
                             DirectCast(frm.Controls.Find("optExcel", True)(0), RadioButton).Checked = True
                             frm.ReportStartCallingAuto(info)
                         End Using
                     End Sub)
        Dim file As String = Directory.GetFiles(dir, "ZaiKsKinyuKakudukeOutputEdit-*").Except(before).Single()

        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(file)
            ' E6 holds the equity of 30000; total capital (100000) is set but not checked here.
            ' Cash 8765 and monthly sales 2100 are distinct values, so a swap between E10 and H10
            ' would fail.
            Assert.Equal(30000D, Convert.ToDecimal(xls.Cell("E6").Value))
            Assert.Equal(8765D, Convert.ToDecimal(xls.Cell("E10").Value))
            Assert.Equal(2100D, Convert.ToDecimal(xls.Cell("H10").Value))
        End Using
    End Sub

End Class
