Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The adjustment account input (048 frmZaiCfChoseiKamokuInput, menu mnuCfChoseiKamokuInput): a code and
''' name typed into the first category's empty row are saved when the screen closes, the code padded
''' to four digits, and the screen gives up the client's lock, so it opens again.
''' </summary>
<Collection("Database")>
Public Class M3CfChoseiKamokuInputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub ClosingSavesTheTypedAccountPaddedAndFreesTheLock()
        Dim context = Program.CreateMenu().UserContext
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   For Each pass As Integer In {1, 2}
                                                       Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                                       FormController.Instance.Open("frmZaiCfChoseiKamokuInput", menu, Nothing)
                                                       Application.DoEvents()
                                                       Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiCfChoseiKamokuInput" AndAlso f.Visible)
                                                       If frm Is Nothing Then Return "the screen did not open (pass " & pass & ")"
                                                       If pass = 1 Then
                                                           Dim sheet = DirectCast(frm.Controls.Find("shtChoseiKamokuList", True)(0), JalnorexSheetEx)
                                                           sheet(0, 0).Text = "12"
                                                           sheet(1, 0).Text = "調整テスト"
                                                       End If
                                                       frm.Close()
                                                       Application.DoEvents()
                                                       If Not frm.IsDisposed Then Return "the screen did not close (pass " & pass & ")"
                                                   Next
                                               Finally
                                                   menu.Close()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            Dim saved = DirectCast(New ZaiCFChoseiKamokuDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiCFChoseiKamokuData).M_ZaiCFChoseiKamoku.Rows.Cast(Of DataRow)().ToArray()
            Assert.Single(saved)
            Assert.Equal("01", CStr(saved(0)("ChoseiInputKbn")))
            Assert.Equal("0012", CStr(saved(0)("ChoseiKamokuCode")))
            Assert.Equal("調整テスト", CStr(saved(0)("ChoseiKamokuName")))
        Finally
            Call New ZaiCFChoseiKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
        End Try
    End Sub

    ''' <summary>
    ''' 08-42 from its menu button: a category no one has (99) typed into 調整入力区分 with Enter is refused with its
    ''' message, once, and loads no list of its own; 01 typed with Enter is taken; 終了 then closes without a change and
    ''' saves no row (the refused category's default row, kind 99 with 備考 財務より, was saved before), and the program
    ''' stays (the grid kept the refused box as its own: its next focus ended the program).
    ''' </summary>
    <Fact>
    Public Sub ARefusedCategoryLeavesNoRowOnClosing()
        Dim job As New BMenuJob(Function(f) False)
        Try
            CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfChoseiKamokuInput", Sub(screen)
                                                                                Dim box As Control = screen.Controls.Find("uclChoseiInputKbn", True).Single().Controls.Find("txtChoseiKbn", True).Single()
                                                                                For Each typed As String In {"99", "01"}
                                                                                    DirectCast(box, TextBoxBase).SelectAll()
                                                                                    BMenuJob.Type(box, typed)
                                                                                    box.PreProcessMessage(Message.Create(box.Handle, &H100, New IntPtr(CInt(Keys.Enter)), IntPtr.Zero))
                                                                                    Application.DoEvents()
                                                                                Next
                                                                                BMenuJob.Press(screen, 12)
                                                                            End Sub))
            Assert.Equal(1, job.Messages.Where(Function(m) m.Contains("調整入力区分が正しくありません")).Count())
            Assert.Equal(0, CInt(Db.Scalar("SELECT COUNT(*) FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiInputKbn <> '01'")))
            Assert.Equal(1, CInt(Db.Scalar("SELECT COUNT(*) FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1")))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Finally
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiInputKbn <> '01'")
        End Try
    End Sub

    ''' <summary>
    ''' 08-42 from its menu button, 0050 CHOSEI1 listed and clicked: 行追加 (F6) adds a row, where 60 typed with Return moves
    ''' on to the name and CHOSEI2 is typed with Return; 終了 saves the new row as 0060 CHOSEI2 and leaves 0050 CHOSEI1 as it was.
    ''' </summary>
    <Fact>
    Public Sub ARowAddedTakesItsCodeAndNameByReturn()
        Dim job As New BMenuJob(Function(f) False)
        Dim named As String = "SELECT ChoseiKamokuName FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiInputKbn = '01' AND ChoseiKamokuCode = @p0"
        Dim counted As String = "SELECT COUNT(*) FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiInputKbn = '01'"
        Dim before As Integer
        Try
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamoku (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku) VALUES ('0001', 1, '01', 9845, 9, '0050', N'CHOSEI1', '1', 1, '', 0)")
            before = CInt(Db.Scalar(counted))
            CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfChoseiKamokuInput", Sub(screen)
                                                                                Dim sheet = DirectCast(screen.Controls.Find("shtChoseiKamokuList", True).Single(), JalnorexSheetEx)
                                                                                sheet.Focus()
                                                                                BMenuJob.Click(sheet, 1, Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = "0050"))
                                                                                BMenuJob.Press(screen, 6)
                                                                                PMsPage01JobTests.KeyIn(screen, "60~CHOSEI2~")
                                                                                BMenuJob.Press(screen, 12)
                                                                            End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal("CHOSEI1", Db.Scalar(named, "0050"))
            Assert.Equal("CHOSEI2", Db.Scalar(named, "0060"))
            Assert.Equal(before + 1, CInt(Db.Scalar(counted)))
        Finally
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiInputKbn = '01' AND ChoseiKamokuCode IN ('0050', '0060')")
        End Try
    End Sub

    ''' <summary>
    ''' 08-42: 01 and Return in 調整入力区分 go into the grid, where 行追加 (F6) adds a row at once; 70 Return CHOSEI3 Return
    ''' fill it and 終了 saves it as 0070 CHOSEI3, the first row (0005 CHOSEI0) kept.
    ''' </summary>
    <Fact>
    Public Sub F6AfterReturnFromTheCategoryAddsTheRowTyped()
        Dim job As New BMenuJob(Function(f) False)
        Dim named As String = "SELECT ChoseiKamokuName FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiInputKbn = '01' AND ChoseiKamokuCode = @p0"
        Try
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamoku (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku) VALUES ('0001', 1, '01', 9846, 0, '0005', N'CHOSEI0', '1', 1, '', 0)")
            CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfChoseiKamokuInput", Sub(screen)
                                                                                DirectCast(screen.Controls.Find("txtChoseiKbn", True).Single(), TextBoxBase).SelectAll()
                                                                                PMsPage01JobTests.KeyIn(screen, "01~")
                                                                                BMenuJob.Press(screen, 6)
                                                                                PMsPage01JobTests.KeyIn(screen, "70~CHOSEI3~")
                                                                                BMenuJob.Press(screen, 12)
                                                                            End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal("CHOSEI0", Db.Scalar(named, "0005"))
            Assert.Equal("CHOSEI3", Db.Scalar(named, "0070"))
        Finally
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiKamokuCode IN ('0005', '0070')")
        End Try
    End Sub

    ''' <summary>
    ''' 行削除 (F8) answered いいえ on the row F6 added, then that row typed: the account is saved as the screen closes
    ''' (F8 saves the rows first, and the blank row it left out stays a row to insert).
    ''' </summary>
    <Fact>
    Public Sub F8DeclinedOnTheAddedRowStillSavesItOnceTyped()
        Dim job As BMenuJob = Nothing
        job = New BMenuJob(Function(f) job.Messages.Count > 0 AndAlso job.Messages.Last().Contains("削除します。よろしいですか？") AndAlso BMenuJob.No(f))
        Dim named As String = "SELECT ChoseiKamokuName FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiInputKbn = '01' AND ChoseiKamokuCode = @p0"
        Try
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamoku (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku) VALUES ('0001', 1, '01', 9847, 0, '0005', N'CHOSEI0', '1', 1, '', 0)")
            CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfChoseiKamokuInput", Sub(screen)
                                                                                DirectCast(screen.Controls.Find("txtChoseiKbn", True).Single(), TextBoxBase).SelectAll()
                                                                                PMsPage01JobTests.KeyIn(screen, "01~")
                                                                                BMenuJob.Press(screen, 6)
                                                                                Dim sheet = DirectCast(screen.Controls.Find("shtChoseiKamokuList", True).Single(), JalnorexSheetEx)
                                                                                sheet.Focus()
                                                                                sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 1)
                                                                                Application.DoEvents()
                                                                                BMenuJob.Press(screen, 8)
                                                                                sheet.Focus()
                                                                                sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, 1)
                                                                                PMsPage01JobTests.KeyIn(screen, "71~CHOSEI4~")
                                                                                BMenuJob.Press(screen, 12)
                                                                            End Sub))
            Assert.Contains(job.Messages, Function(m) m.Contains("削除します。よろしいですか？"))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
            Assert.Equal("CHOSEI4", Db.Scalar(named, "0071"))
        Finally
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiKamokuCode IN ('0005', '0071')")
        End Try
    End Sub

    ''' <summary>
    ''' 出力指示 (F9) of 08-42 from its menu button: the print dialog's PDF and 印刷 (F9) print the adjustment account
    ''' list (ZaiCfChoseiKamokuOutputEdit, which no part held): the test's account by its category, name and kind (入力).
    ''' </summary>
    <Fact>
    Public Sub PrintListsTheAdjustmentAccounts()
        Dim reports As String() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If Not f.Controls.Find("optPdf", True).Any() Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Try
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamoku (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku) VALUES ('0001', 1, '01', 9842, 98, '0098', N'M3印刷科目', '1', 1, '', 0)")
            CCfCashFlowOn.Run("1", Sub() reports = Printed.Reports("ZaiCfChoseiKamokuOutputEdit", Sub() job.Run("mnuCfChoseiKamokuInput", Sub(screen) BMenuJob.Press(screen, 9))))
        Finally
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiKamokuNaibuID = 9842")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Dim report As String = Assert.Single(reports)
        Assert.Contains("調整科目一覧表", report)
        Assert.Contains("ChoseiInputKbnName: 現金及び現金同等物の調整", report)
        Assert.Contains("ChoseiKamokuName: M3印刷科目", report)
        Assert.Contains("ChoseiKamokuKbn: 入力", report)
        ' Its columns, 補助 and 引用 the last, stand within the landscape page.
        Assert.Empty(Printed.PastTheEdge(report))
    End Sub

    ''' <summary>
    ''' 詳細設定 (F5) of 08-42 on an account of kind 集計 and on one of kind 引用: the detail dialog's list is headed
    ''' 加減, 調整入力区分, 調整科目 with its first row 加算; the quoting list opens without an error, headed 識別, 科目コード,
    ''' 科目名, 補助コード, 補助科目名, 引用, its first row 勘定 and 増減差額; with the cash-flow accounts made (as the
    ''' period setting makes them), 131 typed into its 科目コード with Enter shows 普通預金 as its 科目名.
    ''' </summary>
    <Fact>
    Public Sub DetailSettingsListsAreHeadedAndStartTheirFirstRow()
        Dim context = Program.CreateMenu().UserContext
        Dim shown As New List(Of String)()
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiCfChoseiKamokuShosaiSettei" Then Return False
                                    Dim view = BMenuJob.GridView(f.Controls.Find("shtKamokuList", True).Single())
                                    shown.Add(String.Join("|", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText & "=" & CStr(view(c.Index, 0).FormattedValue))))
                                    If shown.Count = 2 Then
                                        Dim sheet = DirectCast(f.Controls.Find("shtKamokuList", True).Single(), JalnorexSheetEx)
                                        BMenuJob.Click(sheet, 1, 0)
                                        sheet.EditState = True
                                        BMenuJob.Type(view.EditingControl, "131")
                                        U2AcrossScreensTests.KeyToFocused(f, Keys.Enter)
                                        shown.Add(CStr(view(1, 0).FormattedValue) & "=" & CStr(view(2, 0).FormattedValue))
                                    End If
                                    BMenuJob.Press(f, 12)
                                    Return True
                                End Function)
        ' The cash-flow accounts, unless an earlier test's period setting has made them already
        Dim made As Boolean = CInt(Db.Scalar("SELECT COUNT(*) FROM M_ZaiCFKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1")) = 0
        Try
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamoku (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku) VALUES ('0001', 1, '01', 9843, 98, '0098', N'M3集計科目', '2', 1, '', 0)")
            Db.Exec("INSERT INTO M_ZaiCFChoseiKamoku (JimushoID, NaibuID, ChoseiInputKbn, ChoseiKamokuNaibuID, DisplayOrder, ChoseiKamokuCode, ChoseiKamokuName, ChoseiKamokuKbn, DeleteKahiKbn, Biko, Kingaku) VALUES ('0001', 1, '01', 9844, 99, '0099', N'M3引用科目', '0', 1, '', 0)")
            If made Then Call New Jalnorex.Ixvorio.Zai.Cf.DataAccess.ZaiCfCfKanjoKamokuDac().InsertInfoFromKanjoKamoku(context)
            CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfChoseiKamokuInput", Sub(screen)
                                                                                Dim sheet = DirectCast(screen.Controls.Find("shtChoseiKamokuList", True).Single(), JalnorexSheetEx)
                                                                                For Each code As String In {"0098", "0099"}
                                                                                    sheet.Focus()
                                                                                    BMenuJob.Click(sheet, 1, Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = code))
                                                                                    BMenuJob.Press(screen, 5)
                                                                                Next
                                                                                BMenuJob.Press(screen, 12)
                                                                            End Sub))
        Finally
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiKamokuNaibuID IN (9843, 9844)")
            Db.Exec("DELETE FROM M_ZaiCFChoseiKamokuInyoSettei WHERE JimushoID = '0001' AND NaibuID = 1 AND ChoseiKamokuNaibuID = 9844")
            If made Then Call New ZaiCFKanjoKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Empty(job.Messages)
        Assert.Equal({"加減=加算|調整入力区分=|=|調整科目=|=",
                      "識別=勘定|科目コード=|科目名=|補助コード=|補助科目名=|引用=増減差額", "131=普通預金"}, shown.ToArray())
    End Sub

End Class
