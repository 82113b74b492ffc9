Imports System.Data.SqlClient
Imports System.Reflection
Imports System.Text.RegularExpressions
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Jobs of menu pages 01/03 (consumption tax) and 10 (会計チェック) as their user runs them on the seeded client: the
''' job's own button, typed values, the screen's own buttons or keys; what the screen shows and what is stored.
''' </summary>
<Collection("Database")>
Public Class PShKcJobTests

    ''' <summary>01-71: the current year shows the client's method (簡易, as in the basic information); confirming keeps it.</summary>
    <Fact>
    Public Sub TaxReviewKeepsTheClientsMethod()
        Dim shown As Boolean, notices As String = Nothing
        Dim stored As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuJizenShKentouInput", Sub(screen)
                                                 shown = DirectCast(screen.Controls.Find("optKani3", True).Single(), RadioButton).Checked
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtHonnendoInfo", True).Single(), Sheet)
                                                 notices = sheet.Columns(0).Caption & ":" & sheet(0, 1).Text
                                                 DirectCast(screen.Controls.Find("btnAffirmation", True).Single(), Button).PerformClick()
                                                 Application.DoEvents()
                                             End Sub)
            stored = PMsPage01JobTests.Scalar("SELECT KazeiKbn FROM M_CmmKomonsakiEigyoSeiseki WHERE JimushoID = '0001' AND NaibuID = 1 AND Kisu = 1")
        Finally
            PMsPage01JobTests.Exec("DELETE FROM M_CmmKomonsakiEigyoSeiseki WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.True(shown, "簡易 is not chosen for the current year")
        Assert.Equal("届出書:消費税簡易課税制度選択届出書", notices)
        Assert.Equal("1", stored)
    End Sub

    ''' <summary>03-43: the grid shows its items and periods; an amount typed for the previous period is stored on 確認.</summary>
    <Fact>
    Public Sub PriorPeriodAmountIsSaved()
        Dim headers As String = Nothing
        Dim stored As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuShZenkiZenZenkiInput", Sub(screen)
                                                   Dim grid = DirectCast(screen.Controls.Find("dgdZenkiZenzenkiShohizei", True).Single(), MultiRowSheet)
                                                   headers = grid.ColumnHeaders(2).Caption & "," & grid.ColumnHeaders(3).Caption & ":" & grid(0, 0, 0).Text
                                                   PMsPage01JobTests.TypeInto(grid, 0, 2, "500000")
                                                   DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                   Application.DoEvents()
                                               End Sub)
            stored = PMsPage01JobTests.Scalar("SELECT KazeiHyojungaku FROM M_ZaiZenkiZenzenkiShohizeigaku WHERE JimushoID = '0001' AND NaibuID = 1 AND KiKbn = '2'")
        Finally
            PMsPage01JobTests.Exec("DELETE FROM M_ZaiZenkiZenzenkiShohizeigaku WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("前期,前々期:課税標準額", headers)
        Assert.Equal(500000D, CDec(stored))
    End Sub

    ''' <summary>03-34: with the months typed, F9 runs the summary without an error; after the April sale (110,000, its 11,000
    ''' tax kept apart) 仮受消費税 341 prints the tax as its change, as the balances post it.</summary>
    <Fact>
    Public Sub AccountSummaryF9RunsForTheTypedMonths()
        Dim job As New BMenuJob(Function(f) False)
        Dim texts As String()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            J02GtOutputJobTests.InsertVoucher(con)
            Try
                texts = Printed.Reports("ZaiShKamokuShukeihyoOutputEdit",
                    Sub() job.Run("mnuShKamokuShukeihyoOutput", Sub(screen)
                                                                  DirectCast(screen.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                  DirectCast(screen.Controls.Find("uclToOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                                                  BMenuJob.Press(screen, 9)
                                                              End Sub))
            Finally
                J02GtOutputJobTests.DeleteVoucher(con)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Dim line As String = Regex.Match(texts.Single(), " Text KamokuCode\((\d+)\): 341\r?$", RegexOptions.Multiline).Groups(1).Value
        Assert.Matches(New Regex(" Text ZogenGaku\(" & line & "\): +11,000\r?$", RegexOptions.Multiline), texts.Single())
    End Sub

    ''' <summary>10-31: OK with no months is refused; OK again with the months runs the check (the progress dialog shows again).</summary>
    <Fact>
    Public Sub TaxErrorCheckRunsOnTheSecondOk()
        Dim job As New BMenuJob(Function(f)
                                    If f.GetType().Name <> "frmZaiKcShohizeiErrorCheckKikanSettei" Then Return False
                                    Dim ok = DirectCast(f.Controls.Find("btnOK", True).Single(), Button)
                                    ok.PerformClick()
                                    Application.DoEvents()
                                    DirectCast(f.Controls.Find("uclFromCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("uclToCheckKikan", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 4
                                    ok.PerformClick()
                                    Return True
                                End Function)
        Dim opened As String = Nothing
        job.Run("mnuKcShohizeiErrorList", Sub(screen) opened = screen.Name)
        Assert.Empty(job.Errors)
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("disposed"))
        Assert.Equal("frmZaiKcShohizeiErrorList", opened)
    End Sub

    ''' <summary>10-41: the pattern list shows its columns, and a row's 設定 button opens the pattern's setting.</summary>
    <Fact>
    Public Sub PatternSettingOpensFromTheRowsButton()
        Dim headers As String = Nothing
        Dim setting As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuKcShiwakeErrorCheckShiji", Sub(screen)
                                                   Dim sheet = DirectCast(screen.Controls.Find("shtSearchPattern", True).Single(), Sheet)
                                                   headers = String.Join(",", Enumerable.Range(0, sheet.MaxColumns).Select(Function(i) sheet.Columns(i).Caption))
                                                   Dim view = DirectCast(GetType(GridBase).GetProperty("View", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(sheet), DataGridView)
                                                   view.CurrentCell = view(2, 0)
                                                   GetType(DataGridView).GetMethod("OnCellClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(view, New Object() {New DataGridViewCellEventArgs(2, 0)})
                                                   Application.DoEvents()
                                                   Dim opened As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Name = "frmZaiKcShiwakeErrorSearchPatternSettei")
                                                   setting = opened?.Name
                                                   If opened IsNot Nothing Then opened.Close()
                                                   Application.DoEvents()
                                               End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal("実行,検索パターン名,設定", headers)
        Assert.Equal("frmZaiKcShiwakeErrorSearchPatternSettei", setting)
    End Sub

End Class
