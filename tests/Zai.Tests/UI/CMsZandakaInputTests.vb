Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The balance input (003 frmZaiMsZandakaInput, menu mnuMsZandakaInput): opening balances typed for 現金 (111) and
''' 買掛金 (311), 50,000 each so debit and credit agree, are saved as the accounts' opening balances of the current
''' year when the screen closes (M_ZaiKamokuZandaka.KishuZandaka, KiKbn 1). The balance rows are removed at the end.
''' </summary>
<Collection("Database")>
Public Class CMsZandakaInputTests

    <Fact>
    Public Sub CloseStoresTheTypedOpeningBalances()
        Dim stored As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                job.Run("mnuMsZandakaInput", Sub(screen)
                                                 TypeOpeningBalances(screen)
                                                 screen.Close()
                                                 Application.DoEvents()
                                             End Sub)
                Using cmd As New SqlCommand("SELECT KamokuNaibuID, KishuZandaka FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID IN (1, 4) AND KiKbn = '1' ORDER BY KamokuNaibuID", con)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored.Add(String.Format("{0} {1:0}", reader(0), reader(1)))
                        End While
                    End Using
                End Using
            Finally
                Using cmd As New SqlCommand("DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID IN (1, 4)", con)
                    cmd.ExecuteNonQuery()
                End Using
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        ' 111 is the account with internal ID 1, 311 the one with 4.
        Assert.Equal(New String() {"1 50000", "4 50000"}, stored.ToArray())
    End Sub

    ''' <summary>
    ''' 01-37: 111's opening balance typed alone (50,000, no credit to match) and the screen closed: the mismatch is told with
    ''' the question its Yes answers (going back to the input, which keeps the screen), and No saves the balance and closes.
    ''' </summary>
    <Fact>
    Public Sub AnUnbalancedCloseAsksToGoBackAndNoSaves()
        Dim stored As New List(Of String)()
        Dim job As New BMenuJob(Function(f) TypeOf f IsNot FormBase AndAlso BMenuJob.No(f))
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                job.Run("mnuMsZandakaInput", Sub(screen)
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtKamokuZandakaTsuki", True).Single(), JalnorexSheetEx)
                                                 Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
                                                 Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = "111")
                                                 sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(4, row)
                                                 sheet.EditState = True
                                                 view.EditingControl.Text = "50000"
                                                 sheet.EditState = False
                                                 Application.DoEvents()
                                                 screen.Close()
                                                 Application.DoEvents()
                                             End Sub)
                Using cmd As New SqlCommand("SELECT KamokuNaibuID, KishuZandaka FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 1 AND KiKbn = '1'", con)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored.Add(String.Format("{0} {1:0}", reader(0), reader(1)))
                        End While
                    End Using
                End Using
            Finally
                Using cmd As New SqlCommand("DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 1", con)
                    cmd.ExecuteNonQuery()
                End Using
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Contains(job.Messages, Function(m) m.Contains("50,000") AndAlso m.Contains("一致しません。入力に戻って修正しますか？"))
        Assert.Equal(New String() {"1 50000"}, stored.ToArray())
    End Sub

    ''' <summary>
    ''' 01-37's print (F9 出力指示, frmZaiMsZandakaOutput): with the opening balances typed, 月別 for April and then 連月
    ''' each print the balance list (PDF) with 現金's 50,000.
    ''' </summary>
    <Fact>
    Public Sub BothStylesPrintTheTypedBalances()
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiMsZandakaOutput" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    DirectCast(f.Controls.Find("uclMonthShitei", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 4
                                    BMenuJob.Press(f, 9)
                                    DirectCast(f.Controls.Find("optOutputStyle1", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Dim tangetsu As String() = Nothing, rengetsu As String() = Nothing
        Try
            rengetsu = Printed.Reports("ZaiMsZandakaRengetsuOutputEdit",
                                       Sub() tangetsu = Printed.Reports("ZaiMsZandakaTangetsuOutputEdit",
                                                                        Sub() job.Run("mnuMsZandakaInput", Sub(screen)
                                                                                                               TypeOpeningBalances(screen)
                                                                                                               BMenuJob.Press(screen, 9)
                                                                                                           End Sub)))
        Finally
            Db.Exec("DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID IN (1, 4)")
        End Try
        Assert.Empty(job.Errors)
        Dim text As String = Assert.Single(tangetsu)
        Assert.Contains("4月分", text)
        Assert.Contains("TextBox KamokuName: 現金", text)
        Assert.Contains("TextBox TogetsuZandaka: 50,000", text)
        text = Assert.Single(rengetsu)
        Assert.Contains("TextBox KamokuName: 現金", text)
        Assert.Contains("TextBox Zandaka1: 50,000", text)
        Assert.Empty(Printed.PastTheEdge(text))
    End Sub

    ''' <summary>
    ''' 01-37, 経過月の残高入力 with 14 typed into the month and F9, then F12: each says only 月の範囲が正しくありません。 (the
    ''' month's check runs no handler of the screen with 14), the focus stays in the month and the screen stays open.
    ''' </summary>
    <Fact>
    Public Sub F9AndF12WithMonth14SayOnlyTheRangeMessage()
        Dim job As New BMenuJob(Function(f) False)
        Dim said As String() = Nothing
        Dim focused, open As Boolean
        job.Run("mnuMsZandakaInput", Sub(screen)
                                         DirectCast(screen.Controls.Find("optInputMethod1", True).Single(), RadioButton).PerformClick()
                                         Application.DoEvents()
                                         Dim month As Control = screen.Controls.Find("uclKeikaTsuki", True).Single().Controls.Find("txtTsukiAppoint", True).Single()
                                         BMenuJob.Type(month, "14")
                                         BMenuJob.Press(screen, 9)
                                         BMenuJob.Press(screen, 12)
                                         said = job.Messages.ToArray()
                                         focused = month.Focused
                                         open = Not screen.IsDisposed AndAlso screen.Visible
                                     End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal(New String() {"OK 月の範囲が正しくありません。", "OK 月の範囲が正しくありません。"}, said)
        Assert.True(focused, "the focus left the month")
        Assert.True(open, "the screen closed")
    End Sub

    ''' <summary>01-37: Return goes from balance to balance (the 借方/貸方 columns are locked): 50,000 typed on 現金 (111), Return,
    ''' 70,000 typed goes into the next account's balance.</summary>
    <Fact>
    Public Sub ReturnGoesFromBalanceToBalance()
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuMsZandakaInput", Sub(screen)
                                         Dim sheet = DirectCast(screen.Controls.Find("shtKamokuZandakaTsuki", True).Single(), JalnorexSheetEx)
                                         Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = "111")
                                         sheet.Focus()
                                         sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(4, row)
                                         PMsPage01JobTests.KeyIn(screen, "50000~70000~")
                                         shown = sheet(0, row + 1).Text & " " & sheet(4, row + 1).Text
                                     End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal("131 70000", shown)
    End Sub

    ''' <summary>Types 50,000 as the opening balance of 現金 (111) and of 買掛金 (311) on the month sheet.</summary>
    Private Shared Sub TypeOpeningBalances(ByVal screen As Form)
        Dim sheet = DirectCast(screen.Controls.Find("shtKamokuZandakaTsuki", True).Single(), JalnorexSheetEx)
        Dim view As DataGridView = sheet.Controls.OfType(Of DataGridView)().Single()
        For Each code As String In {"111", "311"}
            Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = code)
            ' Column 4 is the opening balance (期首残高) of the month sheet.
            sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(4, row)
            sheet.EditState = True
            view.EditingControl.Text = "50000"
            sheet.EditState = False
            Application.DoEvents()
        Next
    End Sub

End Class
