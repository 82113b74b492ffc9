Imports System.Data.SqlClient
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The three-period consumption-tax forecast (072 frmZaiShYosokuhyoOutput, menu mnuShYosokuhyoOutput) after a sale of
''' 100,000 with its 10% tax kept apart (4/10, 普通預金 to 売上高, as 02-31 saves it): F9 over the whole period writes its
''' workbook (Excel is the screen's only choice) with the settings sheet naming the client, its fiscal year's start and the
''' months counted, and the sale once, without its tax, among the 10% taxable sales of the 当月末実績 sheet.
''' </summary>
<Collection("Database")>
Public Class CShYosokuhyoOutputTests

    <Fact>
    Public Sub F9WritesTheWorkbookForTheClientsPeriod()
        Dim context = Program.CreateMenu().UserContext
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, InputSortNumber, DenpyoNumber, DenpyoDate, " &
                                          "KariKamokuNaibuID, KariHojoNaibuID, KariHasseigaku, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiHasseigaku, KashiKariUkeShohizei, " &
                                          "KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, IsZeigakuDenpyoOmit) " &
                                          "VALUES ('0001', 1, 99372, 0, '0', 1, 372, @p0, 2, 0, 100000, '2', 5, 0, 100000, 10000, '1', '5', 10, '2', 100000, 1)", New Date(2026, 4, 10))
            Try
                job.Run("mnuShYosokuhyoOutput", Sub(screen)
                                                    ' April to March, the seeded client's whole period.
                                                    For Each m In {Tuple.Create("uclFromOutputMonth", "4"), Tuple.Create("uclToOutputMonth", "3")}
                                                        J02SwJobTests.TypeInto(screen.Controls.Find(m.Item1, True).Single().Controls.Find("txtTsukiAppoint", True).Single(), m.Item2)
                                                    Next
                                                    BMenuJob.Press(screen, 9)
                                                End Sub)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99372")
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors) & String.Join(" | ", job.Messages))
        Dim book As String = Directory.GetFiles(dir, "ZaiShYosokuhyoOutputEdit-*.xlsx").Except(before).SingleOrDefault()
        Assert.True(book IsNot Nothing, "no workbook was written: " & String.Join(" | ", job.Messages))
        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(book)
            ' The book opens on the forecast, the first of the three sheets the edit fills (no blank sheet before them).
            Assert.Equal("三期消費税額予測表|3", xls.SheetName & "|" & xls.SheetCount)
            ' The template's named cells stand in no part: the stand-in book keeps each name in column A with its cell beside it.
            Dim named = Function(sheet As String, name As String)
                            xls.SheetNo = Enumerable.Range(0, xls.SheetCount).First(Function(i)
                                                                                       xls.SheetNo = i
                                                                                       Return xls.SheetName = sheet
                                                                                   End Function)
                            Dim row As Integer = Enumerable.Range(1, 400).FirstOrDefault(Function(r) Convert.ToString(xls.Cell("A" & r).Value) = name)
                            Return If(row = 0, Nothing, xls.Cell("B" & row).Value)
                        End Function
            Assert.Equal(context.Komonsaki.Name, Convert.ToString(named("各種設定", "KomonsakiName")))
            Assert.Equal(context.Komonsaki.FromJigyoNendo, DateTime.FromOADate(Convert.ToDouble(named("各種設定", "FromJigyoNendo"))))
            Assert.Equal(12, Convert.ToInt32(named("各種設定", "Tsukisu")))
            ' The 10% (rate class 5, column E) taxable sales of the six business kinds: the sale once, without its tax.
            Assert.Equal(100000D, Enumerable.Range(1, 6).Sum(Function(j) Convert.ToDecimal(If(named("当月末実績", "KazeiUriage" & j & "E"), 0))))
        End Using
    End Sub

    ''' <summary>F9 pressed twice over the whole period: after the first output the screen still offers no PDF (its designer hides
    ''' it), and the second writes its workbook as the first without an error.</summary>
    <Fact>
    Public Sub PrintedTwiceOffersNoPdf()
        Dim pdfShown As Boolean = True
        Dim job As New BMenuJob(Function(f) False)
        Dim books As String() = Printed.Reports("ZaiShYosokuhyoOutputEdit",
            Sub() job.Run("mnuShYosokuhyoOutput", Sub(screen)
                                                      For Each m In {Tuple.Create("uclFromOutputMonth", "4"), Tuple.Create("uclToOutputMonth", "3")}
                                                          J02SwJobTests.TypeInto(screen.Controls.Find(m.Item1, True).Single().Controls.Find("txtTsukiAppoint", True).Single(), m.Item2)
                                                      Next
                                                      BMenuJob.Press(screen, 9)
                                                      pdfShown = screen.Controls.Find("optPdf", True).Single().Visible
                                                      BMenuJob.Press(screen, 9)
                                                  End Sub))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors) & String.Join(" | ", job.Messages))
        Assert.False(pdfShown, "the PDF choice shows after the first output")
        Assert.Equal(2, books.Length)
    End Sub

End Class
