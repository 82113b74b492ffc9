Imports System.Data.SqlClient
Imports System.Text.RegularExpressions
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The consumption-tax sheets of page 03 after a sale with 10% tax kept apart (4/10, 普通預金 131 to 売上高 511, 110,000
''' and its tax 11,000, as 02-31 saves it): 03-31 (科目内訳明細書) prints the date and rate on the sale's line, its totals after each account's lines, and 03-32 (計算内訳表)
''' prints the sale in the totals of its 課税標準額 sheet; each for April typed, printed by F9.
''' </summary>
<Collection("Database")>
Public Class ShTaxSheetJobTests

    <Fact>
    Public Sub ASaleShowsItsRateAndTotalsOnTheTaxSheets()
        Dim kamoku As String() = Nothing, keisan As String() = Nothing
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, InputSortNumber, DenpyoNumber, DenpyoDate, " &
                                          "KariKamokuNaibuID, KariHojoNaibuID, KariHasseigaku, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiHasseigaku, KashiKariUkeShohizei, " &
                                          "KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, IsZeigakuDenpyoOmit) " &
                                          "VALUES ('0001', 1, 99318, 0, '0', 1, 318, @p0, 2, 0, 110000, '2', 5, 0, 110000, 11000, '1', '5', 10, '2', 110000, 1)", New Date(2026, 4, 10))
            Try
                For Each job In {"mnuShKamokuOutput", "mnuShKeisanOutput"}
                    Dim run As New BMenuJob(Function(f) False)
                    Dim texts As String() = Printed.Reports(If(job = "mnuShKamokuOutput", "ZaiShKamokuOutputEdit", "ZaiShKeisanKazeiHyojunOutputEditControl"),
                        Sub() run.Run(job, Sub(screen)
                                               For Each name As String In {"uclFromOutputMonth", "uclToOutputMonth"}
                                                   J02SwJobTests.TypeInto(screen.Controls.Find(name, True).Single().Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                               Next
                                               BMenuJob.Press(screen, 9)
                                           End Sub))
                    If job = "mnuShKamokuOutput" Then kamoku = texts Else keisan = texts
                    errors.AddRange(run.Errors)
                Next
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99318")
            End Try
        End Using
        Assert.True(errors.Count = 0, String.Join(Environment.NewLine, errors))
        ' 03-31: the sale's line (511) carries its rate.
        Dim line As String = Regex.Match(kamoku.Single(), " Text KamokuCode\((\d+)\): 511").Groups(1).Value
        Assert.Matches(New Regex(" ZeiritsuName\(" & line & "\): 10\.00%\r?$", RegexOptions.Multiline), kamoku.Single())
        ' ... and its date without a time of day.
        Assert.Matches(New Regex(" DenpyoDate\(" & line & "\): 2026/04/10\r?$", RegexOptions.Multiline), kamoku.Single())
        ' ... and each account's totals follow its lines: 511's at 10% hold the sale (not only the first account's, 131's).
        Dim total As String = Regex.Matches(kamoku.Single(), " Text KamokuCode\((\d+)\): 511").Cast(Of Match)().Last().Groups(1).Value
        Assert.Matches(New Regex(" ZeinukiKingakuGokei\(" & total & "\): +110,000\r?$", RegexOptions.Multiline), kamoku.Single())
        Assert.Matches(New Regex(" ZeiritsuName\(" & total & "\): 10%", RegexOptions.Multiline), kamoku.Single())
        ' 03-32: the 課税標準額 sheet's totals hold the sale.
        Assert.Matches(New Regex(" ZeinukiTorihikiKingakuGokei: 110,000\r?$", RegexOptions.Multiline), keisan.Single())
        Assert.Matches(New Regex(" KazeiUriagedakaGokei: 110,000\r?$", RegexOptions.Multiline), keisan.Single())
    End Sub

    ''' <summary>
    ''' 03-41 税額計算書 after the sale (4/10, 110,000, tax 11,000) and a purchase (4/12, 仕入高 611 from 普通預金 131, 22,000,
    ''' tax 2,200), both with 10% tax kept apart: for April typed, F9 works the tax out through the consumption-tax filing
    ''' program's stand-in (stubs/Shz) and prints it: the sale's tax at 7.8% (8,580), less the purchase's (1,716) for the
    ''' general method (6,800 rounded down to hundreds) and less 80% of it for the client's simplified method (1,700).
    ''' </summary>
    <Fact>
    Public Sub TheTaxCalculationSheetPrintsTheTaxOfTheVouchers()
        Dim text As String = PrintedAfterASaleAndAPurchase("mnuShZeigakuOutput", "ZaiShZeigakuOutputEditControl")
        Assert.Matches(New Regex(" Jisseki\(2\): +8,580\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Jisseki\(12\): +6,800\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Jisseki\(13\): +1,700\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>03-71 計算方法別比較表 after the same vouchers: the tax of each method (全額控除 6,800, 簡易課税 1,700).</summary>
    <Fact>
    Public Sub TheComparisonOfMethodsPrintsTheTaxOfTheVouchers()
        Dim text As String = PrintedAfterASaleAndAPurchase("mnuShKeisanHohoBetsuOutput", "ZaiShKeisanHohoBetsuOutputEdit")
        Assert.Matches(New Regex(" Zengaku\(2\): +8,580\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Zengaku\(13\): +6,800\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kani\(13\): +1,700\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>03-32 計算内訳表 after the same vouchers: each page's 合計 column totals its rows (課税売上 110,000; 課税仕入 22,000,
    ''' not the purchase's tax-inclusive 24,200).</summary>
    <Fact>
    Public Sub TheCalculationSheetsTotalColumnAddsItsRows()
        Dim text As String = PrintedAfterASaleAndAPurchase("mnuShKeisanOutput", "ZaiShKeisanKazeiHyojunOutputEditControl")
        Dim totals As String() = Regex.Matches(text, " TotalKingaku(?:Gokei)?: +([\d,]+)\r?$", RegexOptions.Multiline).Cast(Of Match)().Select(Function(m) m.Value.Trim()).ToArray()
        Assert.Equal({"TotalKingaku: 110,000", "TotalKingakuGokei: 110,000", "TotalKingaku: 22,000", "TotalKingakuGokei: 22,000"}, totals)
    End Sub

    ''' <summary>03-32 計算内訳表 after the same vouchers: the purchases' page (仕入明細) heads its columns with what the logic fills:
    ''' the purchase (611, entered tax-excluded) shows 0 under 振替消費税 (the tax taken out of tax-included entries) and the total row
    ''' 2,200 under its own caption 消費税額等; the rate summary sets the purchase's figures on its 課税売上対応 row side by side, in
    ''' the order of its columns (税抜取引 22,000, 消費税額等 2,200, 税込金額 24,200, 消費税額 at the national rate 1,716).</summary>
    <Fact>
    Public Sub TheCalculationSheetsRateSummaryStandsInColumns()
        Dim text As String = PrintedAfterASaleAndAPurchase("mnuShKeisanOutput", "ZaiShKeisanKazeiHyojunOutputEditControl", Sub(screen) TypeCopies(screen, 16, "1~"))
        Assert.Matches(New Regex("\[y=\s*([\d.]+) x=\s*([\d.]+) [^\]]*\] TextBox ShiireKazeiZeinuki: 22,000\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 x=\s*(?!\2 )([\d.]+) [^\]]*\] TextBox ShiireKazeiShohizei: 2,200\r?\n" &
                                 "(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 x=\s*(?!\3 )[\d.]+ [^\]]*\] TextBox ShiireKazeiZeikomiGokei: 24,200\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox ShiireKazeiShohizeiGokei: 1,716\r?\n"), text)
        ' The headings over the columns (a label at the value's x, above it) and the summary row's label.
        For Each pair As String() In {({"振替消費税", "ShohizeiKazei: 0"}), ({"消費税額等", "ShohizeiKazeiGokei: 2,200"}), ({"消費税額等", "ShiireKazeiShohizei: 2,200"}),
                                      ({"税抜取引", "ShiireKazeiZeinuki: 22,000"}), ({"税込金額", "ShiireKazeiZeikomiGokei: 24,200"}), ({"消費税額", "ShiireKazeiShohizeiGokei: 1,716"})}
            Assert.Matches(New Regex("\[y=\s*[\d.]+ x=\s*([\d.]+) [^\]]*\] Label \w+: " & pair(0) & "\r?\n(?:.*\r?\n)*?\s*\[y=\s*[\d.]+ x=\s*\1 [^\]]*\] TextBox " & pair(1) & "\r?\n"), text)
        Next
        Assert.Matches(New Regex("\[y=\s*([\d.]+) [^\]]*\] Label \w+: 課税売上対応\r?\n(?:\s*\[y=\s*\1 .*\r?\n)*?\s*\[y=\s*\1 [^\]]*\] TextBox ShiireKazeiZeinuki: 22,000\r?\n"), text)
    End Sub

    ''' <summary>03-32 計算内訳表 after the same vouchers prints each sheet as many times as its row in the report list says: 課税標準額
    ''' (row 0) with 部数 2 twice (3 and Return, then 2 typed and F9 pressed at once), 課税仕入明細 (row 16) with 0 not at all; Return
    ''' from a 部数 goes on to the next row's 部数.</summary>
    <Fact>
    Public Sub TheCalculationSheetsPrintTheCopiesTheListSays()
        Dim landed As String = Nothing
        Dim text As String = PrintedAfterASaleAndAPurchase("mnuShKeisanOutput", "ZaiShKeisanKazeiHyojunOutputEditControl",
                                                           Sub(screen)
                                                               Dim list = TypeCopies(screen, 0, "3~")
                                                               landed = list.ActivePosition.Column & "," & list.ActivePosition.Row
                                                               TypeCopies(screen, 16, "0~")
                                                               TypeCopies(screen, 0, "2")
                                                           End Sub)
        Assert.Equal("8,1", landed)
        Assert.Equal(2, Regex.Matches(text, " KazeiUriagedakaGokei: 110,000\r?$", RegexOptions.Multiline).Count)
        Assert.DoesNotMatch(New Regex(" lblTitle: 仕入明細\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>Types the keys into the 部数 cell of the report list's row (03-32's rows: its sheets in GroupCode order).</summary>
    Friend Shared Function TypeCopies(screen As Form, row As Integer, keys As String) As JalnorexSheetEx
        Dim list = DirectCast(screen.Controls.Find("shtReportList", True).Single(), JalnorexSheetEx)
        list.Focus()
        list.ActivePosition = New GrapeCity.Win.ElTabelle.Position(8, row)
        J02SwJobTests.Keyboard(screen, keys)
        Return list
    End Function

    ''' <summary>03-42 証憑保存帳 after the same vouchers: F9 prints the purchase (課税仕入, 611 from 131, 22,000), not the sale.</summary>
    <Fact>
    Public Sub TheVoucherBookPrintsThePurchase()
        Dim text As String = PrintedAfterASaleAndAPurchase("mnuShShohyoHozonchoOutput", "ZaiShShohyoHozonchoOutputEdit")
        Assert.Matches(New Regex(" KariKamokuCode: 611\r?$", RegexOptions.Multiline), text)
        Assert.Matches(New Regex(" Kingaku: 22,000\r?$", RegexOptions.Multiline), text)
        Assert.DoesNotMatch(New Regex(" KashiKamokuCode: 511\r?$", RegexOptions.Multiline), text)
    End Sub

    ''' <summary>03-41 税額計算書 for April after a voucher whose debit tax category is none of the client's (50; 4/21, 741
    ''' 支払手数料 from 131 普通預金, 4,321): F9 first shows the consumption-tax error list, the voucher under the heading over
    ''' its section (課税区分未登録); its キャンセル goes back.</summary>
    <Fact>
    Public Sub TheErrorListShowsTheVoucherUnderItsHeading()
        Dim heading As String = Nothing, voucher As String = Nothing
        Dim line = Function(grid As Control) String.Join("|", BMenuJob.GridView(grid).Rows(0).Cells.Cast(Of DataGridViewCell)().Select(Function(c) Convert.ToString(c.FormattedValue)))
        Dim run As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiShShohizeiErrorList" Then Return False
                                    heading = line(f.Controls.Find("dgdHeaderArea", True).Single())
                                    voucher = line(f.Controls.Find("dgdShiwakeErrorList", True).Single())
                                    DirectCast(f.Controls.Find("btnCancel", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, InputSortNumber, DenpyoNumber, DenpyoDate, " &
                                          "KariKamokuNaibuID, KariHojoNaibuID, KariHasseigaku, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                          "KashiKamokuNaibuID, KashiHojoNaibuID, KashiHasseigaku, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, Tekiyo, IsZeigakuDenpyoOmit) " &
                                          "VALUES ('0001', 1, 99343, 0, '0', 1, 343, @p0, 7, 0, 4321, '0', '0', 50, '2', 2, 0, 4321, '0', '0', 0, '2', 4321, N'sh error', 0)", New Date(2026, 4, 21))
            Try
                run.Run("mnuShZeigakuOutput", Sub(screen)
                                                  For Each name As String In {"uclFromOutputMonth", "uclToOutputMonth"}
                                                      J02SwJobTests.TypeInto(screen.Controls.Find(name, True).Single().Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                                  Next
                                                  BMenuJob.Press(screen, 9)
                                              End Sub)
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99343")
            End Try
        End Using
        Assert.True(run.Errors.Count = 0, String.Join(Environment.NewLine, run.Errors))
        Assert.Equal("伝票番号|月|日|借方科目|科目名|借方課税区分|貸方科目|科目名|貸方課税区分|金額|摘要", heading)
        Assert.Equal("343|4|21|741|支払手数料||131|普通預金||4,321|sh error", voucher)
    End Sub

    ''' <summary>03-31 科目内訳明細書 after the same vouchers with 出力対象伝票 課税仕入伝票のみ出力 chosen: F9 prints the purchase (611,
    ''' 22,000), not the sale.</summary>
    <Fact>
    Public Sub TheAccountSheetOfTaxablePurchasesPrintsThePurchase()
        Dim text As String = PrintedAfterASaleAndAPurchase("mnuShKamokuOutput", "ZaiShKamokuOutputEdit",
                                                           Sub(screen) DirectCast(screen.Controls.Find("optKazeiShiireDenpyo1", True).Single(), RadioButton).Checked = True)
        Dim line As String = Regex.Match(text, " Text KamokuCode\((\d+)\): 611\r?$", RegexOptions.Multiline).Groups(1).Value
        Assert.Matches(New Regex(" ZeinukiKingaku\(" & line & "\): +22,000\r?$", RegexOptions.Multiline), text)
        Assert.DoesNotMatch(New Regex(" KamokuCode\(\d+\): 511\r?$", RegexOptions.Multiline), text)
    End Sub

    Private Shared Function PrintedAfterASaleAndAPurchase(ByVal job As String, ByVal editClass As String, Optional ByVal choose As Action(Of Form) = Nothing) As String
        Dim texts As String() = Nothing
        Dim run As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, InputSortNumber, DenpyoNumber, DenpyoDate, " &
                                          "KariKamokuNaibuID, KariHojoNaibuID, KariHasseigaku, KariSeikyuKbn, KashiKamokuNaibuID, KashiHojoNaibuID, KashiHasseigaku, KashiKariUkeShohizei, " &
                                          "KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, KashiSeikyuKbn, Kingaku, IsZeigakuDenpyoOmit) " &
                                          "VALUES ('0001', 1, 99341, 0, '0', 1, 341, @p0, 2, 0, 110000, '2', 5, 0, 110000, 11000, '1', '5', 10, '2', 110000, 1)", New Date(2026, 4, 10))
            J02GtOutputJobTests.Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, InputSortNumber, DenpyoNumber, DenpyoDate, " &
                                          "KariKamokuNaibuID, KariHojoNaibuID, KariHasseigaku, KariKariBaraiShohizei, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KariSeikyuKbn, " &
                                          "KashiKamokuNaibuID, KashiHojoNaibuID, KashiHasseigaku, KashiSeikyuKbn, Kingaku, IsZeigakuDenpyoOmit) " &
                                          "VALUES ('0001', 1, 99342, 0, '0', 2, 342, @p0, 6, 0, 22000, 2200, '1', '5', 40, '1', 2, 0, 22000, '2', 22000, 1)", New Date(2026, 4, 12))
            Try
                texts = Printed.Reports(editClass,
                    Sub() run.Run(job, Sub(screen)
                                           For Each name As String In {"uclFromOutputMonth", "uclToOutputMonth"}
                                               J02SwJobTests.TypeInto(screen.Controls.Find(name, True).Single().Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                           Next
                                           If choose IsNot Nothing Then choose(screen)
                                           BMenuJob.Press(screen, 9)
                                       End Sub))
            Finally
                J02GtOutputJobTests.Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99341, 99342)")
            End Try
        End Using
        Assert.True(run.Errors.Count = 0, String.Join(Environment.NewLine, run.Errors))
        Return texts.Single()
    End Function
End Class
