Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Namespace Data

    ''' <summary>
    ''' ZaiBmInputResultData (001): the department account balances and the department sub-account
    ''' balances are two holders; setting one keeps the other.
    ''' </summary>
    Public Class BmInputResultDataTests

        <Fact>
        Public Sub AccountAndSubAccountBalancesAreHeldApart()
            Dim kamoku As New ZaiBumonHojoKamokuZandakaData()
            Dim hojo As New ZaiBumonHojoKamokuZandakaData()
            Dim result As New ZaiBmInputResultData() With {.BumonKamokuZandaka = kamoku, .BumonHojoKamokuZandaka = hojo}

            Assert.Same(kamoku, result.BumonKamokuZandaka)
            Assert.Same(hojo, result.BumonHojoKamokuZandaka)
        End Sub

    End Class

End Namespace
