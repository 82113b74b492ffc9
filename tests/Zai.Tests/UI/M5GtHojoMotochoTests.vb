Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI

Namespace UI

    ''' <summary>
    ''' The sub-ledger output screen (038 frmZaiGtHojoMotochoOutput, mnuGtHojoMotochoOutput): its
    ''' 当期 / 翌期 options set the period both month boxes read their months from — the current
    ''' period (KiKbn.Toki) for 当期, the next one (Yokuki) for 翌期.
    ''' </summary>
    <Collection("Database")>
    Public Class M5GtHojoMotochoTests

        <Fact>
        Public Sub PeriodOptionSetsTheMonthBoxesPeriod()
            Dim fromKbn As ZaiFwConst.KiKbn
            Dim toKbn As ZaiFwConst.KiKbn
            Dim nextKbn As ZaiFwConst.KiKbn
            UiThread.Run(Sub()
                             Using frm As New frmZaiGtHojoMotochoOutput()
                                 Dim touki = DirectCast(frm.Controls.Find("optOutputKbn0", True)(0), RadioButton)
                                 Dim yokuki = DirectCast(frm.Controls.Find("optOutputKbn1", True)(0), RadioButton)
                                 Dim fromMonth = DirectCast(frm.Controls.Find("uclFromOutputMonth", True)(0), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor)
                                 Dim toMonth = DirectCast(frm.Controls.Find("uclToOutputMonth", True)(0), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor)
                                 yokuki.Checked = True
                                 nextKbn = fromMonth.KiKbn
                                 touki.Checked = True
                                 fromKbn = fromMonth.KiKbn
                                 toKbn = toMonth.KiKbn
                             End Using
                         End Sub)
            Assert.Equal(ZaiFwConst.KiKbn.Yokuki, nextKbn)
            Assert.Equal(ZaiFwConst.KiKbn.Toki, fromKbn)
            Assert.Equal(ZaiFwConst.KiKbn.Toki, toKbn)
        End Sub

        ''' <summary>
        ''' 02-53 F9 for April with no account that uses sub-accounts (the seed's), over April's voucher 普通預金 / 売上高:
        ''' the screen says there is nothing to print (answered No to the empty form) and prints no account's ledger.
        ''' </summary>
        <Fact>
        Public Sub NoAccountWithSubAccountsLeavesNothingToPrint()
            Dim result = J02GtOutputJobTests.Print("mnuGtHojoMotochoOutput", "ZaiGtHojoMotochoOutputEditControl", "uclFromOutputMonth uclToOutputMonth", answer:=AddressOf BMenuJob.No)
            Assert.True(result.Errors.Count = 0, String.Join(Environment.NewLine, result.Errors))
            Assert.Contains(result.Messages, Function(m) m.Contains("出力するデータがありません。"))
            Assert.Null(result.Text)
        End Sub

        ''' <summary>
        ''' 02-53 with an account code of no account typed into the first 除外科目 box and Enter: one 科目コードが正しくありません。
        ''' for the one Enter (before the close, which validates the box again), and the box keeps the code for typing over.
        ''' </summary>
        <Fact>
        Public Sub AWrongAccountCodeAndEnterSayItOnce()
            Dim kept As String = Nothing, said As Integer
            Dim job As New BMenuJob(Function(f) False)
            job.Run("mnuGtHojoMotochoOutput", Sub(screen)
                                                  Dim box As Control = screen.Controls.Find("uclKamokuHojoCode1", True).Single().Controls.Find("txtKamokuCode", True).OfType(Of Jalnorex.Ixvorio.Framework.UI.JalnorexTextEditor)().Single()
                                                  box.Focus()
                                                  Application.DoEvents()
                                                  J02SwJobTests.Keyboard(screen, "999~")
                                                  Application.DoEvents()
                                                  kept = box.Text
                                                  said = job.Messages.Where(Function(m) m.Contains("科目コードが正しくありません。")).Count()
                                              End Sub)
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
            Assert.Equal(1, said)
            Assert.Equal("999", kept)
        End Sub

    End Class

End Namespace
