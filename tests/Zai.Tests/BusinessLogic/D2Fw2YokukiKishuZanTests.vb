Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The opening balances of the next year (ZaiFw2ZandakaCalcLogic.YokukiKishuZanCalc, 031), which the
    ''' balance input (mnuMsZandakaInput) runs when it closes: a balance-sheet account opens with its closing
    ''' balance, a profit-and-loss account opens at 0, and the year's profit (assets less liabilities and net
    ''' assets, by the element ranges of the seed: RangeShisan '1', RangeFusaiJunshisan '2'/'3') is added to the
    ''' retained-earnings account (KurikoshiRiekiJoyokin '3'). The balances are in memory; only the element rows
    ''' come from the seeded client.
    ''' </summary>
    <Collection("Database")>
    Public Class D2Fw2YokukiKishuZanTests

        Private Shared Sub AddRow(ByVal ds As CZaiKamokuZandakaData, ByVal naibuID As Integer, ByVal yosoKbn As String, ByVal bspl As String, ByVal zandaka13 As Decimal)
            Dim r = ds.C_ZaiKamokuZandaka.NewC_ZaiKamokuZandakaRow()
            r.KamokuNaibuID = naibuID
            r.YosoKbn = yosoKbn
            r.BSPLKbn = bspl
            r.TotalSeifuKbn = "P"
            r.Zandaka13 = zandaka13
            r.KishuZandaka = 0D
            ds.C_ZaiKamokuZandaka.AddC_ZaiKamokuZandakaRow(r)
        End Sub

        Private Shared Function Balances() As CZaiKamokuZandakaData
            Dim ds As New CZaiKamokuZandakaData()
            AddRow(ds, 1, "11", "B", 1000D)   ' asset
            AddRow(ds, 2, "21", "B", 600D)    ' liability
            AddRow(ds, 3, "31", "B", 100D)    ' retained earnings
            AddRow(ds, 4, "41", "P", 300D)    ' revenue
            Return ds
        End Function

        <Fact>
        Public Sub NextYearOpensWithBalancesAndTheProfitInRetainedEarnings()
            Dim context As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            context.User.UserID = "zai01"
            context.Komonsaki.NaibuID = 1
            context.Komonsaki.Kubun = 0
            Dim info As New ZaiFw2YokukiKishuZanCalcInfoData()
            info.TokiKanjoKamokuZandakaDs = Balances()
            info.YokukiKanjoKamokuZandakaDs = Balances()
            info.TokiHojoKamokuZandakaDs = New CZaiKamokuZandakaData()
            info.YokukiHojoKamokuZandakaDs = New CZaiKamokuZandakaData()

            Dim result = New ZaiFw2ZandakaCalcLogic().YokukiKishuZanCalc(context, info)

            Dim opening = result.YokukiKanjoKamokuZandakaDs.C_ZaiKamokuZandaka.OrderBy(Function(r) r.KamokuNaibuID).Select(Function(r) r.KishuZandaka).ToArray()
            Assert.Equal(New Decimal() {1000D, 600D, 400D, 0D}, opening)
        End Sub

    End Class

End Namespace
