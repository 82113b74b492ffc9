Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

Namespace UI

    ''' <summary>
    ''' The job of mnuSwShiwakeOverlapCheck (frmZaiSwShiwakeOverlapCheck, whose .vb came into the build this
    ''' session): of two vouchers that repeat each other, the one the user ticks is deleted (084
    ''' ZaiSwShiwakeOverlapCheckBusinessLogic.DeleteDenpyo: marked deleted, with its history, then the balances
    ''' recalculated from that month); the other stays. Seeded client, January 2027 (month 10), vouchers
    ''' written through the program's journal and history DACs.
    ''' </summary>
    <Collection("Database")>
    Public Class M2SwShiwakeOverlapCheckTests

        Private Shared Function Context() As UserContextData
            Dim user As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            user.User.UserID = "zai01"
            user.Komonsaki.NaibuID = 1
            user.Komonsaki.FromJigyoNendo = New Date(2026, 4, 1)
            user.Komonsaki.ToJigyoNendo = New Date(2027, 3, 31)
            Return user
        End Function

        Private Shared Sub Voucher(ByVal serial As Integer, Optional ByVal history As Boolean = True, Optional ByVal kingaku As Decimal = 3300)
            Dim ds As New ZaiShiwakeDenpyoData()
            Dim row = ds.M_ZaiShiwakeDenpyo.NewM_ZaiShiwakeDenpyoRow()
            row.JimushoID = "0001"
            row.NaibuID = 1
            row.SerialNumber = serial
            row.DeleteKbn = False
            row.KessanKbn = "0"
            row.DenpyoDate = New Date(2027, 1, 25)
            row.KariKamokuNaibuID = 7
            row.KashiKamokuNaibuID = 1
            row.KariKazeiKbn = 0
            row.KashiKazeiKbn = 0
            row.KariZeiritsuKbn = "0"
            row.KashiZeiritsuKbn = "0"
            row.KariInputKbn = "0"
            row.KashiInputKbn = "0"
            row.Kingaku = kingaku
            row.Tekiyo = "overlap"
            ds.M_ZaiShiwakeDenpyo.AddM_ZaiShiwakeDenpyoRow(row)
            Call New ZaiShiwakeDenpyoDac().InsertInfo(ds, UserID:="zai01")
            ' A voucher entered through the journal screens has its first history row; the deletion adds the next one.
            If history Then Call New ZaiSwHistoryDac().InsertInfoToNewHistry(Context(), row, "1", "1")
        End Sub

        Private Shared Function IsDeleted(ByVal serial As Integer) As Boolean
            Return DirectCast(New ZaiShiwakeDenpyoDac().SelectInfo("0001", 1, serial), ZaiShiwakeDenpyoData).M_ZaiShiwakeDenpyo.Single().DeleteKbn
        End Function

        <Fact>
        Public Sub TheTickedRepeatIsDeletedAndTheOtherStays()
            Voucher(9811)
            Voucher(9812)
            Try
                Call New ZaiSwShiwakeOverlapCheckBusinessLogic().DeleteDenpyo(Context(), 10, False, New List(Of Integer) From {9812})

                Assert.False(IsDeleted(9811))
                Assert.True(IsDeleted(9812))
            Finally
                Call New ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9811)
                Call New ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9812)
            End Try
        End Sub

        ''' <summary>A ticked repeat that has no history row yet is deleted too, its history starting at 1.</summary>
        <Fact>
        Public Sub TheTickedRepeatWithoutHistoryIsDeleted()
            Voucher(9815)
            Voucher(9816, history:=False)
            Try
                Call New ZaiSwShiwakeOverlapCheckBusinessLogic().DeleteDenpyo(Context(), 10, False, New List(Of Integer) From {9816})

                Assert.False(IsDeleted(9815))
                Assert.True(IsDeleted(9816))
                Assert.Equal(1, CInt(Db.Scalar("SELECT Renban FROM M_ZaiHistory WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 9816")))
            Finally
                Call New ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9815)
                Call New ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9816)
                Db.Exec("DELETE FROM M_ZaiHistory WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (9815, 9816)")
            End Try
        End Sub

        ''' <summary>
        ''' The job as its user runs it: the menu button opens the screen, its conditions dialog answered with January and
        ''' OK, the screen lists the two vouchers that repeat each other as one group, each under the headings over the
        ''' sections (削除 an empty tick, 借方科目 741, 金額 3,300, 摘要 overlap); a click on the second voucher ticks it, and
        ''' F10 削除 (its question answered Yes) deletes that one alone.
        ''' </summary>
        <Fact>
        Public Sub TheDialogsMonthListsTheRepeatingVouchersAndTheTickedOneIsDeleted()
            Voucher(9813)
            Voucher(9814)
            Dim shown As String = Nothing, ticked As String = Nothing
            Dim deleted As Boolean() = Nothing
            Dim job As New BMenuJob(Function(f)
                                        If f.GetType().Name <> "frmZaiSwShiwakeOverlapCheckShiji" Then Return False
                                        DirectCast(f.Controls.Find("uclMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 1
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End Function)
            Try
                job.Run("mnuSwShiwakeOverlapCheck", Sub(screen)
                                                        Assert.Equal("frmZaiSwShiwakeOverlapCheck", screen?.GetType().Name)
                                                        Dim heading As DataGridView = BMenuJob.GridView(screen.Controls.Find("dgdHeaderArea", True).Single())
                                                        Dim list As Control = screen.Controls.Find("dgdShiwakeErrorList", True).Single(Function(g) BMenuJob.GridView(g).Rows.Cast(Of DataGridViewRow)().Any(Function(r) r.Cells.Cast(Of DataGridViewCell)().Any(Function(c) CStr(c.FormattedValue) = "overlap")))
                                                        Dim view As DataGridView = BMenuJob.GridView(list)
                                                        Dim under = Function(row As Integer) String.Join(",", {"削除", "借方科目", "金額", "摘要"}.Select(Function(word) word & "=" & CStr(view(Enumerable.Range(0, heading.ColumnCount).First(Function(c) CStr(heading(c, 0).FormattedValue) = word), row).FormattedValue)))
                                                        shown = under(0)
                                                        BMenuJob.Click(list, 5, 2)
                                                        ticked = under(2)
                                                        BMenuJob.Press(screen, 10)
                                                    End Sub)
                deleted = {IsDeleted(9813), IsDeleted(9814)}
            Finally
                Call New ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9813)
                Call New ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9814)
            End Try
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
            Assert.Equal("削除=□,借方科目=741,金額=3,300,摘要=overlap", shown)
            Assert.Equal("削除=■,借方科目=741,金額=3,300,摘要=overlap", ticked)
            Assert.Equal({False, True}, deleted)
        End Sub

        ''' <summary>
        ''' Two vouchers of no amount that repeat each other: the screen titles their group with its amount, 金額:0円, as it
        ''' titles a group of any other amount.
        ''' </summary>
        <Fact>
        Public Sub TheGroupOfRepeatingVouchersOfNoAmountIsTitledWithTheAmount()
            Voucher(9817, kingaku:=0)
            Voucher(9818, kingaku:=0)
            Dim titles As String() = Nothing
            Dim job As New BMenuJob(Function(f)
                                        If f.GetType().Name <> "frmZaiSwShiwakeOverlapCheckShiji" Then Return False
                                        DirectCast(f.Controls.Find("uclMonth", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 1
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End Function)
            Try
                job.Run("mnuSwShiwakeOverlapCheck", Sub(screen) titles = screen.Controls.Find("lblSerchPattern", True).Select(Function(l) l.Text).ToArray())
            Finally
                Call New ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9817)
                Call New ZaiShiwakeDenpyoDac().DeleteInfo("0001", 1, 9818)
                Db.Exec("DELETE FROM M_ZaiHistory WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (9817, 9818)")
            End Try
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
            Assert.Contains(titles, Function(t) t.Contains("金額:0円"))
        End Sub

    End Class

End Namespace
