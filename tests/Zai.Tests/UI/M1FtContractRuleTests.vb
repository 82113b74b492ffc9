''' <summary>
''' The bank-data screens of the fintech menu (068) check the client's bank-link contract with the
''' service (ZaiFtUiUtil.CheckReturnCode) before they show anything; without a contract (the service
''' stand-in answers none) they say so ([ZaiErr_FintechNoLicense]) and close. The check must stay in
''' force: a screen that opened here would have let an unpaid client through.
''' Pressed like the menu does, on the shared UI thread.
''' </summary>
<Collection("Database")>
Public Class M1FtContractRuleTests

    <Theory>
    <InlineData("mnuFtMappingAccountInput")>
    <InlineData("mnuFtMappingBankInput")>
    <InlineData("mnuFtFinancialSelect")>
    <InlineData("mnuFtMappingBankFileInput")>
    Public Sub BankScreenRefusesAClientWithoutABankContract(ByVal menuID As String)
        Dim ui As MenuJobTests.MenuThread = UiThread.Common
        Dim result As String
        Try
            result = ui.Run(Function() ui.Press(menuID), TimeSpan.FromSeconds(90))
        Finally
            ' The menu holds the office's lock; closed, it lets a later start in this process sign in.
            ui.Run(AddressOf ui.CloseMenu, TimeSpan.FromSeconds(30))
        End Try
        Assert.NotNull(result)
        Assert.Contains("no screen opened", result)
        Assert.Contains("ZaiErr_FintechNoLicense", result)
    End Sub

End Class
