Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The tax-rate display setting of 019 (mnuSpSetShohizeiritsu, frmZaiSpSetShohizeiritsu): the screen itself reads the
''' Ver31 option licence in its Load, and without it (the seed grants none) it shows the rates of each period but
''' offers no rate's display choice (ガイド表示): the screen's own refusal, which stays in force.
''' </summary>
<Collection("Database")>
Public Class BSpSetShohizeiritsuJobTests

    <Fact>
    Public Sub ShowsTheRatesButOffersNoDisplayChoiceWithoutTheVer31Licence()
        Dim rates As New List(Of Decimal)()
        Dim offered As New List(Of Boolean)()
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSpSetShohizeiritsu", Sub(screen)
                                             Dim period As Control = screen.Controls.Find("uclZeiritsuSettei1", True).Single()
                                             For i As Integer = 1 To 8
                                                 rates.Add(CDec(DirectCast(period.Controls.Find("txtZeiritsu" & i, True).Single(), JalnorexNumericEditor).Value))
                                                 offered.Add(period.Controls.Find("chkDisplay" & i, True).Single().Enabled)
                                             Next
                                         End Sub)
        Assert.Empty(job.Errors)
        Assert.Contains(10D, rates)
        Assert.Contains(8D, rates)
        Assert.DoesNotContain(True, offered)
    End Sub

End Class
