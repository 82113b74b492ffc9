' Drives the cash-flow adjustment amount screen from the menu and checks what reaches the database
' or the printed report. Each test first puts an input-kind account (ChoseiKamokuKbn "1") into
' M_ZaiCFChoseiKamoku, through the DAC or by SQL, runs the screen, and removes the account in a
' Finally, so a failing step still leaves the table as it was. The first test runs its form code
' on the shared UI thread and hands back a failure text instead of asserting there. The others go
' through BMenuJob and CCfCashFlowOn.Run.
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The cash-flow adjustment amounts (048 frmZaiCfChoseiInput, menu mnuCfChoseiInput): an amount typed
''' for an input-kind adjustment account (ChoseiKamokuKbn "1") is saved as that account's amount when
''' the screen closes. The test writes the account under the seeded category '01' through the
''' program's DAC and removes it at the end.
''' </summary>
<Collection("Database")>
Public Class M3CfChoseiInputTests

    ''' <summary>
    ''' The shared UI thread that the first test's form code runs on; ui.Run is given a 90-second
    ''' limit below.
    ''' </summary>
    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub ClosingSavesTheTypedAmountOfTheInputAccount()
        ' This menu is created only for its UserContext; its JimushoID and NaibuID key the new
        ' row, the later select and the delete.
        Dim context = Program.CreateMenu().UserContext
        Dim chosei As New ZaiCFChoseiKamokuData()
        Dim row As DataRow = chosei.M_ZaiCFChoseiKamoku.NewRow()
        row("JimushoID") = context.JimushoID
        row("NaibuID") = context.Komonsaki.NaibuID
        row("ChoseiInputKbn") = "01"
        row("ChoseiKamokuNaibuID") = 1
        row("DisplayOrder") = 1
        row("ChoseiKamokuCode") = "0001"
        row("ChoseiKamokuName") = "調整入力"
        row("ChoseiKamokuKbn") = "1"
        row("DeleteKahiKbn") = True
        row("Biko") = ""
        row("Kingaku") = 0D
        chosei.M_ZaiCFChoseiKamoku.Rows.Add(row)
        ' The insert must report one row. It runs before the Try, so a failed insert stops the
        ' test without reaching the delete.
        Assert.Equal(1, New ZaiCFChoseiKamokuDac().InsertInfo(chosei))
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   ' Open forms are recorded first, so the new screen
                                                   ' can be told apart from forms that were already
                                                   ' open.
                                                   Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                                   FormController.Instance.Open("frmZaiCfChoseiInput", menu, Nothing)
                                                   Application.DoEvents()
                                                   ' Single throws if the screen did not open, or if
                                                   ' more than one new form of that name is open.
                                                   Dim frm As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiCfChoseiInput")
                                                   Dim sheet = DirectCast(frm.Controls.Find("shtChoseiKamokuList", True)(0), JalnorexSheetEx)
                                                   ' The indexer takes column then row, so this reads
                                                   ' the code in the first row. A text is returned
                                                   ' instead of asserting, because assertions belong on
                                                   ' the test thread.
                                                   If sheet.MaxRows = 0 OrElse sheet(0, 0).Text <> "0001" Then
                                                       frm.Close()
                                                       Return "the sheet doesn't list the account (" & sheet.MaxRows & " rows)"
                                                   End If
                                                   ' Column 2 is the amount (ColKingaku); Load makes it the active cell.
                                                   sheet(2, 0).Text = "5000"
                                                   ' Closing is the step that saves the amount the
                                                   ' assertion checks.
                                                   frm.Close()
                                                   Application.DoEvents()
                                               Finally
                                                   ' The menu is closed even after a failure, so no
                                                   ' menu is left open on the shared thread for later
                                                   ' tests.
                                                   menu.Close()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            ' The client's rows are read back; a count of one expects the test's account to be the
            ' client's only adjustment account.
            Dim saved = DirectCast(New ZaiCFChoseiKamokuDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiCFChoseiKamokuData).M_ZaiCFChoseiKamoku
            Assert.Equal(1, saved.Count)
            Assert.Equal(5000D, CDec(saved(0)("Kingaku")))
        Finally
            ' DeleteInfo removes every adjustment account of the client, keyed only by JimushoID
            ' and NaibuID.
            Call New ZaiCFChoseiKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
        End Try
    End Sub

    ''' <summary>
    ''' 出力指示 (F9) of 08-32 from its menu button: the print dialog's PDF and 印刷 (F9) print the adjustment check list
    ''' (ZaiCfChoseiKakuninHyoOutputEdit) with the test's input-kind account and its kind's short name (入力). The account is
    ''' removed at the end.
    ''' </summary>
    <Fact>
    Public Sub PrintNamesTheAccountsKind()
        Dim reports As String() = Nothing
        ' Forms without optPdf are left alone; the print dialog gets PDF chosen and F9 pressed.
        ' Both cases return False.
        Dim job As New BMenuJob(Function(f)
                                    If Not f.Controls.Find("optPdf", True).Any() Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Try
            ' ChoseiKamokuNaibuID 9832 and code 0098 mark this row, so the Finally deletes only
            ' it.
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamoku (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku) VALUES ('0001', 1, '01', 9832, 98, '0098', N'M3確認科目', '1', 1, '', 0)")
            ' Reports collects the ZaiCfChoseiKakuninHyoOutputEdit reports printed while F9 is
            ' pressed on the screen.
            CCfCashFlowOn.Run("1", Sub() reports = Printed.Reports("ZaiCfChoseiKakuninHyoOutputEdit", Sub() job.Run("mnuCfChoseiInput", Sub(screen) BMenuJob.Press(screen, 9))))
        Finally
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiKamokuNaibuID = 9832")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        ' Exactly one report must have been printed.
        Dim report As String = Assert.Single(reports)
        Assert.Contains("ChoseiKamokuName: M3確認科目", report)
        ' Kind "1" must print as 入力.
        Assert.Contains("ChoseiKamokuKbn: 入力", report)
    End Sub

    ''' <summary>
    ''' 08-32 by the keys: the row of an input-kind account is locked but for its amount (SetColorAndEditing): 12 typed
    ''' into its 備考 is not taken, 34 typed into its 金額 is.
    ''' </summary>
    <Fact>
    Public Sub ALockedRowTakesTypingInItsAmountOnly()
        Dim shown As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamoku (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku) VALUES ('0001', 1, '01', 9833, 99, '0099', N'M3入力科目', '1', 1, '', 0)")
            CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfChoseiInput", Sub(screen)
                                                                          Dim sheet = DirectCast(screen.Controls.Find("shtChoseiKamokuList", True).Single(), JalnorexSheetEx)
                                                                          ' The row is found by its code in column 0 rather
                                                                          ' than by a fixed position.
                                                                          Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = "0099")
                                                                          sheet.Focus()
                                                                          ' Column 3 (備考) is typed first, then column 2 (金額),
                                                                          ' so the locked cell is tried before the open one.
                                                                          For Each typed In {New With {.Column = 3, .Keys = "12"}, New With {.Column = 2, .Keys = "34"}}
                                                                              sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(typed.Column, row)
                                                                              J02SwJobTests.Keyboard(screen, typed.Keys)
                                                                          Next
                                                                          ' Making 備考 the active cell again leaves the amount
                                                                          ' cell before both texts are read.
                                                                          sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(3, row)
                                                                          shown = sheet(3, row).Text & "|" & sheet(2, row).Text
                                                                      End Sub))
        Finally
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiKamokuNaibuID = 9833")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        ' An empty 備考 and 34 in 金額 give "|34".
        Assert.Equal("|34", shown)
    End Sub

End Class
