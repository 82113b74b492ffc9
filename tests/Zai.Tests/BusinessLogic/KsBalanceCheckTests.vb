Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ks.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The balance check of the closing statements (ZaiKsYosoShikibetsuBusinessLogic.CheckBalanceError, 032):
    ''' total assets against total liabilities and net assets, compared exactly, with the month label
    ''' of the seeded client's year (month 12 of an April year is March).
    ''' </summary>
    <Collection("Database")>
    Public Class KsBalanceCheckTests

        Private Shared Function NewLogic() As ZaiKsYosoShikibetsuBusinessLogic
            Dim context As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            context.Komonsaki.NaibuID = 1
            context.Komonsaki.FromJigyoNendo = #4/1/2026#
            context.Komonsaki.ToJigyoNendo = #3/31/2027#
            context.Komonsaki.ShimebiMonth = 3
            context.Komonsaki.ShimebiDay = 31
            ' The seed holds the assets total (element 71) and the liabilities-and-net-assets total (element 77).
            Return New ZaiKsYosoShikibetsuBusinessLogic(context)
        End Function

        Private Shared Function Totals(ByVal shisan As Decimal, ByVal fusaiJunshisan As Decimal) As CZaiKessanshoZandakaData
            Dim ds As New CZaiKessanshoZandakaData()
            For Each pair As Object() In New Object()() {New Object() {"71", shisan}, New Object() {"77", fusaiJunshisan}}
                Dim row As DataRow = ds.C_ZaiKessanshoZandaka.NewRow()
                row("JimushoID") = "0001"
                row("NaibuID") = 1
                row("YosoKbn") = pair(0)
                row("Zandaka") = pair(1)
                ds.C_ZaiKessanshoZandaka.Rows.Add(row)
            Next
            Return ds
        End Function

        <Theory>
        <InlineData(1000000, 1000000, 0)>
        <InlineData(1000000, 999999, 1)>
        Public Sub AssetsMustEqualLiabilitiesAndNetAssets(ByVal shisan As Integer, ByVal fusaiJunshisan As Integer, ByVal errorKbn As Integer)
            Dim kessan As New ZaiKsKessanshoResultData() With {.ToTsukisu = 12}

            NewLogic().CheckBalanceError(kessan, Totals(shisan, fusaiJunshisan))

            Dim row = kessan.ZaiBalanceCheckDS.C_ZaiBalanceCheck(0)
            Assert.Equal(errorKbn, row.BalanceErrorKbn)
            Assert.Equal(CDec(shisan - fusaiJunshisan), row.Sagaku2)
            Assert.Equal(3, row.Tsuki)
        End Sub

        ''' <summary>With two periods, the prior period out of balance alone is an error.</summary>
        <Fact>
        Public Sub PriorPeriodOutOfBalanceIsAnError()
            Dim kessan As New ZaiKsKessanshoResultData() With {.ToTsukisu = 12}

            NewLogic().CheckBalanceError(kessan, Totals(800D, 800D), Totals(700D, 650D))

            Dim row = kessan.ZaiBalanceCheckDS.C_ZaiBalanceCheck(0)
            Assert.Equal(CInt(ZaiKsYosoShikibetsuBusinessLogic.BalanceErrorKbn.ErrorAri), row.BalanceErrorKbn)
            Assert.Equal(0D, row.Sagaku2)
            Assert.Equal(50D, row.Sagaku1)
        End Sub

    End Class

End Namespace
