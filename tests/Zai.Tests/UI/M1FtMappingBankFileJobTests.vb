Imports GrapeCity.Win.ElTabelle

''' <summary>
''' The bank-file mapping jobs (068 frmZaiFtMappingBankFileInput, opened by mnuFtMappingBankFileInput_Click for bank
''' files and mnuFtMappingBankFileInput2_Click for card files), behind the fintech bank contract: opened as the menu
''' opens them once its check has passed, while the seeded online account holds a bank contract for the test (the
''' screen asks the service again in its Load). For 普通預金 a rule is typed (a summary, or for cards a shop name, デンキ
''' to 支払手数料), F10 checks it and F12
''' closes the screen, which saves it; the rule is stored for the account, and the job opened again for the account shows it. The rules are
''' taken away at the end.
''' </summary>
<Collection("Database")>
Public Class M1FtMappingBankFileJobTests

    <Theory>
    <InlineData("mnuFtMappingBankFileInput", "Key0_0", "0|2|デンキ||7")>
    <InlineData("mnuFtMappingBankFileInput2", "Key1_0", "1|2||デンキ|7")>
    Public Sub ARuleTypedForTheAccountIsSavedAndShownAgain(menuID As String, summaryKey As String, rule As String)
        Dim stored As List(Of String) = Nothing
        Dim shownAgain As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        FintechStandIn.WithContract(False, True, False,
            Sub()
                Try
                    job.Run(menuID,
                            Sub(screen)
                                Dim grid As MultiRowSheet = ForAccount(screen)
                                FtScreen.TypeCell(grid, 0, summaryKey, "デンキ")
                                FtScreen.TypeCell(grid, 0, "Key3_0", "741")
                                BMenuJob.Press(screen, 10)
                                BMenuJob.Press(screen, 12)
                                stored = FtScreen.Rows("SELECT DataType, AccountKamokuNaibuID, Summary, RiyoStoreName, KamokuNaibuID FROM M_ZaiFintechMappingBankFile WHERE JimushoID = '0001' AND NaibuID = 1")
                                grid = ForAccount(job.OpenBehindCheck(menuID))
                                shownAgain = grid(0, summaryKey).Text & " " & grid(0, "Key4_0").Text
                            End Sub,
                            behindCheck:=True)
                Finally
                    FtScreen.Sql("DELETE FROM M_ZaiFintechMappingBankFile WHERE JimushoID = '0001' AND NaibuID = 1")
                End Try
            End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal({rule}, stored)
        Assert.Equal("デンキ 支払手数料", shownAgain)
    End Sub

    ''' <summary>普通預金 (131) typed as the screen's account, and its rule sheet.</summary>
    Private Shared Function ForAccount(screen As Form) As MultiRowSheet
        Dim code As Control = screen.Controls.Find("uclAccountKamokuHojo", True).Single().Controls.Find("txtKamokuCode", True).Last()
        code.Focus()
        code.Text = "131"
        Dim grid As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(screen, "dgdKamokuMapping")
        grid.Focus()
        Application.DoEvents()
        Return grid
    End Function

End Class
