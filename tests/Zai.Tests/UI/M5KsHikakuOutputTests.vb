Imports Jalnorex.Ixvorio.Zai.Ks.UI

Namespace UI

    ''' <summary>
    ''' The comparison closing-statement output screen (006 frmZaiKsHikakuOutput, opened from the
    ''' comparison statement input, mnuKsHikakuKessanshoInput): for a quarterly closing (KessanKbn 2, as
    ''' frmZaiKsInputShiji sets it) the prior-period column is fixed to the same month of the prior
    ''' year; for an annual closing the choice stays open.
    ''' </summary>
    <Collection("Database")>
    Public Class M5KsHikakuOutputTests

        <Theory>
        <InlineData(2, False)>
        <InlineData(0, True)>
        Public Sub QuarterlyClosingFixesThePriorColumnToTheSameMonth(ByVal kessanKbn As Integer, ByVal choiceOpen As Boolean)
            Dim context = Program.CreateMenu().UserContext
            Dim panelEnabled As Boolean
            Dim sameMonth As Boolean
            UiThread.Run(Sub()
                             Using frm As New frmZaiKsHikakuOutput()
                                 frm.UserContext = context
                                 frm.DataHolder = New ZaiKsInputHolder() With {.KessanKbn = kessanKbn, .FromOutputMonth = 4, .ToOutputMonth = 6}
                                 frm.Show()
                                 Application.DoEvents()
                                 panelEnabled = frm.Controls.Find("pnlZenkiranOutput", True)(0).Enabled
                                 sameMonth = DirectCast(frm.Controls.Find("optZenkiranOutput1", True)(0), RadioButton).Checked
                                 frm.Close()
                             End Using
                         End Sub)
            Assert.Equal(choiceOpen, panelEnabled)
            If Not choiceOpen Then Assert.True(sameMonth)
        End Sub

    End Class

End Namespace
