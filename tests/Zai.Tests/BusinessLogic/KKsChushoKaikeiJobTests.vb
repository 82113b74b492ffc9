Imports Jalnorex.Ixvorio.Framework.UI

Namespace BusinessLogic

    ''' <summary>
    ''' 09-33 中小会計要領チェックリスト (mnuKsChushoKaikeiOutput, 006 frmZaiKsChushoKaikeiYoryoCheckListOutput): the
    ''' submission date typed into its date box, F9 with its one output (Excel): the checklist prints the client's fiscal year, the date and the
    ''' office that prepares it.
    ''' </summary>
    <Collection("Database")>
    Public Class KKsChushoKaikeiJobTests

        <Fact>
        Public Sub ChecklistPrintsTheFiscalYearTheDateAndTheOffice()
            Dim job As New BMenuJob(Function(f) False)
            Dim reports As String() = Printed.Reports("ZaiKsChushoKaikeiOutputEdit",
                Sub() job.Run("mnuKsChushoKaikeiOutput", Sub(screen)
                                                             Dim d As JalnorexDateTimeEditor2 = DirectCast(screen.Controls.Find("txtTeishutsuDate", True).Single(), JalnorexDateTimeEditor2)
                                                             d.cmbEra.Text = "令和" : d.cmbYear.Text = "9" : d.cmbMonth.Text = "5" : d.cmbDay.Text = "20"
                                                             BMenuJob.Press(screen, 9)
                                                         End Sub))
            Assert.Empty(job.Errors)
            Dim text As String = Assert.Single(reports)
            Assert.Contains("令和 9年 5月20日", text)
            Assert.Contains("令和 8年 4月 1日", text)
            Assert.Contains("テスト会計事務所", text)
        End Sub

    End Class

End Namespace
