Imports System.IO
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Ft.UI.ServiceGateway

''' <summary>
''' The bank-file import (mnuFtBankFileDataImport, 068 frmZaiFtBankFileDataImport), behind the fintech bank contract:
''' opened as the menu opens it once its check has passed, while the seeded online account holds a bank contract for
''' the test (the screen asks the service again in its Load). A statement CSV made for the test is chosen in the file
''' dialog; the account dialog gets 普通預金 (picked from its guide) for the file's account and 現金 as the cash account;
''' the two lines are listed with the account on the side of their direction and the counter account of the mapping
''' rule saved for the account (a deposit of 振込 to 売上高, a withdrawal of デンキ to 支払手数料), and F10 saves them. The
''' rules, the vouchers and the cash account setting are taken away at the end.
''' </summary>
<Collection("Database")>
Public Class M1FtBankFileDataImportJobTests

    <Fact>
    Public Sub StatementLinesAreListedThroughTheRulesAndSaved()
        Dim csv As String = Path.Combine(Path.GetTempPath(), "m1bank" & Guid.NewGuid().ToString("N") & ".csv")
        File.WriteAllText(csv, "日付,摘要,出金,入金,残高" & vbCrLf & "2026/04/10,振込 カ）トリヒキ,,50000,50000" & vbCrLf & "2026/04/12,デンキダイ,12000,,38000" & vbCrLf)
        Dim lastSerial As Integer = CInt(FtScreen.Sql("SELECT COALESCE(MAX(SerialNumber), 0) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1"))
        Dim listed As New List(Of String)()
        Dim saved As List(Of String) = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If FtScreen.IsFileDialog(f) Then Return listed.Count = 0 AndAlso FtScreen.OpenFile(f, csv)
                                    Return f.Name = "frmZaiFtMappingBankFileAccountInput" AndAlso MapTheAccount(f)
                                End Function)
        FintechStandIn.WithContract(False, True, False,
            Sub()
                Try
                    job.Run("mnuFtBankFileDataImport",
                            Sub(screen)
                                Dim grid As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(screen, "dgdShiwakeDenpyo")
                                For m As Integer = 0 To grid.MaxMRows - 1
                                    listed.Add(String.Join(" ", {"DenpyoMonth", "DenpyoDay", "KariKamokuName", "KashiKamokuName", "Kingaku", "Tekiyo"}.Select(Function(k) grid(m, k).Text)))
                                Next
                                BMenuJob.Press(screen, 10)
                            End Sub,
                            started:=Sub() SaveRules(),
                            behindCheck:=True)
                    saved = FtScreen.Rows("SELECT DenpyoDate, KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0 ORDER BY SerialNumber", lastSerial)
                Finally
                    PutBack(lastSerial, csv)
                End Try
            End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal({"4 10 普通預金 売上高 50,000 振込 カ）トリヒキ", "4 12 支払手数料 普通預金 12,000 デンキダイ"}, listed)
        ' saved net of their 10% tax (the client's tax lines are left out of the vouchers)
        Assert.Equal({"04/10/2026 00:00:00|2|5|45455", "04/12/2026 00:00:00|7|2|10909"}, saved)
    End Sub

    ''' <summary>
    ''' The statement saved by F10 (as above) and imported again: its line is the saved voucher's twin, and F7 on it shows the
    ''' voucher saved from it in the list of vouchers already imported (frmZaiFtDuplicateShiwakeViewer), under its headings:
    ''' date, accounts, amount, description.
    ''' </summary>
    <Fact>
    Public Sub AStatementLineImportedAgainShowsItsSavedVoucher()
        Dim csv As String = Path.Combine(Path.GetTempPath(), "m1bank" & Guid.NewGuid().ToString("N") & ".csv")
        File.WriteAllText(csv, "日付,摘要,出金,入金,残高" & vbCrLf & "2026/04/10,振込 カ）トリヒキ,,50000,50000" & vbCrLf)
        Dim lastSerial As Integer = CInt(FtScreen.Sql("SELECT COALESCE(MAX(SerialNumber), 0) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1"))
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If FtScreen.IsFileDialog(f) Then Return FtScreen.OpenFile(f, csv)
                                    If f.Name = "frmZaiFtDuplicateShiwakeViewer" Then
                                        Dim view As DataGridView = BMenuJob.GridView(f.Controls.Find("dgdShiwakeDenpyo", True).Single())
                                        shown = String.Join(",", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso c.HeaderText <> "").
                                                            Select(Function(c) c.HeaderText & "=" & CStr(view(c.Index, 0).FormattedValue) & "/" & CStr(view(c.Index, 1).FormattedValue)))
                                        Return False
                                    End If
                                    Return f.Name = "frmZaiFtMappingBankFileAccountInput" AndAlso MapTheAccount(f)
                                End Function)
        FintechStandIn.WithContract(False, True, False,
            Sub()
                Try
                    job.Run("mnuFtBankFileDataImport",
                            Sub(screen)
                                BMenuJob.Press(screen, 10)
                                If Not screen.IsDisposed Then screen.Close()
                                Application.DoEvents()
                                Dim again As Form = job.OpenBehindCheck("mnuFtBankFileDataImport")
                                Dim grid As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(again, "dgdShiwakeDenpyo")
                                grid.Focus()
                                grid.ActivePosition = New MPosition(0, 0, 0)
                                Application.DoEvents()
                                BMenuJob.Press(again, 7)
                            End Sub,
                            started:=Sub() SaveRules(),
                            behindCheck:=True)
                Finally
                    PutBack(lastSerial, csv)
                End Try
            End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("日付=R/,科目=131/511,科目名=普通預金/売上高,補助=/,補助名=/,部門=/,入力=/,税率=/,課税=/,請求=/,金額=45,455/,摘要=振込 カ）トリヒキ/", shown)
    End Sub

    ''' <summary>The rules a user saves on the mapping screens for 普通預金: deposits of 振込 to 売上高, withdrawals of デンキ to 支払手数料.</summary>
    Private Shared Sub SaveRules()
        Dim context = FtScreen.Context()
        Dim data As ZaiFintechMappingBankFileData = New ZaiFtFintechBusinessLogicGW().GetBankFileDataImportData(context).FintechMappingBankFileData
        For Each rule In {New With {.InOut = "1", .Summary = "振込", .Kamoku = 5}, New With {.InOut = "2", .Summary = "デンキ", .Kamoku = 7}}
            Dim row = data.M_ZaiFintechMappingBankFile.NewM_ZaiFintechMappingBankFileRow()
            row.JimushoID = "0001" : row.NaibuID = 1 : row.Renban = 1 : row.DataType = "0"
            row.AccountKamokuNaibuID = 2 : row.AccountHojoNaibuID = 0
            row.InOutKbn = rule.InOut : row.Summary = rule.Summary : row.SummaryConditions = "1"
            row.KamokuNaibuID = rule.Kamoku : row.TekiyoConditions = "0" : row.RiyoStoreConditions = "0"
            row.LastUpdateUserID = "zai01" : row.LastUpdateTime = Date.Now
            data.M_ZaiFintechMappingBankFile.AddM_ZaiFintechMappingBankFileRow(row)
        Next
        Call New ZaiFtFintechBusinessLogicGW().SetMappingBankFileData(context, data)
    End Sub

    ''' <summary>Takes away the vouchers saved after lastSerial, the rules, the cash account setting and the statement file.</summary>
    Private Shared Sub PutBack(lastSerial As Integer, csv As String)
        FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyoExtension WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0", lastSerial)
        FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0", lastSerial)
        FtScreen.Sql("DELETE FROM M_ZaiFintechMappingBankFile WHERE JimushoID = '0001' AND NaibuID = 1")
        FtScreen.Sql("UPDATE M_ZaiFintechInfo SET BankFileGenkinKamokuNaibuID = NULL, BankFileGenkinHojoNaibuID = NULL, BankFileAiteKamoku = '' WHERE JimushoID = '0001' AND NaibuID = 1")
        File.Delete(csv)
    End Sub

    ''' <summary>The account mapping asked for on the first import: the bank's account 131, cash 111, F10.</summary>
    Private Shared Function MapTheAccount(f As Form) As Boolean
        Dim sheet As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(f, "dgdAccountMapping")
        sheet.Focus()
        sheet.ActivePosition = New MPosition(0, 1, 0)
        Application.DoEvents()
        FtScreen.PickFromGuide("131")
        f.Controls.Find("uclGenkinKamokuHojo", True).Single().Controls.Find("txtKamokuCode", True).Last().Text = "111"
        BMenuJob.Press(f, 10)
        Return True
    End Function

End Class
