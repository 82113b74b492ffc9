Imports System.IO
Imports GrapeCity.Win.ElTabelle

''' <summary>
''' The shared imports (068 frmZaiFtSharedImport and its BillOne and smart-billing screens), behind the VerR06 licence
''' and the shared-import contract: opened as the menu opens them once the check has passed, while the seeded online
''' account holds the contract for the test. The records come from a CSV file chosen in the file dialog (BillOne) or
''' from the service's storage, put there for the test, of the client's company (its corporate ID, set for the test)
''' and taken in the period the selection dialog proposes; each is listed through the own and counter default rules
''' saved for the service, and F10 saves it. Rules, vouchers and settings are taken away at the end.
''' </summary>
<Collection("Database")>
Public Class M1FtSharedImportJobTests

    ''' <summary>A BillOne invoice CSV: 仕入高 against 買掛金, saved net of its 10% tax.</summary>
    <Fact>
    Public Sub ABillOneInvoiceFileIsListedThroughItsMappingAndSaved()
        Dim csv As String = Path.Combine(Path.GetTempPath(), "m1bill" & Guid.NewGuid().ToString("N") & ".csv")
        File.WriteAllText(csv, "請求日,取引先,金額,税率,内容" & vbCrLf & "2026/05/10,カ）シイレサキ,33000,10,部品代" & vbCrLf)
        Try
            Import("mnuFtBillOneFileImport", "B01", "003", " ", 4, 6, Nothing,
                   Function(f) FtScreen.IsFileDialog(f) AndAlso FtScreen.OpenFile(f, csv),
                   "5 10 仕入高 買掛金 33,000 カ）シイレサキ", "6|4|30000", "3000")
        Finally
            File.Delete(csv)
        End Try
    End Sub

    ''' <summary>A record of the smart storage (a cash receipt) or of smart billing (a receivable), with its 10% tax.</summary>
    <Theory>
    <InlineData("mnuFtSmartStorageImport", "001", "001", "1", 1, 7, "5 20 支払手数料 現金 5,500 ショップXYZ", "7|1|5000")>
    <InlineData("mnuFtSmartSeikyuDataImport", "002", "100", " ", 3, 5, "5 20 売掛金 売上高 5,500 #002-1-1 ショップXYZ", "3|5|5000")>
    Public Sub AStoredRecordIsListedThroughItsMappingAndSaved(menuID As String, service As String, dataClass As String, payment As String,
                                                             own As Integer, counter As Integer, listed As String, saved As String)
        FtScreen.Sql("INSERT INTO M_FwkKomonsakiValue (KomonsakiID, CorporateID, JimushoID) VALUES ('1001', 'C1001', '0001')")
        Try
            Import(menuID, service, dataClass, payment, own, counter, "2026/05/20,ショップXYZ,5500,10,文具",
                   Function(f)
                       If f.Name <> "frmZaiFtSharedImportShiji" Then Return False
                       FtScreen.Find(Of Button)(f, "btnOK").PerformClick()
                       Return True
                   End Function,
                   listed, saved, "500")
        Finally
            FtScreen.Sql("DELETE FROM M_FwkKomonsakiValue WHERE JimushoID = '0001' AND KomonsakiID = '1001'")
        End Try
    End Sub

    ''' <summary>
    ''' Runs the import with the own and counter default rules of the service (accounts by internal ID) and the records
    ''' stored (a CSV line, or Nothing); asserts the first listed line and the vouchers F10 saves: the line net of tax
    ''' (debit, credit, amount) and its tax line's amount (which tax account takes it is the seed's tax classes' matter).
    ''' </summary>
    Private Shared Sub Import(menuID As String, service As String, dataClass As String, payment As String, own As Integer, counter As Integer,
                              stored As String, answer As Func(Of Form, Boolean), listed As String, net As String, tax As String)
        Dim lastSerial As Integer = CInt(FtScreen.Sql("SELECT COALESCE(MAX(SerialNumber), 0) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1"))
        Dim shown As String = Nothing
        Dim written As List(Of String) = Nothing
        Dim job As New BMenuJob(answer)
        For Each rule In {New With {.Type = "0", .Kamoku = own}, New With {.Type = "1", .Kamoku = counter}}
            FtScreen.Sql("INSERT INTO M_ZaiSharedImportMapping (JimushoID, NaibuID, ServiceType, KamokuType, DataClass, Payment, Renban, AiteRenban, PreferenceOrder, IsAutoRegist, IsPointPay, ContentsConditions, KingakuConditions, KamokuNaibuID, TekiyoConditions) " &
                         "VALUES ('0001', 1, @p0, @p1, @p2, @p3, 0, 0, 0, 0, 0, '0', 0, @p4, '0')", service, rule.Type, dataClass, payment, rule.Kamoku)
        Next
        FintechStandIn.WithContract(False, False, True,
            Sub()
                Try
                    If stored IsNot Nothing Then FintechStandIn.Store(service, dataClass, payment, stored)
                    job.Run(menuID,
                            Sub(screen)
                                Dim grid As MultiRowSheet = FtScreen.Find(Of MultiRowSheet)(screen, "dgdShiwakeDenpyo")
                                shown = String.Join(" ", {"DenpyoMonth", "DenpyoDay", "KariKamokuName", "KashiKamokuName", "Kingaku", "Tekiyo"}.Select(Function(k) grid(0, k).Text))
                                BMenuJob.Press(screen, 10)
                            End Sub,
                            behindCheck:=True)
                    written = FtScreen.Rows("SELECT KariKamokuNaibuID, KashiKamokuNaibuID, Kingaku FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0 ORDER BY SerialNumber", lastSerial)
                Finally
                    FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyoExtension WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0", lastSerial)
                    FtScreen.Sql("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber > @p0", lastSerial)
                    FtScreen.Sql("DELETE FROM M_ZaiSharedImportMapping WHERE JimushoID = '0001' AND NaibuID = 1 AND ServiceType = @p0", service)
                    FtScreen.Sql("DELETE FROM M_ZaiSharedImportSelectInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND ServiceType = @p0", service)
                End Try
            End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal(listed, shown)
        Assert.Equal({net, tax}, written.Select(Function(w, i) If(i = 0, w, w.Split("|"c)(2))))
    End Sub

End Class
