''' <summary>
''' The fintech jobs that open a web page (the menu's mnuFtRiyoJisseki_Click and mnuFtFreeFormat_Click), behind the
''' receipt contract and, for the free-format AI-OCR, the other system kind with a contract: pressed as the menu
''' presses them once its check has passed, while the seeded online account holds a receipt contract for the test.
''' Each asks the service stand-in for its page (the web-menu page of the usage record; the AI-OCR page, which the
''' AI-OCR service gives a user with a contract) and hands it to the system browser, which this machine lacks: the
''' handler's own message tells that the browser could not be started (a missing page or a refusal shows otherwise).
''' </summary>
<Collection("Database")>
Public Class M1FtWebPageJobTests

    <Theory>
    <InlineData("mnuFtRiyoJisseki", "利用実績確認ボタン押下時の処理でエラーが発生しました。")>
    <InlineData("mnuFtFreeFormat", "フリーフォーマットAI-OCRボタン押下時の処理で")>
    Public Sub ThePageIsHandedToTheBrowser(menuID As String, message As String)
        Dim job As New BMenuJob(Function(f) False)
        FintechStandIn.WithContract(True, False, False, Sub() job.Run(menuID, Sub(screen) Assert.Null(screen), behindCheck:=True))
        Assert.Equal({message, "Cannot find the specified file"}, Lines(job.Messages.Single()))
    End Sub

    ''' <summary>The message's first line (its button's text taken off) and its last one (the exception's message).</summary>
    Private Shared Function Lines(text As String) As String()
        Dim all As String() = text.Split({vbCr, vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Return {all.First().Substring(all.First().IndexOf(" "c) + 1).Trim(), all.Last().Trim()}
    End Function

End Class
