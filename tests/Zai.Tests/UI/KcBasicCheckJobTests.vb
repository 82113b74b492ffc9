Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The six basic checks of page 10 (017 frmZaiKcBasicCheck): each menu button opens the check, September is typed
''' in both month boxes and F9 shows the check's table in the grid. The test writes what the seed leaves to the
''' user: report order rows (売掛金 on the balance sheet, 売上高 on the income statement) and a sale on credit in
''' September of this year (110,000) and of the year before (50,000), and takes them out at the end.
''' </summary>
<Collection("Database")>
Public Class KcBasicCheckJobTests

    Private Const Renban As Integer = 980

    ''' <param name="account">the row's 科目名</param>
    ''' <param name="caption">the column read</param>
    ''' <param name="expected">what it shows</param>
    <Theory>
    <InlineData("mnuKcGokeiZandaka", "売掛金", "借方", "110,000")>
    <InlineData("mnuKcNikiHikakuShisanDogetsu", "売上高", "前期同月残高", "50,000")>
    <InlineData("mnuKcNikiHikakuShisanKimatsu", "売上高", "前期末残高", "50,000")>
    <InlineData("mnuKcKamokuZandakaRengetsu", "売掛金", "9月", Nothing)>
    <InlineData("mnuKcYosanhiRengetsu", "売上高", "実績", "110")>
    <InlineData("mnuKcYosanJissekiHikaku", "売上高", "当月実績", "110")>
    Public Sub F9ShowsTheChecksTableForTheTypedMonths(menuID As String, account As String, caption As String, expected As String)
        Dim shown As String = Nothing
        Dim before As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        WithSales(Sub() job.Run(menuID, Sub(screen)
                                            Assert.Equal("frmZaiKcBasicCheck", screen.Name)
                                            Dim sheet = DirectCast(screen.Controls.Find("shtBasicCheck", True).Single(), JalnorexSheetEx)
                                            For Each box As String In {"uclFromOutputMonth", "uclToOutputMonth"}
                                                DirectCast(screen.Controls.Find(box, True).Single(), ZaiFwTsukiAppointTextEditor).Value = 9
                                            Next
                                            BMenuJob.Press(screen, 9)
                                            Dim columns = Enumerable.Range(0, sheet.MaxColumns).ToList()
                                            Dim column As Integer = columns.Single(Function(c) sheet.ColumnHeaders(c).Caption = caption)
                                            Dim name As Integer = columns.Single(Function(c) sheet.ColumnHeaders(c).Caption = "科目名")
                                            For row As Integer = 0 To sheet.MaxRows - 1
                                                If CStr(sheet(name, row).Value) <> account Then Continue For
                                                shown = CStr(sheet(column, row).Value)
                                                before = CStr(sheet(column - 1, row).Value)
                                            Next
                                        End Sub))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        If expected Is Nothing Then
            ' The month's balance is August's and the sale.
            Assert.Equal(CDec(before) + 110000D, CDec(shown))
        Else
            Assert.Equal(expected, shown)
        End If
    End Sub

    ''' <summary>
    ''' From the journal entry screen (mnuSwShiwakeInput), its menu item 会計チェック > 合計残高試算表チェック opens the check
    ''' in the journal's place; September typed and F9 show its table, F12 closes it and the journal screen is there
    ''' again, told that nothing changed.
    ''' </summary>
    <Fact>
    Public Sub FromTheJournalScreenItShowsItsTableAndReturns()
        Dim shown As String = Nothing
        Dim back As Boolean = False
        Dim job As New BMenuJob(Function(f) False)
        WithSales(Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                                                         Dim bar As Object = journal.GetType().GetProperty("mnuZaiShiwakeMenu", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(journal)
                                                         DirectCast(bar.GetType().GetProperty("mnuKcGokeiZandaka2Item", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(bar), MenuItem).PerformClick()
                                                         Application.DoEvents()
                                                         Dim check As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiKcBasicCheck")
                                                         If check Is Nothing Then Return
                                                         For Each box As String In {"uclFromOutputMonth", "uclToOutputMonth"}
                                                             DirectCast(check.Controls.Find(box, True).Single(), ZaiFwTsukiAppointTextEditor).Value = 9
                                                         Next
                                                         BMenuJob.Press(check, 9)
                                                         Dim sheet = DirectCast(check.Controls.Find("shtBasicCheck", True).Single(), JalnorexSheetEx)
                                                         For row As Integer = 0 To sheet.MaxRows - 1
                                                             If CStr(sheet(0, row).Value) = "売掛金" Then shown = CStr(sheet(2, row).Value)
                                                         Next
                                                         BMenuJob.Press(check, 12)
                                                         back = check.IsDisposed AndAlso Not journal.IsDisposed AndAlso journal.Visible
                                                     End Sub))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("110,000", shown)
        Assert.True(back)
    End Sub

    ''' <summary>
    ''' Runs the body with the report order rows (the order and account tables the report order view and the monthly
    ''' balance sheet read), the budget table's income-statement lines chosen in the output style, and the two sales
    ''' written; takes them out again.
    ''' </summary>
    Friend Shared Sub WithSales(ByVal body As Action)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                For Each line As Object() In {New Object() {1, 3, "135", "売掛金"}, New Object() {3, 5, "511", "売上高"}}
                    Exec(con, "INSERT INTO M_ZaiChohyoOrder (JimushoID, NaibuID, ChohyoNumber, HyoKbn, Renban, NameKbn, SeifuKbn, NameKakkoKbn, KingakuKakkoKbn, KasenKbn, HasseiHyogenKbn, ZeroOutputKbn) VALUES ('0001', 1, 1, @p0, @p1, '0', 'P', '0', '0', '0', '1', '0')", line(0), Renban + CInt(line(1)))
                    Exec(con, "INSERT INTO M_ZaiChohyoInyoKamoku (JimushoID, NaibuID, ChohyoNumber, HyoKbn, GyoRenban, InyoKamokuKbn, InyoKamokuNaibuID) VALUES ('0001', 1, 1, @p0, @p1, '0', @p2)", line(0), Renban + CInt(line(1)), line(1))
                Next
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 8800980, 0, '0', @p0, 3, 110000, 5, 110000, 110000)", New Date(2026, 9, 10))
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 8800981, 0, '0', @p0, 3, 50000, 5, 50000, 50000)", New Date(2025, 9, 10))
                ClientSettings.Run({New Object() {"M_ZaiOutputStyle", "YosanKanriHyoSonnekiOutput", True}}, body)
            Finally
                Exec(con, "DELETE FROM M_ZaiChohyoOrder WHERE JimushoID = '0001' AND NaibuID = 1 AND Renban BETWEEN @p0 AND @p1", Renban, Renban + 9)
                Exec(con, "DELETE FROM M_ZaiChohyoInyoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND GyoRenban BETWEEN @p0 AND @p1", Renban, Renban + 9)
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (8800980, 8800981)")
            End Try
        End Using
    End Sub

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
