Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway

''' <summary>
''' The additional information setting (003 frmZaiMsFukaJohoSettei, menu mnuMsFukaJohoSettei): with the
''' account breakdown chosen, 帳表別設定 asks to create the additional information first; answered Yes, the
''' statements open, and on the first one's 設定 an account code typed with the keys on a new line of its account
''' list (frmZaiMsKamokuSettei) adds that account, its name shown, the list still a page of (blank) lines; closed, the
''' choice is saved in the basic information and the account with the statement.
''' </summary>
<Collection("Database")>
Public Class CMsFukaJohoSetteiTests

    <Fact>
    Public Sub ChoosingTheBreakdownAskedYesSavesTheChoice()
        Dim context = Program.CreateMenu().UserContext
        Try
            Dim closed As Boolean = False, shown As String = Nothing, added As String() = Nothing, lines As Integer
            Dim button = Function(f As Form, name As String) DirectCast(f.Controls.Find(name, True).Single(), Button)
            Dim job As New BMenuJob(Function(f)
                                        Select Case f.Name
                                            Case "frmZaiMsChohyoSetteiKus"
                                                ' 設定 once the answer of this dialog is over (the account dialog it opens is answered in turn), then 確認
                                                f.BeginInvoke(New Action(Sub()
                                                                             BMenuJob.Click(f.Controls.Find("shtUchiwakeshoName", True).Single(), 2, 0)
                                                                             button(f, "btnBaseAffirmation").PerformClick()
                                                                         End Sub))
                                                Return True
                                            Case "frmZaiMsKamokuSettei"
                                                ' 普通預金 added by 追加, 135 typed on the next line
                                                Dim list = DirectCast(f.Controls.Find("dgdUchiwakekamokuList", True).Single(), GrapeCity.Win.ElTabelle.MultiRowSheet)
                                                BMenuJob.Click(f.Controls.Find("dgdKanjoKamokuList", True).Single(), 0, 1)
                                                button(f, "btnTsuika").PerformClick()
                                                Application.DoEvents()
                                                BMenuJob.Click(list, 0, 1)
                                                BMenuJob.GridView(list).Focus()
                                                J02SwJobTests.Keyboard(f, "135~")
                                                ' each list as its user sees it: the added account the same in both, 135 on the next line
                                                Dim seen = Function(g As Control, row As Integer) String.Join("|", BMenuJob.GridView(g).Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText & "=" & Convert.ToString(BMenuJob.GridView(g)(c.Index, row).FormattedValue)))
                                                shown = seen(list, 1)
                                                added = {seen(f.Controls.Find("dgdKanjoKamokuList", True).Single(), 1), seen(list, 0)}
                                                lines = BMenuJob.GridView(list).RowCount
                                                button(f, "btnEntry").PerformClick()
                                                Return True
                                        End Select
                                        Return False
                                    End Function)
            job.Run("mnuMsFukaJohoSettei", Sub(frm)
                                               DirectCast(frm.Controls.Find("optKamokuUchiwakeInfoKbn1", True)(0), RadioButton).Checked = True
                                               button(frm, "btnKamokuChohyobetsuSettei").PerformClick()
                                               Application.DoEvents()
                                               frm.Close()
                                               Application.DoEvents()
                                               closed = frm.IsDisposed
                                           End Sub)
            Assert.Empty(job.Errors)
            Assert.True(closed, "the screen did not close")
            Assert.True(job.Messages.Any(Function(m) m.Contains("付加情報を作成します。")), "the close asked nothing: " & String.Join(" | ", job.Messages))

            Dim saved = New ZaiMsFukaJohoSetteiBusinessLogicGW().GetData(context)
            Assert.True(saved.ZaiBasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn)
            Assert.Equal("科目コード=135|表示名称=売掛金", shown)
            Assert.Equal(added(0), added(1))
            Assert.True(lines >= 16, "the list kept " & lines & " lines, not its page of blank ones")
            Assert.Equal(1, saved.ZaiFukaInfoKamokuSetteiData.C_ZaiFukaInfoKamokuSettei.Select("KamokuCode = 135 AND ShiyoKbn = '1'").Length)
        Finally
            Dim data = New ZaiMsFukaJohoSetteiBusinessLogicGW().GetData(context)
            data.ZaiBasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn = False
            Call New ZaiMsFukaJohoSetteiBusinessLogicGW().SetData(context, data, True, False)
            Call New ZaiFukaInfoKamokuSetteiDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
            Call New ZaiFukaInfoShiyoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
        End Try
    End Sub

    ''' <summary>
    ''' With the account breakdown chosen and nothing created yet, closing asks to create the additional information;
    ''' answered No, the screen stays open and still holds its lock (its row of T_FwkExclusion) while it does.
    ''' </summary>
    <Fact>
    Public Sub CloseAnsweredNoKeepsTheScreenAndItsLock()
        Dim stillOpen As Boolean = False, held As Integer = -1, kept As Integer = -2
        Dim locks As Func(Of Integer) = Function() CInt(Db.Scalar("SELECT COUNT(*) FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1"))
        Dim job As New BMenuJob(Function(f) Not TypeOf f Is Jalnorex.Ixvorio.Framework.UI.FormBase AndAlso BMenuJob.No(f))
        job.Run("mnuMsFukaJohoSettei", Sub(frm)
                                           held = locks()
                                           DirectCast(frm.Controls.Find("optKamokuUchiwakeInfoKbn1", True)(0), RadioButton).Checked = True
                                           frm.Close()
                                           Application.DoEvents()
                                           stillOpen = Not frm.IsDisposed AndAlso frm.Visible
                                           kept = locks()
                                       End Sub)
        Assert.Empty(job.Errors)
        Assert.True(job.Messages.Any(Function(m) m.Contains("付加情報を作成します。")), "the close asked nothing: " & String.Join(" | ", job.Messages))
        Assert.True(stillOpen, "the screen closed")
        Assert.True(held > 0, "the screen took no lock")
        Assert.Equal(held, kept)
    End Sub

End Class
