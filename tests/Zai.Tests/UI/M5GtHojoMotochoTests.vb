Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Gt.UI

Namespace UI

    ''' <summary>
    ''' The sub-ledger output screen (038 frmZaiGtHojoMotochoOutput, mnuGtHojoMotochoOutput): its
    ''' 当期 / 翌期 options set the period both month boxes read their months from — the current
    ''' period (KiKbn.Toki) for 当期, the next one (Yokuki) for 翌期.
    ''' </summary>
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

    End Class

End Namespace
