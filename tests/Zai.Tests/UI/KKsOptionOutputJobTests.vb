Imports System.IO
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The Ver27/Ver29 Excel outputs of 006, behind their option licence (opened as the menu opens them once it is
''' granted): with Excel chosen, F9 writes the workbook with the test's May voucher (売掛金 80,000 to 売上高). The
''' voucher is removed at the end.
''' </summary>
<Collection("Database")>
Public Class KKsOptionOutputJobTests

    Private Const SerialNumber As Integer = 99272

    <Fact>
    Public Sub KeieiJotaiBunsekiWritesTheClientsFigures()
        ' The screen's default months (the current year); the statements are in thousands of yen, this year in column H.
        Using xls As ExcelCreator.XlsCreator = Print("mnuKsKeieiJotaiBunsekiOutput", "ZaiKsKeieiJotaiBunsekiOutputEdit", Nothing)
            Sheet(xls, "貸借対照表")
            Assert.Equal("売掛金", xls.Cell("C11").Str)
            Assert.Equal(80D, Convert.ToDecimal(xls.Cell("H11").Value))
            Sheet(xls, "損益計算書")
            Assert.Equal("売上高", xls.Cell("C11").Str)
            Assert.Equal(80D, Convert.ToDecimal(xls.Cell("H11").Value))
        End Using
    End Sub

    <Fact>
    Public Sub TaishakuSonekiSuiihyoWritesTheClientsFigures()
        ' The user types May as the last month.
        Using xls As ExcelCreator.XlsCreator = Print("mnuKsTaishakuSonekiSuiihyoOutput", "ZaiKsTaishakuSonekiSuiihyoOutputEdit",
                                                     Sub(screen) DirectCast(screen.Controls.Find("uclToShukeiKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 5)
            ' The trade receivables' lines (seeded element RangeEigyoSaiken), April and May.
            Sheet(xls, "貸借推移表")
            Assert.Equal("売掛金", xls.Cell("B11").Str)
            Assert.Equal(0D, Convert.ToDecimal(xls.Cell("F11").Value))
            Assert.Equal(80000D, Convert.ToDecimal(xls.Cell("G11").Value))
        End Using
    End Sub

    Private Shared Sub Sheet(ByVal xls As ExcelCreator.XlsCreator, ByVal name As String)
        For i As Integer = 0 To xls.SheetCount - 1
            xls.SheetNo = i
            If xls.SheetName = name Then Return
        Next
        Throw New Xunit.Sdk.XunitException("no sheet " & name)
    End Sub

    ''' <summary>Types what typed types, chooses Excel and presses F9; returns the workbook written.</summary>
    Private Shared Function Print(ByVal menuID As String, ByVal editName As String, ByVal typed As Action(Of Form)) As ExcelCreator.XlsCreator
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir, editName & "-*")
        Dim job As New BMenuJob(Function(f) False)
        Try
            Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 3, 80000, 5, 80000, 80000)",
                    SerialNumber, New Date(2026, 5, 20))
            job.Run(menuID, Sub(screen)
                                typed?.Invoke(screen)
                                DirectCast(screen.Controls.Find("optExcel", True).Single(), RadioButton).Checked = True
                                BMenuJob.Press(screen, 9)
                            End Sub, behindCheck:=True)
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(vbLf, job.Errors) & vbLf & String.Join(" | ", job.Messages))
        Dim xls As New ExcelCreator.XlsCreator()
        xls.ReadBook(Directory.GetFiles(dir, editName & "-*").Except(before).Single())
        Return xls
    End Function

End Class
