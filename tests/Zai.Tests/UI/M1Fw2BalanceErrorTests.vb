Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.UI

''' <summary>
''' The balance-error dialog (058 frmZaiFw2BalanceError) that the trial-balance and closing-statement
''' outputs (038, 006, 083) show when assets and liabilities plus net assets differ: it lists the months
''' out of balance, and the outputs that go on only on OK offer Cancel to stop; 083's (CallsForm 4),
''' which ignores the answer, only informs.
''' </summary>
Public Class M1Fw2BalanceErrorTests

    <Fact>
    Public Sub BalanceErrorDialogListsTheOutOfBalanceMonthsAndOffersCancel()
        Dim check As New CZaiBalanceCheckData()
        AddRow(check, 4, 1000D, 1000D)
        AddRow(check, 5, 1000D, 980D)
        Dim rows As Integer = -1
        Dim cancelShown As Boolean = False
        Dim cancelShownForInfo As Boolean = True
        UiThread.Run(Sub()
                         Using f As New frmZaiFw2BalanceError()
                             f.CallsForm = 2
                             f.BalanceCheck = check
                             f.Show()
                             Application.DoEvents()
                             Dim grid As DataGridView = CType(f.Controls.Find("dgdBalanceError", True).Single(), DataGridView)
                             rows = grid.Rows.Count
                             cancelShown = f.Controls.Find("btnCancel", True).Single().Visible
                         End Using
                         Using f As New frmZaiFw2BalanceError()
                             f.CallsForm = 4
                             f.BalanceCheck = check
                             f.Show()
                             Application.DoEvents()
                             cancelShownForInfo = f.Controls.Find("btnCancel", True).Single().Visible
                         End Using
                     End Sub)
        Assert.Equal(1, rows)
        Assert.True(cancelShown)
        Assert.False(cancelShownForInfo)
    End Sub

    Private Shared Sub AddRow(check As CZaiBalanceCheckData, tsuki As Integer, shisan As Decimal, fusaiJunshisan As Decimal)
        Dim r As CZaiBalanceCheckData.C_ZaiBalanceCheckRow = check.C_ZaiBalanceCheck.NewC_ZaiBalanceCheckRow()
        r.Tsuki = tsuki
        r.Shisannobu1 = shisan
        r.FusaiJunshisannobu1 = fusaiJunshisan
        r.Sagaku1 = shisan - fusaiJunshisan
        r.Shisannobu2 = shisan
        r.FusaiJunshisannobu2 = fusaiJunshisan
        r.Sagaku2 = shisan - fusaiJunshisan
        r.BalanceErrorKbn = If(shisan = fusaiJunshisan, 0, 1)
        check.C_ZaiBalanceCheck.AddC_ZaiBalanceCheckRow(r)
    End Sub

End Class
