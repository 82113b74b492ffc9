''' <summary>
''' The comparison statements of page 09 (決算処理), each pressed on its own menu button on the seeded client, April
''' typed, PDF chosen, printed with F9: J02GtOutputJobTests' April voucher (売上高 110,000; 普通預金 121,000 with its tax) shows in the report.
''' </summary>
<Collection("Database")>
Public Class J09KsHikakuJobTests

    <Theory>
    <InlineData("mnuKsSankiHikakuSonnekiOutput", "ZaiKsSankiHikakuSonnekiOutputEditControl", "110,000")>
    <InlineData("mnuKsGokiTaihiSonnekiOutput", "ZaiKsGokiTaihiSonnekiOutputEdit", "110,000")>
    <InlineData("mnuKsGokiTaihiTaishakuOutput", "ZaiKsGokiTaihiTaishakuOutputEdit", "121,000", "負債純資産")>
    Public Sub ComparisonStatementsPrintAprilsAmounts(menuID As String, reportClass As String, amount As String, Optional total As String = Nothing)
        Dim result = J02GtOutputJobTests.Print(menuID, reportClass, "uclFromOutputMonth uclToOutputMonth")
        Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors) & String.Join(" | ", result.Messages))
        Assert.True(result.Text IsNot Nothing, String.Join(" | ", result.Messages))
        Assert.Contains(amount, result.Text)
        ' The balance sheet's last total line.
        If total IsNot Nothing Then Assert.Contains(total, result.Text)
    End Sub

End Class
