Imports System.Data.SqlClient
Imports System.Reflection
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' Jobs of menu page 01 (事前登録処理) as their user runs them on the seeded client: each job's own button, the values
''' typed into the screen's controls, the screen's own buttons or keys; what the screen shows and what is stored.
''' </summary>
<Collection("Database")>
Public Class PMsPage01JobTests

    ''' <summary>
    ''' 01-31: the first page names the basic account system; 次へ shows the tax page with its choices, the check-level
    ''' captions drawn and チェックする（推奨） chosen, and no 適格請求書発行事業者前 tab (the client has no early-application
    ''' row); 次へ again leaves it for the processing page.
    ''' </summary>
    <Fact>
    Public Sub BasicInfoTaxPageShowsItsChoicesAndIsLeft()
        Dim system As String = Nothing, taxPage As String = Nothing, drawn As String = Nothing, nextPage As String = Nothing, beforeTab As Boolean = True, checkLevel As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuMsBasicInfoInput", Sub(screen)
                                           Dim tree = DirectCast(screen, TreeInputBase2)
                                           system = screen.Controls.Find("lblKamokuTaikei", True).Single().Text
                                           DirectCast(screen.Controls.Find("btnBaseMoveNext", True).Single(), Button).PerformClick()
                                           Application.DoEvents()
                                           taxPage = tree.CurrentPage.Name & If(tree.CurrentPage.Controls.Find("flpShohizeiSettei", True).Single().Visible, " shown", " empty")
                                           ' Each caption's part of the button (right of its circle) holds the drawn words' pixels.
                                           drawn = String.Join(",", {"0", "1", "2"}.Select(Function(n)
                                                                                           Dim b As Control = tree.CurrentPage.Controls.Find("optShiwakeKazeiCheckLevelKbn" & n, True).Single()
                                                                                           Using bmp As New System.Drawing.Bitmap(b.Width, b.Height)
                                                                                               b.DrawToBitmap(bmp, New System.Drawing.Rectangle(0, 0, b.Width, b.Height))
                                                                                               Return CStr(Enumerable.Range(20, b.Width - 20).Any(Function(x) Enumerable.Range(0, b.Height).Any(Function(y) Math.Abs(CInt(bmp.GetPixel(x, y).R) - b.BackColor.R) + Math.Abs(CInt(bmp.GetPixel(x, y).G) - b.BackColor.G) + Math.Abs(CInt(bmp.GetPixel(x, y).B) - b.BackColor.B) > 150)))
                                                                                           End Using
                                                                                       End Function))
                                           checkLevel = String.Join(",", {"0", "1", "2"}.Where(Function(n) DirectCast(tree.CurrentPage.Controls.Find("optShiwakeKazeiCheckLevelKbn" & n, True).Single(), RadioButton).Checked))
                                           ' A client with no early-application row (its year after the invoice start) has only the settings after it: no 適格請求書発行事業者前 tab to click.
                                           Dim before As Button = ButtonCaptioned(tree.CurrentPage.Controls.Find("tabInvoceSetting", True).Single(), "適格請求書発行事業者前")
                                           beforeTab = before IsNot Nothing AndAlso before.Visible
                                           DirectCast(screen.Controls.Find("btnBaseMoveNext", True).Single(), Button).PerformClick()
                                           Application.DoEvents()
                                           nextPage = tree.CurrentPage.Name
                                       End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("一般法人", system)
        Assert.Equal("frmZaiMsBasicShohizeiSettei shown", taxPage)
        Assert.Equal("True,True,True", drawn)
        Assert.Equal("0", checkLevel)
        Assert.False(beforeTab, "the 適格請求書発行事業者前 tab is offered")
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Assert.Equal("frmZaiMsBasicShoriSettei", nextPage)
    End Sub

    ''' <summary>
    ''' 01-31: 次へ to the last page, 全社人数登録・訂正: its sheet heads the three headcounts and their total in words over
    ''' the thirteen month rows; 5 typed with the keys into the first month's 役員 cell (Enter), F10 and 確認 save it
    ''' (answered Yes), and the page opened again from the menu shows it.
    ''' </summary>
    <Fact>
    Public Sub HeadcountPageHeadsItsColumnsOverTheMonths()
        Dim headers As String = Nothing, rows As Integer, shownAgain As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Dim toLastPage As Func(Of Form, Sheet) = Function(screen)
                                                     For i As Integer = 1 To 5
                                                         DirectCast(screen.Controls.Find("btnBaseMoveNext", True).Single(), Button).PerformClick()
                                                         Application.DoEvents()
                                                     Next
                                                     Return DirectCast(DirectCast(screen, TreeInputBase2).CurrentPage.Controls.Find("shtZenshaNinzu", True).Single(), Sheet)
                                                 End Function
        Try
            job.Run("mnuMsBasicInfoInput", Sub(screen)
                                               Dim sheet As Sheet = toLastPage(screen)
                                               Dim view As DataGridView = BMenuJob.GridView(sheet)
                                               headers = String.Join(",", view.Columns.Cast(Of DataGridViewColumn)().Select(Function(c) c.HeaderText))
                                               rows = view.Rows.Count
                                               BMenuJob.Click(sheet, 0, 0)
                                               view.Focus()
                                               J02SwJobTests.Keyboard(screen, "5~")
                                               BMenuJob.Press(screen, 10)
                                               DirectCast(DirectCast(screen, TreeInputBase2).CurrentPage.Controls.Find("btnAffirmation", True).Single(), Button).PerformClick()
                                               Application.DoEvents()
                                               Dim again As Form = job.Open("mnuMsBasicInfoInput")
                                               shownAgain = toLastPage(again)(0, 0).Text
                                               again.Close()
                                               Application.DoEvents()
                                           End Sub)
        Finally
            Exec("DELETE FROM M_ZaiZenshaNinzu WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("役員人数（人）,営業人数（人）,製造人数（人）,合計（人）", headers)
        Assert.Equal(13, rows)
        Assert.Equal("5", shownAgain)
    End Sub

    ''' <summary>01-32: the tax-kind guide that entering a row's 課税種別 cell opens stands under that cell (not where the window system puts a new window).</summary>
    <Fact>
    Public Sub TaxKindGuideOpensUnderItsCell()
        Dim cell As Drawing.Rectangle, guide As Drawing.Rectangle
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuMsKanjoKamokuInput", Sub(screen)
                                             Dim sheet = DirectCast(screen.Controls.Find("shtKanjoKamoku", True).Single(), Sheet)
                                             Dim view As DataGridView = BMenuJob.GridView(sheet)
                                             ' the account guide the screen opens first is closed, as its user does (×)
                                             For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(g) TypeOf g Is JalnorexGuideForm2).ToList()
                                                 f.Close()
                                             Next
                                             view.Focus()
                                             view.CurrentCell = view(8, 1)
                                             Application.DoEvents()
                                             cell = sheet.RectangleToScreen(sheet.PositionToRectangle(New Position(8, 1)))
                                             Dim shown As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) TypeOf f Is JalnorexGuideForm2 AndAlso f.Visible AndAlso f.Text = "課税区分")
                                             If shown IsNot Nothing Then guide = shown.Bounds : shown.Close()
                                             screen.Close()
                                             Application.DoEvents()
                                         End Sub)
        Assert.Empty(job.Errors)
        Assert.False(guide.IsEmpty, "no guide opened")
        Assert.Equal(cell.Bottom, guide.Top)
        Assert.False(guide.IntersectsWith(cell), "the guide covers its cell")
    End Sub

    ''' <summary>
    ''' 01-32: the account list shows its columns; the code typed into the head-search box moves to its row; a name typed
    ''' over it is saved by 確認 and shown again when the screen is reopened from the menu, its billing class (請求) kept;
    ''' F9's print screen prints the account list (PDF) with the new name and every account.
    ''' </summary>
    <Fact>
    Public Sub AccountRenamedIsSavedAndTheListPrinted()
        Dim headers As String = Nothing, found As String = Nothing, shownAgain As String = Nothing
        Dim billing As String = Nothing, billingAgain As String = Nothing
        Dim find = Function(screen As Form) As Sheet
                       Dim code As Control = screen.Controls.Find("uclAtamaDashiKamokuCode", True).Single()
                       code.Text = "131"
                       Validated(code)
                       Return DirectCast(screen.Controls.Find("shtKanjoKamoku", True).Single(), Sheet)
                   End Function
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiMsKanjoKamokuOutput" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Dim reports As String() = Nothing
        Try
            reports = Printed.Reports("ZaiMsKanjoKamokuOutputEdit", Sub() job.Run("mnuMsKanjoKamokuInput", Sub(screen)
                                                 Dim sheet As Sheet = find(screen)
                                                 headers = String.Join(",", Enumerable.Range(0, 3).Select(Function(i) sheet.Columns(i).Caption))
                                                 Dim row As Integer = sheet.ActivePosition.Row
                                                 found = sheet(1, row).Text & " " & sheet(2, row).Text
                                                 billing = sheet(12, row).Text
                                                 TypeInto(sheet, row, 2, "普通預金Ａ")
                                                 DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                 Application.DoEvents()
                                                 Dim again As Form = job.Open("mnuMsKanjoKamokuInput")
                                                 sheet = find(again)
                                                 shownAgain = sheet(2, sheet.ActivePosition.Row).Text
                                                 billingAgain = sheet(12, sheet.ActivePosition.Row).Text
                                                 BMenuJob.Press(again, 9)
                                             End Sub))
        Finally
            Db.Exec("UPDATE M_ZaiKanjoKamoku SET KamokuName = @p0, HyojiName = @p0, SeikyuKbn = '2' WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 131", "普通預金")
            Db.Exec("DELETE FROM M_ZaiHistoryMaster WHERE JimushoID = '0001' AND NaibuID = 1 AND MasterKbn = '0' AND KamokuNaibuID = 2")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("使用,科目コード,科目名", headers)
        Assert.Equal("131 普通預金", found)
        Assert.Equal("普通預金Ａ", shownAgain)
        Assert.StartsWith("0 :", billing)
        Assert.Equal(billing, billingAgain)
        Dim text As String = Assert.Single(reports)
        Assert.Contains("勘　定　科　目　一　覧　表", text)
        Assert.Contains("売上高", text)
        Assert.Contains("普通預金Ａ", text)
        ' every account of the client, those seeded after the others and the compound-entry account too
        For Each code As String In {"141", "211", "621", "631", "811", "999"}
            Assert.Contains("TextBox KamokuCode: " & code, text)
        Next
    End Sub

    ''' <summary>
    ''' 01-32 by the keys: 131 typed into the head-search box and Enter take the cursor to 131's code cell; 111 typed over
    ''' it and Enter: 勘定科目コードが重複しています。 (answered), and the cursor stays in that cell with its edit open, the
    ''' row as it was (131 普通預金); Escape leaves the edit with 131 kept, Enter moves the cursor on and 終了 (F12) closes
    ''' the screen, without an error.
    ''' </summary>
    <Fact>
    Public Sub DuplicateCodeKeepsTheCellInEdit()
        Dim row As Integer = -1, after As String = Nothing, editing As Boolean, escaped As String = Nothing, leftWith As String = Nothing, closed As Boolean
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuMsKanjoKamokuInput", Sub(screen)
                                             For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(g) TypeOf g Is JalnorexGuideForm2).ToList()
                                                 f.Close()
                                             Next
                                             Dim sheet = DirectCast(screen.Controls.Find("shtKanjoKamoku", True).Single(), Sheet)
                                             Dim view As DataGridView = BMenuJob.GridView(sheet)
                                             BMenuJob.Type(screen.Controls.Find("uclAtamaDashiKamokuCode", True).Single().Controls.Find("txtKamokuCode", True).Single(), "131")
                                             J02SwJobTests.Keyboard(screen, "~")
                                             row = sheet.ActivePosition.Row
                                             J02SwJobTests.Keyboard(screen, "111~")
                                             after = sheet.ActivePosition.Column & " " & sheet(1, row).Text & " " & sheet(2, row).Text
                                             editing = view.IsCurrentCellInEditMode
                                             J02SwJobTests.Keyboard(screen, "^")
                                             escaped = sheet.ActivePosition.Column & " " & sheet(1, row).Text & " " & view.IsCurrentCellInEditMode
                                             J02SwJobTests.Keyboard(screen, "~")
                                             leftWith = sheet.ActivePosition.Column & " " & sheet(1, row).Text & " " & sheet(2, row).Text
                                             U2AcrossScreensTests.KeyToFocused(screen, Keys.F12)
                                             closed = screen.IsDisposed
                                         End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal(1, row)
        Assert.Single(job.Messages, Function(m) m.Contains("勘定科目コードが重複しています。"))
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Assert.Equal("1 131 普通預金", after)
        Assert.True(editing, "the refused code cell's edit was left")
        Assert.Equal("1 131 False", escaped)
        Assert.Equal("2 131 普通預金", leftWith)
        Assert.True(closed, "終了 (F12) left the screen open")
    End Sub

    ''' <summary>
    ''' 01-34: a summary typed for an account on the association page, then 次へ: the next page opens and the summary is
    ''' stored; reopened from the menu, the account shows it and the screen closes without a word (its empty tax kind read
    ''' as no tax kind).
    ''' </summary>
    <Fact>
    Public Sub TypedSummaryIsSavedOnNext()
        Dim stored As Object = Nothing, shownAgain As String = Nothing, closed As Boolean
        Dim job As New BMenuJob(Function(f) False), again As BMenuJob = Nothing
        Try
            job.Run("mnuMsTekiyoInput", Sub(screen)
                                            Dim code As Control = screen.Controls.Find("uclKamokuCode", True).First()
                                            code.Text = "511"
                                            Validated(code)
                                            Dim list = DirectCast(screen.Controls.Find("dgdRensoTekiyo", True).Single(), MultiRowSheet)
                                            ' Typed into the first line's summary cell, then Enter.
                                            TypeInto(list, 0, 0, "URIAGE1")
                                            GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, New Object() {New KeyEventArgs(Keys.Enter)})
                                            Application.DoEvents()
                                            DirectCast(screen.Controls.Find("btnBaseMoveNext", True).Single(), Button).PerformClick()
                                            Application.DoEvents()
                                        End Sub)
            stored = Scalar("SELECT Tekiyo FROM M_ZaiTekiyoRenso WHERE JimushoID = '0001' AND NaibuID = 1 AND Tekiyo = 'URIAGE1'")
            again = New BMenuJob(Function(f) False)
            again.Run("mnuMsTekiyoInput", Sub(screen)
                                              Dim code As Control = screen.Controls.Find("uclKamokuCode", True).First()
                                              code.Text = "511"
                                              Validated(code)
                                              shownAgain = DirectCast(screen.Controls.Find("dgdRensoTekiyo", True).Single(), MultiRowSheet)(0, 0, 0).Text
                                              screen.Close()
                                              Application.DoEvents()
                                              closed = screen.IsDisposed
                                          End Sub)
        Finally
            Exec("DELETE FROM M_ZaiTekiyoRenso WHERE JimushoID = '0001' AND NaibuID = 1 AND Tekiyo = 'URIAGE1'")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("URIAGE1", stored)
        Assert.Empty(again.Errors)
        Assert.Equal("URIAGE1", shownAgain)
        Assert.Empty(again.Messages)
        Assert.True(closed)
    End Sub

    ''' <summary>
    ''' 01-34: 終了 (F12) pressed while a summary is being typed into the list (its cell's edit open) closes the screen, as
    ''' it does with the focus anywhere else.
    ''' </summary>
    <Fact>
    Public Sub EndKeyWhileTypingASummaryClosesTheScreen()
        Dim editing As Boolean, closed As Boolean
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuMsTekiyoInput", Sub(screen)
                                            BMenuJob.Type(screen.Controls.Find("txtKamokuCode", True).First(), "511")
                                            ' Enter to the cursor-move option, Enter into the list, the summary typed
                                            J02SwJobTests.Keyboard(DirectCast(screen, Form), "~~4321")
                                            editing = DirectCast(screen.Controls.Find("dgdRensoTekiyo", True).Single(), MultiRowSheet).EditState
                                            Dim focused As Control = FtScreen.All(screen).Last(Function(c) c.Focused)
                                            Dim down As Message = Message.Create(focused.Handle, &H100, New IntPtr(Keys.F12), IntPtr.Zero)
                                            If focused.PreProcessControlMessage(down) <> PreProcessControlState.MessageProcessed Then
                                                GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(focused, New Object() {down})
                                            End If
                                            Application.DoEvents()
                                            closed = screen.IsDisposed OrElse Not screen.Visible
                                        End Sub)
        Finally
            Exec("DELETE FROM M_ZaiTekiyoRenso WHERE JimushoID = '0001' AND NaibuID = 1 AND Tekiyo = '4321'")
        End Try
        Assert.Empty(job.Errors)
        Assert.True(editing, "the summary's cell was not being edited")
        Assert.True(closed, "F12 did not close the screen")
    End Sub

    ''' <summary>
    ''' 01-34 by the keys: the account code typed and Enter stops at the cursor-move option (the screen's own next stop),
    ''' which shows that it has the focus; Enter takes the focus into the list, where the summary is typed (Enter); 次へ
    ''' stores it.
    ''' </summary>
    <Fact>
    Public Sub SummaryTypedByKeysAfterTheCodeIsSaved()
        Dim stored As Object = Nothing, stopAt As String = Nothing, focusShown As Boolean
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuMsTekiyoInput", Sub(screen)
                                            Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
                                            Dim drawn As Func(Of Control, String) = Function(c)
                                                                                        Using bmp As New System.Drawing.Bitmap(c.Width, c.Height)
                                                                                            c.DrawToBitmap(bmp, New System.Drawing.Rectangle(0, 0, c.Width, c.Height))
                                                                                            Return String.Concat(Enumerable.Range(0, c.Width * c.Height).Select(Function(i) bmp.GetPixel(i Mod c.Width, i \ c.Width).ToArgb().ToString("x")))
                                                                                        End Using
                                                                                    End Function
                                            Dim shown As String = Nothing
                                            BMenuJob.Type(screen.Controls.Find("txtKamokuCode", True).First(), "511")
                                            For Each ch As Char In "~~URIAGE1~"
                                                Dim focused As Control = Descendants(screen).Last(Function(c) c.Focused)
                                                If shown IsNot Nothing Then focusShown = shown <> drawn(screen.Controls.Find(stopAt, True).Single()) : shown = Nothing
                                                If stopAt Is Nothing AndAlso Not focused.Name.StartsWith("txt") Then stopAt = focused.Name : shown = drawn(focused)
                                                Dim down As Message = Message.Create(focused.Handle, &H100, New IntPtr(If(ch = "~"c, Keys.Enter, CType(AscW(ch), Keys))), IntPtr.Zero)
                                                If focused.PreProcessControlMessage(down) <> PreProcessControlState.MessageProcessed Then
                                                    wndProc.Invoke(focused, New Object() {down})
                                                    ' the character goes where the key down left the focus (the cell's editor, once the key starts the edit)
                                                    focused = Descendants(screen).Last(Function(c) c.Focused)
                                                    wndProc.Invoke(focused, New Object() {Message.Create(focused.Handle, &H102, New IntPtr(If(ch = "~"c, 13, AscW(ch))), IntPtr.Zero)})
                                                End If
                                                Application.DoEvents()
                                            Next
                                            DirectCast(screen.Controls.Find("btnBaseMoveNext", True).Single(), Button).PerformClick()
                                            Application.DoEvents()
                                        End Sub)
            stored = Scalar("SELECT Tekiyo FROM M_ZaiTekiyoRenso WHERE JimushoID = '0001' AND NaibuID = 1 AND Tekiyo = 'URIAGE1'")
        Finally
            Exec("DELETE FROM M_ZaiTekiyoRenso WHERE JimushoID = '0001' AND NaibuID = 1 AND Tekiyo = 'URIAGE1'")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("optCursorIdoSettei0", stopAt)
        Assert.True(focusShown, "the focused option looks as when it has no focus")
        Assert.Equal("URIAGE1", stored)
    End Sub

    ''' <summary>
    ''' 01-34 キー摘要: Shift+Enter on the key list's second row moves up to the first; K1 typed there with Enter leaves the
    ''' list on K1's row and takes the focus into the 摘要 list, where TEKI1 is typed with Enter; 終了 stores TEKI1 under K1.
    ''' </summary>
    <Fact>
    Public Sub KeySummaryTypedAfterTheKeysEnterIsSavedUnderIt()
        Dim upTo As Integer = -1, keyRow As Integer = -1, stored As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuMsTekiyoInput", Sub(screen)
                                            Dim tree = DirectCast(screen.Controls.Find("treBase", True).Single(), TreeView)
                                            tree.SelectedNode = tree.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "キー摘要登録・訂正")
                                            Application.DoEvents()
                                            Dim list = DirectCast(screen.Controls.Find("shtTekiyoKey", True).Single(), JalnorexSheetEx)
                                            list.Focus()
                                            BMenuJob.Click(list, 0, 1)
                                            ' Shift+Enter as the key reaches the grid (Shift held)
                                            GetType(JalnorexSheetEx).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(list, New Object() {New Message(), Keys.Enter Or Keys.Shift})
                                            Application.DoEvents()
                                            upTo = list.ActivePosition.Row
                                            KeyIn(screen, "K1~")
                                            keyRow = list.ActivePosition.Row
                                            KeyIn(screen, "TEKI1~")
                                            BMenuJob.Press(screen, 12)
                                        End Sub)
            stored = Scalar("SELECT k.KeyTekiyoKey FROM M_ZaiTekiyoKeyMeisai m, M_ZaiTekiyoKey k WHERE m.JimushoID = '0001' AND m.NaibuID = 1 AND m.Tekiyo = 'TEKI1' AND k.JimushoID = m.JimushoID AND k.NaibuID = m.NaibuID AND k.KeyTekiyoNaibuID = m.KeyTekiyoNaibuID")
        Finally
            Exec("DELETE FROM M_ZaiTekiyoKeyMeisai WHERE JimushoID = '0001' AND NaibuID = 1 AND Tekiyo = 'TEKI1'")
            Exec("DELETE FROM M_ZaiTekiyoKey WHERE JimushoID = '0001' AND NaibuID = 1 AND KeyTekiyoKey = 'K1'")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal(0, upTo)
        Assert.Equal(0, keyRow)
        Assert.Equal("K1", stored)
    End Sub

    ''' <summary>
    ''' 01-34 キー摘要 with the cursor moving down the columns (縦移動): K1 typed in the key list with Enter takes the focus
    ''' into the 摘要 list, where TEKI1 typed with Enter moves the cursor down to the next row of the same column.
    ''' </summary>
    <Fact>
    Public Sub KeySummaryEnterGoesDownWhenTheCursorMovesByColumn()
        Dim at As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuMsTekiyoInput", Sub(screen)
                                            Dim tree = DirectCast(screen.Controls.Find("treBase", True).Single(), TreeView)
                                            tree.SelectedNode = tree.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "キー摘要登録・訂正")
                                            Application.DoEvents()
                                            Dim list = DirectCast(screen.Controls.Find("shtTekiyoKey", True).Single(), JalnorexSheetEx)
                                            Dim page As Control = list.Parent
                                            While page.GetType().Name <> "frmZaiMsKeyTekiyoInput"
                                                page = page.Parent
                                            End While
                                            DirectCast(page.Controls.Find("optCursorIdoSettei1", True).Single(), RadioButton).Checked = True
                                            Application.DoEvents()
                                            list.Focus()
                                            BMenuJob.Click(list, 0, 0)
                                            KeyIn(screen, "K1~")
                                            KeyIn(screen, "TEKI1~")
                                            Dim details = DirectCast(page.Controls.Find("shtTekiyoKeyMeisai", True).Single(), JalnorexSheetEx)
                                            at = details.ActivePosition.Column & "," & details.ActivePosition.Row
                                        End Sub)
        Finally
            Exec("DELETE FROM M_ZaiTekiyoKeyMeisai WHERE JimushoID = '0001' AND NaibuID = 1 AND Tekiyo = 'TEKI1'")
            Exec("DELETE FROM M_ZaiTekiyoKey WHERE JimushoID = '0001' AND NaibuID = 1 AND KeyTekiyoKey = 'K1'")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("0,1", at)
    End Sub

    ''' <summary>
    ''' 01-34 出力指示 (F9), its account range typed reversed (611 ~ 111), 印刷 (F9): refused with words for a range whose
    ''' 至 is before its 自.
    ''' </summary>
    <Fact>
    Public Sub ReversedAccountRangeIsRefusedInRangeWords()
        Dim job As New BMenuJob(Function(f)
                                    If Not TypeOf f Is Jalnorex.Ixvorio.Zai.Ms.UI.frmZaiMsTekiyoOutput Then Return False
                                    For Each typed In {New With {.Name = "uclFromKamokuCode", .Code = "611"}, New With {.Name = "uclToKamokuCode", .Code = "111"}}
                                        Dim code As Control = f.Controls.Find(typed.Name, True).Single()
                                        J02SwJobTests.TypeInto(code, typed.Code)
                                        Validated(code)
                                    Next
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        job.Run("mnuMsTekiyoInput", Sub(screen) BMenuJob.Press(screen, 9))
        Assert.Empty(job.Errors)
        Assert.Contains(job.Messages, Function(m) m.Contains("範囲の至が自より前です。"))
    End Sub

    Private Shared Function Descendants(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

    ''' <summary>01-38: the budget lists the P/L accounts; a month's amount typed for 売上高 is stored when the screen closes.</summary>
    <Fact>
    Public Sub BudgetAmountIsSavedForTheListedAccount()
        Dim listed As String = Nothing
        Dim stored As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuMsNenkanYosanInput", Sub(screen)
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtYosan", True).Single(), Sheet)
                                                 listed = String.Join(",", Enumerable.Range(0, sheet.MaxRows).Select(Function(i) sheet(0, i).Text))
                                                 Dim r As Integer = Enumerable.Range(0, sheet.MaxRows).FirstOrDefault(Function(i) sheet(0, i).Text = "511")
                                                 ' Column 3 is the period's first month (April).
                                                 sheet(3, r).Value = 12345D
                                                 screen.Close()
                                                 Application.DoEvents()
                                             End Sub)
            stored = Scalar("SELECT Y.YosanGaku1 FROM M_ZaiYosan AS Y INNER JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = Y.JimushoID AND K.NaibuID = Y.NaibuID AND K.KamokuNaibuID = Y.KamokuNaibuID WHERE Y.JimushoID = '0001' AND Y.NaibuID = 1 AND Y.KiKbn = 1 AND K.KamokuCode = 511")
        Finally
            Exec("DELETE FROM M_ZaiYosan WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("511,611,741,621,631,811,721,731", listed)
        Assert.Equal(12345D, CDec(stored))
    End Sub

    ''' <summary>01-38: an amount typed into a month's cell of the budget is shown with thousands separators.</summary>
    <Fact>
    Public Sub TypedBudgetAmountIsShownWithSeparators()
        Dim shown As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuMsNenkanYosanInput", Sub(screen)
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtYosan", True).Single(), Sheet)
                                                 Dim view As DataGridView = BMenuJob.GridView(sheet)
                                                 Dim r As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(i) sheet(0, i).Text = "511")
                                                 sheet.ActivePosition = New Position(3, r)
                                                 sheet.EditState = True
                                                 view.EditingControl.Text = "1200000"
                                                 sheet.EditState = False
                                                 Application.DoEvents()
                                                 shown = view.Rows(r).Cells(3).FormattedValue
                                                 screen.Close()
                                                 Application.DoEvents()
                                             End Sub)
        Finally
            Exec("DELETE FROM M_ZaiYosan WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("1,200,000", shown)
    End Sub

    ''' <summary>01-38: F9 (出力指示) saves the typed budget, and its print screen prints the budget list (PDF) with it.</summary>
    <Fact>
    Public Sub TypedBudgetIsPrintedInTheBudgetList()
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiMsNenkanYosanOutput" Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Dim reports As String() = Nothing
        Try
            reports = Printed.Reports("ZaiMsYosanOutputEdit", Sub() job.Run("mnuMsNenkanYosanInput", Sub(screen)
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtYosan", True).Single(), Sheet)
                                                 Dim view As DataGridView = BMenuJob.GridView(sheet)
                                                 Dim r As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(i) sheet(0, i).Text = "511")
                                                 sheet.ActivePosition = New Position(3, r)
                                                 sheet.EditState = True
                                                 view.EditingControl.Text = "1200000"
                                                 sheet.EditState = False
                                                 Application.DoEvents()
                                                 BMenuJob.Press(screen, 9)
                                             End Sub))
        Finally
            Exec("DELETE FROM M_ZaiYosan WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Dim text As String = Assert.Single(reports)
        Assert.Contains("予算一覧表", text)
        Assert.Contains("売上高", text)
        Assert.Contains("1,200,000", text)
    End Sub

    ''' <summary>
    ''' 01-38: F7 (実績引用) opens the quotation of actuals with its basis (前期実績推定値); 設定 (Yes) lists the P/L accounts
    ''' under their headings, each at the rate 100; 110 typed as 売上高's rate is shown, and F10 (開始, Yes) goes back to the
    ''' budget.
    ''' </summary>
    <Fact>
    Public Sub QuotedActualsListTheAccountsUnderTheirHeadings()
        Dim basis As String = Nothing
        Dim listed As New List(Of String)()
        Dim closed As Boolean
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiMsNenkanYosanInyo" Then Return False
                                    basis = f.Controls.Find("cboKijyunchi", True).Single().Text
                                    DirectCast(f.Controls.Find("btnSettei", True).Single(), Button).PerformClick()
                                    Application.DoEvents()
                                    Dim sheet = DirectCast(f.Controls.Find("shtYosan", True).Single(), Sheet)
                                    Dim view As DataGridView = BMenuJob.GridView(sheet)
                                    Dim r As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(i) sheet(0, i).Text = "511")
                                    sheet.ActivePosition = New Position(2, r)
                                    sheet.EditState = True
                                    view.EditingControl.Text = "110"
                                    sheet.EditState = False
                                    Application.DoEvents()
                                    listed.Add(String.Join(",", Enumerable.Range(0, 4).Select(Function(c) view.Columns(c).HeaderText)))
                                    For i As Integer = 0 To view.RowCount - 1
                                        listed.Add(String.Join(",", Enumerable.Range(0, 4).Select(Function(c) CStr(view(c, i).FormattedValue))))
                                    Next
                                    BMenuJob.Press(f, 10)
                                    closed = f.IsDisposed OrElse Not f.Visible
                                    Return True
                                End Function)
        job.Run("mnuMsNenkanYosanInput", Sub(screen) BMenuJob.Press(screen, 7))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("前期実績推定値", basis)
        Assert.Equal({"科目コード,科目名,増減率,年間予算額", "511,売上高,110,0", "611,仕入高,100,0", "621,期首商品棚卸高,100,0", "631,期末商品棚卸高,100,0", "721,給料手当,100,0", "731,接待交際費,100,0", "741,支払手数料,100,0", "811,材料仕入高,100,0"}, listed)
        Assert.True(closed, "F10 left the quotation open")
    End Sub

    ''' <summary>01-40: a mark typed into the first box is stored when the screen is confirmed (the client's marks start unnamed).</summary>
    <Fact>
    Public Sub TypedConfirmationMarkIsSaved()
        Dim stored As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuMsKakuninMarkInput", Sub(screen)
                                                 screen.Controls.Find("txtKakuninMarkName1", True).Single().Text = "A"
                                                 DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                 Application.DoEvents()
                                             End Sub)
            stored = Scalar("SELECT KakuninMarkName FROM M_ZaiKakuninMark WHERE JimushoID = '0001' AND NaibuID = 1 AND KakuninMarkNaibuID = 1")
        Finally
            Exec("UPDATE M_ZaiKakuninMark SET KakuninMarkName = '' WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("A", stored)
    End Sub

    ''' <summary>01-51: the reservations are listed by report with the months as headers; typed copies are stored on 確認, an x typed in a copy cell (a number cell) is not.</summary>
    <Fact>
    Public Sub ReservedCopiesAreSaved()
        Dim listed As String = Nothing
        Dim stored As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuMsPrintYoyakuInput", Sub(screen)
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtPrintYoyakuInput", True).Single(), Sheet)
                                                 listed = sheet.Columns(1).Caption & ":" & String.Join(",", Enumerable.Range(0, sheet.MaxRows).Select(Function(i) sheet(0, i).Text))
                                                 TypeInto(sheet, 0, 1, "2")
                                                 TypeInto(sheet, 0, 2, "x")
                                                 DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                 Application.DoEvents()
                                             End Sub)
            stored = Scalar("SELECT NumberOfCopy1 + ',' + NumberOfCopy2 FROM M_ZaiPrintYoyaku WHERE JimushoID = '0001' AND NaibuID = 1 AND YoyakuGroupCode = 'DummyShisanhyo'")
        Finally
            Exec("UPDATE M_ZaiPrintYoyaku SET NumberOfCopy1 = '0', NumberOfCopy2 = '0' WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("4月:試算表,連月貸借対照表,連月損益計算書,予算管理表,二期比較貸借対照表,二期比較損益計算書", listed)
        Assert.Equal("2,0", CStr(stored))
    End Sub

    ''' <summary>
    ''' 01-61: the chosen page (01) shows its job buttons; 32 勘定科目 chosen and 追加 into the first slot shows its select
    ''' number there (no menu ID), 確認 stores it under that slot, and the menu's page 00 then shows the job's button.
    ''' </summary>
    <Fact>
    Public Sub UserMenuPageShowsItsJobsAndTheAddedOneIsOnPage00()
        Dim shown As String = Nothing, onPage00 As String = Nothing, listed As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuFwUserMenuSettei", Sub(screen)
                                               Dim page As Control = screen.Controls.Find("pnlPage", True).Single()
                                               Dim shownButtons = Buttons(page).Where(Function(b) b.Visible AndAlso b.Text <> "").ToList()
                                               shown = String.Join(",", shownButtons.Select(Function(b) b.Text).OrderBy(Function(t) t).Take(2))
                                               shownButtons.First(Function(b) b.MenuID = "mnuMsKanjoKamokuInput").Focus()
                                               DirectCast(screen.Controls.Find("btnAdd", True).Single(), Button).PerformClick()
                                               Dim view As DataGridView = BMenuJob.GridView(screen.Controls.Find("shtUserSetteiMenu", True).Single())
                                               listed = String.Join(",", view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible).Select(Function(c) c.HeaderText & "=" & CStr(view(c.Index, 0).FormattedValue)))
                                               DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                               Application.DoEvents()
                                           End Sub)
            Dim again As New BMenuJob(Function(f) False)
            again.Run("mnuFwUserMenuSettei", Sub(screen)
                                                 Dim menu As Form = Application.OpenForms.OfType(Of Jalnorex.Ixvorio.Zai.Fw.UI.frmZaiFwMenu)().First()
                                                 DirectCast(menu.Controls.Find("btnMenu0", True).Single(), Button).PerformClick()
                                                 Application.DoEvents()
                                                 onPage00 = String.Join(",", Buttons(menu.Controls.Find("pnlPage", True).Single()).Where(Function(b) b.Visible AndAlso b.Text <> "").Select(Function(b) b.Text))
                                             End Sub)
        Finally
            Exec("DELETE FROM M_ZaiUserSetteiMenu WHERE JimushoID = '0001'")
        End Try
        Assert.Empty(job.Errors)
        Assert.Equal("31 基本情報登録・訂正,32 勘定科目情報登録・訂正", shown)
        Assert.Equal("表示位置=31,選択番号=132,表示位置=51,選択番号=", listed)
        Assert.Equal("31 勘定科目情報登録・訂正", onPage00)
    End Sub

    Private Shared Function Buttons(ByVal parent As Control) As IEnumerable(Of Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) If(TypeOf c Is Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton, {DirectCast(c, Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwMenuButton)}, Buttons(c)))
    End Function

    ''' <summary>The button under the control that shows the caption (a tab's button)</summary>
    Private Shared Function ButtonCaptioned(ByVal parent As Control, ByVal caption As String) As Button
        For Each c As Control In parent.Controls
            If TypeOf c Is Button AndAlso c.Text = caption Then Return DirectCast(c, Button)
            Dim inner As Button = ButtonCaptioned(c, caption)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    ''' <summary>Types text into a grid's cell as its user does: the grid's view moves to the cell and takes the text (committed as a typed value).</summary>
    Friend Shared Sub TypeInto(ByVal grid As GridBase, ByVal row As Integer, ByVal column As Integer, ByVal text As String)
        Dim view = DirectCast(GetType(GridBase).GetProperty("View", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(grid), DataGridView)
        view.CurrentCell = view(column, row)
        Application.DoEvents()
        view(column, row).Value = text
        Application.DoEvents()
    End Sub

    ''' <summary>Keys typed on the keyboard ("~" is Enter): each goes to the focused control as a key down and, where the
    ''' key down leaves it unhandled, as a character to the control then focused (a cell's editor once the key starts the edit).</summary>
    Friend Shared Sub KeyIn(ByVal screen As Form, ByVal typed As String)
        Dim wndProc As MethodInfo = GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance)
        For Each ch As Char In typed
            Dim focused As Control = Descendants(screen).Last(Function(c) c.Focused)
            Dim down As Message = Message.Create(focused.Handle, &H100, New IntPtr(If(ch = "~"c, Keys.Enter, CType(AscW(ch), Keys))), IntPtr.Zero)
            If focused.PreProcessControlMessage(down) <> PreProcessControlState.MessageProcessed Then
                wndProc.Invoke(focused, New Object() {down})
                focused = Descendants(screen).Last(Function(c) c.Focused)
                wndProc.Invoke(focused, New Object() {Message.Create(focused.Handle, &H102, New IntPtr(If(ch = "~"c, 13, AscW(ch))), IntPtr.Zero)})
            End If
            Application.DoEvents()
        Next
    End Sub

    ''' <summary>The Validated event a control raises when its user leaves it.</summary>
    Friend Shared Sub Validated(ByVal control As Control)
        Dim box As Control = If(control.Controls.Count > 0, control.Controls.Cast(Of Control)().FirstOrDefault(Function(c) TypeOf c Is TextBoxBase), Nothing)
        For Each c As Control In New Control() {If(box, control), control}.Distinct()
            GetType(Control).GetMethod("OnValidated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
        Next
        Application.DoEvents()
    End Sub

    Friend Shared Function Scalar(ByVal sql As String) As Object
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    Friend Shared Sub Exec(ByVal sql As String)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As New SqlCommand(sql, con)
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

End Class
