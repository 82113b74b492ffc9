Imports GrapeCity.Win.ElTabelle

''' <summary>
''' The bank-link jobs (068 frmZaiFtMappingAccountInput, frmZaiFtFinancialSelect, frmZaiFtMappingBankInput), behind the
''' fintech bank contract: opened as the menu opens them once its check has passed, while the seeded online account
''' holds a bank contract and its bank link holds records put there for the test (the screens ask the service again in
''' their Load, and read the link's accounts, categories and genres from it). Settings and mappings are taken away at
''' the end.
''' </summary>
<Collection("Database")>
Public Class M1FtBankLinkJobTests

    Private Const Records As String = "2026/05/01,テスト銀行普通,payment,水道・光熱,電気代,トウキョウデンリョク,8800"

    ''' <summary>普通預金 picked from the guide for the link's account and 現金 typed as the cash account: F10 saves them, the job opened again shows them.</summary>
    <Fact>
    Public Sub TheAccountOfTheLinkedBankAccountIsSavedAndShownAgain()
        Dim stored As List(Of String) = Nothing
        Dim shownAgain As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Run(job, "mnuFtMappingAccountInput",
            Sub(screen)
                screen.Controls.Find("uclWalletKamokuHojo", True).Single().Controls.Find("txtKamokuCode", True).Last().Text = "111"
                Dim sheet As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(screen, "dgdAccountMapping")
                sheet.Focus()
                sheet.ActivePosition = New MPosition(0, 2, 0)
                Application.DoEvents()
                FtScreen.PickFromGuide("131")
                BMenuJob.Press(screen, 10)
                stored = FtScreen.Rows("SELECT AccountID, AccountName, KamokuNaibuID FROM M_ZaiFintechMappingAccount WHERE JimushoID = '0001' AND NaibuID = 1")
                stored.Add(Convert.ToString(FtScreen.Sql("SELECT WalletKamokuNaibuID FROM M_ZaiFintechInfo WHERE JimushoID = '0001' AND NaibuID = 1")))
                shownAgain = FtScreen.Find(Of MultiRowSheet)(job.OpenBehindCheck("mnuFtMappingAccountInput"), "dgdAccountMapping")(0, "KamokuName").Text
            End Sub)
        Assert.Equal({"A1|テスト銀行普通|2", "1"}, stored)
        Assert.Equal("普通預金", shownAgain)
    End Sub

    ''' <summary>支払手数料 for the genre 電気代 of the category 水道・光熱: F10 checks it and F12 saves it on close, the job opened again shows it.</summary>
    <Fact>
    Public Sub TheAccountOfAGenreIsSavedAndShownAgain()
        Dim stored As List(Of String) = Nothing
        Dim shownAgain As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Run(job, "mnuFtMappingBankInput",
            Sub(screen)
                Dim sheet As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(screen, "dgdKamokuMapping")
                FtScreen.TypeCell(sheet, 0, "Key2_0", "741")
                BMenuJob.Press(screen, 10)
                BMenuJob.Press(screen, 12)
                stored = FtScreen.Rows("SELECT CategoryID, GenreID, KamokuNaibuID FROM M_ZaiFintechMappingBank WHERE JimushoID = '0001' AND NaibuID = 1")
                sheet = FtScreen.Find(Of MultiRowSheet)(job.OpenBehindCheck("mnuFtMappingBankInput"), "dgdKamokuMapping")
                shownAgain = sheet(0, 0, 0).Text & " " & sheet(0, 3, 0).Text
            End Sub)
        Assert.Equal({"C1|G1|7"}, stored)
        Assert.Equal("電気代 支払手数料", shownAgain)
    End Sub

    ''' <summary>
    ''' With 普通預金 for the linked account and 支払手数料 for 電気代 (as the two mapping jobs save them), the selection's OK
    ''' lists the account's records of the proposed period in the bank-data import, and F10 saves them.
    ''' </summary>
    <Fact>
    Public Sub TheRecordsOfTheSelectedAccountAreListedAndSaved()
        Dim listed As New List(Of String)()
        Dim saved As List(Of String) = Nothing
        Dim lastSerial As Integer = CInt(FtScreen.Sql("SELECT COALESCE(MAX(SerialNumber), 0) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1"))
        FtScreen.Sql("INSERT INTO M_ZaiFintechMappingAccount (JimushoID, NaibuID, AccountID, AccountName, IsActive, Sort, Modified, IsUse, KamokuNaibuID) VALUES ('0001', 1, 'A1', 'テスト銀行普通', 1, 1, '2026-04-01', 1, 2)")
        FtScreen.Sql("INSERT INTO M_ZaiFintechMappingBank (JimushoID, NaibuID, CategoryID, GenreID, Renban, KamokuNaibuID, PlaceConditions, TekiyoConditions) VALUES ('0001', 1, 'C1', 'G1', 1, 7, '0', '0')")
        FtScreen.Sql("UPDATE M_ZaiFintechInfo SET WalletKamokuNaibuID = 1 WHERE JimushoID = '0001' AND NaibuID = 1")
        Dim job As New BMenuJob(Function(f) False)
        Try
            Run(job, "mnuFtFinancialSelect",
                Sub(screen)
                    FtScreen.Find(Of Button)(screen, "btnOK").PerformClick()
                    Application.DoEvents()
                    Dim import As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) f.Name = "frmZaiFtBankDataImport")
                    Dim grid As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(import, "dgdShiwakeDenpyo")
                    For m As Integer = 0 To grid.MaxMRows - 1
                        listed.Add(String.Join(" ", {"DenpyoMonth", "DenpyoDay", "KariKamokuName", "KashiKamokuName", "Kingaku", "Tekiyo"}.Select(Function(k) grid(m, k).Text)))
                    Next
                    BMenuJob.Press(import, 10)
                    saved = FtScreen.Rows("SELECT KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0 ORDER BY SerialNumber", lastSerial)
                    import.Close()
                End Sub)
        Finally
            FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyoExtension WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0", lastSerial)
            FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0", lastSerial)
        End Try
        Assert.Equal({"5 1 支払手数料 普通預金 8,800 トウキョウデンリョク"}, listed)
        Assert.Equal("7|2|8000", saved.First())
    End Sub

    Private Shared Sub Run(job As BMenuJob, menuID As String, work As Action(Of Form))
        FintechStandIn.WithContract(False, True, False,
            Sub()
                Try
                    FintechStandIn.Zaim(Records)
                    job.Run(menuID, work, behindCheck:=True)
                Finally
                    FtScreen.Sql("DELETE FROM M_ZaiFintechMappingAccount WHERE JimushoID = '0001' AND NaibuID = 1")
                    FtScreen.Sql("DELETE FROM M_ZaiFintechMappingBank WHERE JimushoID = '0001' AND NaibuID = 1")
                    FtScreen.Sql("UPDATE M_ZaiFintechInfo SET WalletKamokuNaibuID = NULL, WalletHojoNaibuID = NULL WHERE JimushoID = '0001' AND NaibuID = 1")
                End Try
            End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
    End Sub

End Class
