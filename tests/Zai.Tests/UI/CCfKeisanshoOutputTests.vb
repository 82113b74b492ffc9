Imports System.IO
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The cash-flow statements (048 frmZaiCfKeisanshoOutput, mnuCfKeisanshoOutput, and the three-period one,
''' frmZaiCf3kiHikakuCFKeisanshoOutput, mnuCf3kiHikakuCFKeisanshoOutput): F9 works out each cash-flow item
''' from the accounts linked to it and prints it with Excel chosen (their only edits, 050 ..._exl). 08-51 after
''' 08-31 has taken in the vouchers; the three-period one with the seeded detail item 営業収入 (2) linked to an
''' account's current balance of 12,345 (account key 9397, its cash-flow copy, balance and link written and
''' removed, and the balances F9 stores), written on its line as the current period's.
''' </summary>
<Collection("Database")>
Public Class CCfKeisanshoOutputTests

    Private Shared Sub Execute(ByVal sql As String, ByVal context As Jalnorex.Ixvorio.Framework.Data.UserContextData)
        Using con = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As New SqlClient.SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@JimushoID", context.JimushoID)
                cmd.Parameters.AddWithValue("@NaibuID", context.Komonsaki.NaibuID)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>Writes the linked balance, presses the menu button and F9 with Excel chosen, and returns the book written.</summary>
    Private Function PrintWithLinkedBalance(ByVal menuID As String, ByVal book As String) As String
        Dim context = Program.CreateMenu().UserContext
        Execute("INSERT INTO M_ZaiCFKanjoKamoku (JimushoID, NaibuID, KamokuNaibuID, KamokuCode, KamokuCodeChar, HyojiName, ShiyoKbn, HojoShiyoKbn) VALUES (@JimushoID, @NaibuID, 9397, 9397, N'9397', N'CF現金', N'1', 0)", context)
        Execute("INSERT INTO M_ZaiCFZaimuZandaka (JimushoID, NaibuID, KiKbn, Renban, ShikibetsuKamokuKbn, ShikibetsuKamokuNaibuID, TogetsuZandaka, ZengetsuZandaka, KariHasseiGaku, KashiHasseiGaku) VALUES (@JimushoID, @NaibuID, N'1', 1, N'1', 9397, 12345, 0, 12345, 0)", context)
        Execute("INSERT INTO M_ZaiCFKamokuInyoSettei (JimushoID, NaibuID, ShikibetsuKamokuKbn, ShikibetsuKamokuNaibuID, InyoKbn, KagenKbn, CFKamokuNaibuID, Renban) VALUES (@JimushoID, @NaibuID, N'1', 9397, N'4', N'0', 2, 9)", context)
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        Try
            Dim job As New BMenuJob(Function(f) False)
            CCfCashFlowOn.Run("1", Sub() job.Run(menuID, Sub(frm)
                                                             DirectCast(frm.Controls.Find("optExcel", True)(0), RadioButton).Checked = True
                                                             BMenuJob.Press(frm, 9)
                                                         End Sub))
            Assert.Empty(job.Errors)
        Finally
            Execute("DELETE FROM M_ZaiCFKamokuInyoSettei WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ShikibetsuKamokuNaibuID = 9397", context)
            Execute("DELETE FROM M_ZaiCFZaimuZandaka WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND ShikibetsuKamokuNaibuID = 9397", context)
            Execute("DELETE FROM M_ZaiCFKanjoKamoku WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID AND KamokuNaibuID = 9397", context)
            Execute("DELETE FROM M_ZaiCFZandaka WHERE JimushoID = @JimushoID AND NaibuID = @NaibuID", context)
        End Try
        Dim written As String = Directory.GetFiles(dir, book & "-*.xlsx").Except(before).SingleOrDefault()
        Assert.True(written IsNot Nothing, "no statement was written")
        Return written
    End Function

    ''' <summary>08-51 after 08-31 took in the April vouchers 普通預金 / 売上高 110,000, 材料仕入高 / 普通預金 10,000 and 給料手当 /
    ''' 普通預金 25,000: 811's debit under 仕入支出 as 611's would be, 721's under その他の営業支出 as 741's, and the operating cash
    ''' flow (the subtotal's name in column D) the sale less both; the book's title in D1, as its PDF prints it.</summary>
    <Fact>
    Public Sub StatementCountsTheVouchersInTheOperatingCashFlow()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before = Directory.GetFiles(dir)
        Dim job As New BMenuJob(Function(f) False)
        Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99851, 0, '0', @p0, 25, 10000, 2, 10000, 10000)", New Date(2026, 4, 10))
        Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99853, 0, '0', @p0, (SELECT KamokuNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 721), 25000, 2, 25000, 25000)", New Date(2026, 4, 25))
        Try
            CCfPeriodReportsTests.AfterPeriod(Sub() job.Run("mnuCfKeisanshoOutput", Sub(frm)
                                                                                      DirectCast(frm.Controls.Find("optExcel", True)(0), RadioButton).Checked = True
                                                                                      BMenuJob.Press(frm, 9)
                                                                                  End Sub))
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99851, 99853)")
        End Try
        Assert.Empty(job.Errors)
        Dim book As String = Directory.GetFiles(dir, "ZaiCfKeisanshoOutputEdit-*.xlsx").Except(before).SingleOrDefault()
        Assert.True(book IsNot Nothing, "no statement was written")
        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(book)
            Assert.Equal("キャッシュ・フロー計算書", Convert.ToString(xls.Cell("D1").Value))
            Dim amount = Function(column As String, name As String) Convert.ToDecimal(xls.Cell("H" & Enumerable.Range(6, 20).First(Function(r) Convert.ToString(xls.Cell(column & r).Value) = name)).Value)
            Assert.Equal("110000|-10000|-25000|75000", amount("E", "営業収入") & "|" & amount("E", "仕入支出") & "|" & amount("E", "その他の営業支出") & "|" & amount("D", "営業活動によるキャッシュ・フロー"))
        End Using
    End Sub

    ''' <summary>The three-period statement: its title and the periods' names over their columns (as its PDF prints them), the
    ''' item's name in column B or C, its current-period amount in column L.</summary>
    <Fact>
    Public Sub ThreePeriodStatementWritesTheItemsCurrentPeriodAmount()
        Using xls As New ExcelCreator.XlsCreator()
            xls.ReadBook(PrintWithLinkedBalance("mnuCf3kiHikakuCFKeisanshoOutput", "ZaiCf3kiHikakuCFKeisanshoOutputEdit"))
            Assert.Equal("３期比較キャッシュ・フロー計算書|前々期|前期|当期", String.Join("|", {"D1", "H5", "K5", "N5"}.Select(Function(c) Convert.ToString(xls.Cell(c).Value))))
            Dim line As Integer = Enumerable.Range(7, 20).FirstOrDefault(Function(r) Convert.ToString(xls.Cell("B" & r).Value) = "営業収入" OrElse Convert.ToString(xls.Cell("C" & r).Value) = "営業収入")
            Assert.True(line > 0, "the item is on no line")
            Assert.Equal(12345D, Convert.ToDecimal(xls.Cell("L" & line).Value))
        End Using
    End Sub

End Class
