Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sh.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sh.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The taxable sales ratio of the seeded client (ZaiShShohizeiCalcLogic.KazeiUriageWariaiCalc, 028):
    ''' taxable sales over taxable plus non-taxable sales, in percent cut to two places, 0 without
    ''' taxable sales and at most 100. Export sales (KazeiKbn 30) count as they stand under every
    ''' calculation method.
    ''' </summary>
    <Collection("Database")>
    Public Class ShohizeiKazeiUriageWariaiTests

        Private Shared Sub AddRow(ByVal ds As CZaiShohizeiUchiwakeShukeiInfoData, ByVal kazeiKbn As Integer, ByVal column As String, ByVal amount As Decimal)
            Dim row As DataRow = ds.C_ZaiShohizeiUchiwakeShukeiInfo.NewRow()
            For Each col As DataColumn In ds.C_ZaiShohizeiUchiwakeShukeiInfo.Columns
                If col.DataType Is GetType(Decimal) Then row(col) = 0D
            Next
            row("KamokuKbn") = "0"
            row("ZeiritsuKbn") = "5"
            row("Zeiritsu") = 10D
            row("KazeiKbn") = kazeiKbn
            row(column) = amount
            ds.C_ZaiShohizeiUchiwakeShukeiInfo.Rows.Add(row)
        End Sub

        <Theory>
        <InlineData(900000, 200001, 0, "81.81")>
        <InlineData(0, 500, 0, "0")>
        <InlineData(900000, 0, 100, "100")>
        <InlineData(900000, 0, 900000, "100")>
        Public Sub RatioOfTaxableSales(ByVal yushutsu As Integer, ByVal hikazeiUriage As Integer, ByVal hikazeiDeduction As Integer, ByVal ritsu As String)
            Dim ds As New CZaiShohizeiUchiwakeShukeiInfoData()
            AddRow(ds, 30, "Yushutsu", yushutsu)
            AddRow(ds, 34, "HiKazeiUriage", hikazeiUriage)
            AddRow(ds, 35, "HiKazeiUriage", hikazeiDeduction)
            Dim context As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            context.Komonsaki.NaibuID = 1

            Assert.Equal(Decimal.Parse(ritsu, Globalization.CultureInfo.InvariantCulture),
                         New ZaiShShohizeiCalcLogic().KazeiUriageWariaiCalc(context, ds))
        End Sub

    End Class

End Namespace
