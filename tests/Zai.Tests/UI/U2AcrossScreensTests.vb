Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' What every screen shows its user, through a screen the menu opens: a month typed into a month box stands.
''' </summary>
<Collection("Database")>
Public Class U2AcrossScreensTests

    ''' <summary>Types into the box as its user does: focus, keys, then Tab out of it.</summary>
    Private Shared Sub TypeInto(box As Control, text As String)
        box.Focus()
        Application.DoEvents()
        box.Text = text
        Application.DoEvents()
        box.FindForm().SelectNextControl(box, True, True, True, True)
        Application.DoEvents()
    End Sub

    ''' <summary>02-54 trial balance: the month boxes show the voucher-count popup; a typed month is not replaced by its row.</summary>
    <Fact>
    Public Sub ATypedMonthStandsOverThePopup()
        Dim popup As Boolean
        Dim kept As New List(Of Object)()
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuGtShisanhyoOutput", Sub(screen)
                                            For Each name As String In {"uclFromOutputMonthID", "uclToOutputMonthID"}
                                                Dim month = DirectCast(screen.Controls.Find(name, True).Single(), ZaiFwTsukiAppointTextEditor)
                                                Dim box As Control = month.Controls.Find("txtTsukiAppoint", True).Single()
                                                box.Focus()
                                                Application.DoEvents()
                                                popup = Application.OpenForms.OfType(Of JalnorexGuideForm2)().Any(Function(f) f.Visible)
                                                TypeInto(box, "6")
                                                kept.Add(month.Value)
                                            Next
                                        End Sub)
        Assert.True(popup)
        Assert.Equal({CObj(6D), CObj(6D)}, kept.ToArray())
    End Sub

    ''' <summary>The month dialogs before 09-31 and 02-38: the popup of the focused month box leaves OK and キャンセル uncovered.</summary>
    <Fact>
    Public Sub ThePopupLeavesTheMonthDialogsButtonsUncovered()
        Dim covered As New List(Of String)()
        Dim shown As Integer
        For Each menu As String() In {({"mnuKsKessanshoInput", "frmZaiKsInputShiji", "uclFromOutputMonth"}), ({"mnuSwJidoTanaoroshiKeisan", "frmZaiSwJidoTanaoroshiTsukiShitei", "uclFromShoriTsuki"})}
            Dim job As New BMenuJob(Function(f)
                                        If f.Name <> menu(1) Then Return False
                                        f.Controls.Find(menu(2), True).Single().Controls.Find("txtTsukiAppoint", True).Single().Focus()
                                        Application.DoEvents()
                                        For Each popup In Application.OpenForms.OfType(Of JalnorexGuideForm2)().Where(Function(p) p.Visible).ToList()
                                            shown += 1
                                            For Each name As String In {"btnOK", "btnCancel"}
                                                Dim button As Control = f.Controls.Find(name, True).Single()
                                                If popup.Bounds.IntersectsWith(button.RectangleToScreen(button.ClientRectangle)) Then covered.Add(menu(1) & " " & name)
                                            Next
                                        Next
                                        DirectCast(f.Controls.Find("btnCancel", True).Single(), Button).PerformClick()
                                        Return True
                                    End Function)
            job.Run(menu(0), Sub(screen)
                             End Sub)
        Next
        Assert.Equal(2, shown)
        Assert.Empty(covered)
    End Sub

    ''' <summary>13-53 journal extraction near the top of the screen: the month popup finds no room above the box, so it opens below and leaves the box uncovered.</summary>
    <Fact>
    Public Sub ThePopupLeavesItsMonthBoxUncovered()
        Dim covered As New List(Of Boolean)()
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSpShiwakeDataChushutsu", Sub(screen)
                                                 Dim box As Control = screen.Controls.Find("uclToMonth", True).Single().Controls.Find("txtTsukiAppoint", True).Single()
                                                 screen.Top -= box.RectangleToScreen(box.ClientRectangle).Top - System.Windows.Forms.Screen.FromControl(box).WorkingArea.Top - 30
                                                 box.Focus()
                                                 Application.DoEvents()
                                                 covered.AddRange(Application.OpenForms.OfType(Of JalnorexGuideForm2)().Where(Function(p) p.Visible).Select(Function(p) p.Bounds.IntersectsWith(box.RectangleToScreen(box.ClientRectangle))))
                                             End Sub)
        Assert.Equal({False}, covered.ToArray())
    End Sub

    ''' <summary>
    ''' The function-key bar fits its form: on the menu and on a screen the menu opens (02-37 daily total, scaled to its
    ''' font as the menu is), every key lies inside the bar and the bar inside the form's client area.
    ''' </summary>
    <Fact>
    Public Sub TheFunctionKeysLieInsideTheForm()
        Dim outside As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSwNikkeiHyo", Sub(screen)
                                      For Each form As Form In {screen, Application.OpenForms.OfType(Of frmZaiFwMenu)().Single()}
                                          Dim bar As Control = form.Controls.Find("uclBaseFunction", True).First()
                                          Dim area As Drawing.Rectangle = form.RectangleToScreen(form.ClientRectangle)
                                          For Each key As Control In bar.Controls
                                              Dim r As Drawing.Rectangle = key.RectangleToScreen(key.ClientRectangle)
                                              If Not area.Contains(r) OrElse Not bar.RectangleToScreen(bar.ClientRectangle).Contains(r) Then outside.Add(form.Name & " " & key.Name & " " & r.ToString() & " in " & area.ToString())
                                          Next
                                      Next
                                  End Sub)
        Assert.True(outside.Count = 0, String.Join(Environment.NewLine, outside))
    End Sub

    ''' <summary>The controls of a print screen that lie under another shown control (a sibling above it or above a container of it).</summary>
    Private Shared Function Covered(screen As Form, names As String()) As IEnumerable(Of String)
        Dim found As New List(Of String)()
        For Each name As String In names
            Dim c As Control = screen.Controls.Find(name, True).Single()
            Do While c.Parent IsNot Nothing
                Dim parent As Control = c.Parent
                Dim me_ As Control = c
                For Each above As Control In parent.Controls.Cast(Of Control)().TakeWhile(Function(x) x IsNot me_)
                    If above.Visible AndAlso above.Bounds.IntersectsWith(me_.Bounds) Then found.Add(name & " under " & above.Name)
                Next
                c = parent
            Loop
        Next
        Return found
    End Function

    ''' <summary>
    ''' Print screens show every control of their Designer: 02-54's month and option rows are not under an empty panel,
    ''' and the report list (帳票名/部数) of 02-54 and 02-35 is not under the screens' own groups.
    ''' </summary>
    <Fact>
    Public Sub PrintScreensCoverNoneOfTheirControls()
        Dim under As New List(Of String)()
        For Each job In {Tuple.Create("mnuGtShisanhyoOutput", {"uclFromOutputMonthID", "optOutputKbn0", "optKingakuTanni0", "shtReportList"}),
                         Tuple.Create("mnuSwCheckListOutput", {"uclOutputFromMonth", "shtReportList"})}
            Call New BMenuJob(Function(f) False).Run(job.Item1, Sub(screen) under.AddRange(Covered(screen, job.Item2)))
        Next
        Assert.True(under.Count = 0, String.Join(", ", under))
    End Sub

    ''' <summary>
    ''' A screen of pages (01-34 摘要, opened from its menu button) shows its page whole: the page's 確認 lies inside the
    ''' screen, and its list is under no other control of the page (the fixed guide at the page's foot).
    ''' </summary>
    <Fact>
    Public Sub APageShowsItsListAndItsConfirmButton()
        Dim seen As New List(Of String)()
        Call New BMenuJob(Function(f) False).Run("mnuMsTekiyoInput", Sub(screen)
                                                                         Dim area As Drawing.Rectangle = screen.RectangleToScreen(screen.ClientRectangle)
                                                                         Dim ok As Control = screen.Controls.Find("btnAffirmation", True).First(Function(b) b.Visible)
                                                                         If Not area.Contains(ok.RectangleToScreen(ok.ClientRectangle)) Then seen.Add("確認 outside the screen")
                                                                         seen.AddRange(Covered(screen, {"dgdRensoTekiyo"}))
                                                                     End Sub)
        Assert.True(seen.Count = 0, String.Join(", ", seen))
    End Sub

    ''' <summary>
    ''' 02-31 journal entry, which sets its menu bar on opening: the month buttons to 翌6月, the input's 摘要 box, its 確認
    ''' button and the header's fiscal year lie inside the screen's client area.
    ''' </summary>
    <Fact>
    Public Sub TheJournalScreenShowsItsInputAndConfirmButton()
        Dim outside As New List(Of String)()
        Call New BMenuJob(Function(f) False).Run("mnuSwShiwakeInput", Sub(screen)
                                                                          Dim area As Drawing.Rectangle = screen.RectangleToScreen(screen.ClientRectangle)
                                                                          Dim header As Control = screen.Controls.Find("uclBaseHeader", True).Single()
                                                                          Dim parts As New List(Of Control) From {
                                                                              screen.Controls.Find("GetsujiSelector1", True).Single().Controls.Find("Button16", True).Single(),
                                                                              screen.Controls.Find("uclTekiyo", True).Single(),
                                                                              screen.Controls.Find("btnBaseAffirmation", True).Single(),
                                                                              header.Controls.Cast(Of Control)().Single(Function(l) l.Text.Contains("2027/03/31"))}
                                                                          For Each part As Control In parts
                                                                              If Not area.Contains(part.RectangleToScreen(part.ClientRectangle)) Then outside.Add(part.Text & " outside the screen")
                                                                          Next
                                                                      End Sub)
        Assert.True(outside.Count = 0, String.Join(", ", outside))
    End Sub

    ''' <summary>
    ''' The report list of print screens names their reports in words, one copy each: 04-53 annual daily totals (the list's
    ''' own default), 03-32 consumption-tax breakdown (the copies its Load sets), 02-35 check list and 02-52 / 02-53 ledgers
    ''' (named by their paper).
    ''' </summary>
    <Fact>
    Public Sub PrintScreensListTheirReportsInWords()
        Dim listed As New List(Of String)()
        For Each menuID As String In {"mnuHjNenkanShukeiOutput", "mnuShKeisanOutput", "mnuSwCheckListOutput", "mnuGtMotochoOutput", "mnuGtHojoMotochoOutput"}
            Call New BMenuJob(Function(f) False).Run(menuID, Sub(screen)
                                                                 Dim list = DirectCast(screen.Controls.Find("shtReportList", True).Single(), GrapeCity.Win.ElTabelle.Sheet)
                                                                 listed.Add(list(2, 0).Text & "/" & list(8, 0).Text)
                                                             End Sub)
        Next
        Assert.Equal({"年間日別集計表/1", "消費税計算内訳表(課税標準額)/1", "仕訳チェックリスト/1", "Ａ４白紙総勘定元帳/1", "Ａ４白紙補助元帳/1"}, listed.ToArray())
    End Sub

    ''' <summary>
    ''' Words, not identifiers, in the program's Japanese: the menu's button 02-37 and its bottom links inside their panel,
    ''' the journal screen's (02-31) menu bar, a message box (04-53 printed with no month), and the weekday of a date.
    ''' </summary>
    <Fact>
    Public Sub TheMenuTheJournalScreenAndMessagesShowWords()
        Dim seen As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSwShiwakeInput", Sub(screen)
                                         Dim menu As frmZaiFwMenu = Application.OpenForms.OfType(Of frmZaiFwMenu)().Single()
                                         seen.Add(BMenuJob.OwnButton(menu, "mnuSwNikkeiHyo", Nothing).Text)
                                         Dim help As Control = menu.Controls.Find("JalnorexQuickHelp1", True).Single()
                                         seen.Add(String.Join(",", help.Controls.Cast(Of Control)().Where(Function(l) help.ClientRectangle.Contains(l.Bounds)).Select(Function(l) l.Text)))
                                         seen.Add(String.Join(",", screen.Menu.MenuItems.Cast(Of MenuItem)().Take(3).Select(Function(i) i.Text)))
                                         seen.Add(WeekdayName(Weekday(New Date(2026, 4, 10))))
                                     End Sub)
        Dim printing As New BMenuJob(Function(f) False)
        printing.Run("mnuHjNenkanShukeiOutput", Sub(screen)
                                                    DirectCast(screen.Controls.Find("uclOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = Nothing
                                                    BMenuJob.Press(screen, 9)
                                                End Sub)
        seen.Add(printing.Messages.FirstOrDefault())
        Assert.Equal({"37 日計表作成", "システムの特徴,処理の流れ,出力帳表サンプル,Ｑ＆Ａ", "表示,会計チェック,登録・訂正", "金曜日", "OK 月の範囲が正しくありません。"}, seen.ToArray())
    End Sub

    ''' <summary>The visible columns of a grid whose header shows no word: "form.grid: column" (none when all are headed).</summary>
    Private Shared Function Unheaded(screen As Form, gridName As String) As IEnumerable(Of String)
        Dim view As DataGridView = screen.Controls.Find(gridName, True).Single().Controls.OfType(Of DataGridView)().Single()
        If view.Columns.Count = 0 Then Return {screen.Name & "." & gridName & ": no columns"}
        Return view.Columns.Cast(Of DataGridViewColumn)().Where(Function(c) c.Visible AndAlso c.Width > 2 AndAlso String.IsNullOrWhiteSpace(c.HeaderText)).
            Select(Function(c) screen.Name & "." & gridName & ": " & c.Index).ToList()
    End Function

    ''' <summary>
    ''' Grids head their columns in words: 13-31 branch merge (its list of clients to merge and the client-select dialog of
    ''' 顧問先追加), 13-41 recovery, 13-51 extraction titles, 13-52 extraction, the voucher list of 02-31 journal entry and
    ''' the items to verify of 02-34 voucher verification, each opened from its menu button, and the code-summary page of
    ''' 01-34 summaries. The balances the verification works out on opening are removed after, as none stood before.
    ''' </summary>
    <Fact>
    Public Sub GridsHeadTheirColumnsInWords()
        Dim balances As Integer = CInt(Db.Scalar("SELECT COUNT(*) FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1"))
        Dim missing As New List(Of String)()
        Dim dialogSeen As Boolean
        Dim merge As New BMenuJob(Function(f)
                                      If f.Name <> "frmZaiSpKomonsakiSelect" Then Return False
                                      dialogSeen = True
                                      missing.AddRange(Unheaded(f, "shtKomonsakiList"))
                                      f.Close()
                                      Return True
                                  End Function)
        merge.Run("mnuSpHonshiten", Sub(screen)
                                        missing.AddRange(Unheaded(screen, "dgdCmmKomonsakiInfo"))
                                        DirectCast(screen.Controls.Find("btnAdd", True).Single(), Button).PerformClick()
                                        Application.DoEvents()
                                    End Sub)
        For Each job In {Tuple.Create("mnuSpIjyoRestoreShori", {"dgdIjyoRestore"}),
                         Tuple.Create("mnuSpKaikeiDataHyodaiInput", {"dgdKaikeiDataHyodai"}),
                         Tuple.Create("mnuSpKaikeiDataChushutsu", {"dgdHyodai", "dgdHyodaiResult"}),
                         Tuple.Create("mnuSwShiwakeInput", {"dgdShiwakeDenpyo"}),
                         Tuple.Create("mnuSwVerify", {"shtVerifySettei"})}
            Dim opened As New BMenuJob(Function(f) False)
            opened.Run(job.Item1, Sub(screen)
                                      For Each grid As String In job.Item2
                                          missing.AddRange(Unheaded(screen, grid))
                                      Next
                                  End Sub)
            If balances = 0 Then Db.Exec("DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1")
            missing.AddRange(opened.Errors.Where(Function(x) x.StartsWith(job.Item1)))
        Next
        Dim tekiyo As New BMenuJob(Function(f) False)
        tekiyo.Run("mnuMsTekiyoInput", Sub(screen)
                                           Dim tree = DirectCast(screen.Controls.Find("treBase", True).Single(), TreeView)
                                           tree.SelectedNode = tree.Nodes(0).Nodes.Cast(Of TreeNode)().Single(Function(n) n.Text = "コード摘要登録・訂正")
                                           Application.DoEvents()
                                           missing.AddRange(Unheaded(screen, "dgdCodeTekiyo"))
                                       End Sub)
        Assert.True(dialogSeen, String.Join(" | ", merge.Errors.Concat(merge.Messages)))
        Assert.True(missing.Count = 0, String.Join(Environment.NewLine, missing))
    End Sub

    ''' <summary>
    ''' 01-39 additional information, the account breakdown chosen: 帳表別設定 (the creation it asks for answered Yes) opens
    ''' the statements' settings, whose list heads its columns in words and lists the breakdown statements (the first 預貯金).
    ''' The creation and the choice are undone after.
    ''' </summary>
    <Fact>
    Public Sub TheStatementSettingsHeadTheirColumns()
        Dim missing As New List(Of String)()
        Dim seen As Boolean
        Dim listed As String = Nothing
        Dim context As Jalnorex.Ixvorio.Framework.Data.UserContextData = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiMsChohyoSetteiKus" Then Return False
                                    seen = True
                                    missing.AddRange(Unheaded(f, "shtUchiwakeshoName"))
                                    Dim view As DataGridView = f.Controls.Find("shtUchiwakeshoName", True).Single().Controls.OfType(Of DataGridView)().Single()
                                    If view.Rows.Count > 0 Then listed = CStr(view.Rows(0).Cells(0).FormattedValue)
                                    f.Close()
                                    Return True
                                End Function)
        Try
            job.Run("mnuMsFukaJohoSettei", Sub(screen)
                                               context = DirectCast(screen, FormBase).UserContext
                                               DirectCast(screen.Controls.Find("optKamokuUchiwakeInfoKbn1", True).Single(), RadioButton).Checked = True
                                               DirectCast(screen.Controls.Find("btnKamokuChohyobetsuSettei", True).Single(), Button).PerformClick()
                                               Application.DoEvents()
                                           End Sub)
        Finally
            If context IsNot Nothing Then
                Dim data = New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsFukaJohoSetteiBusinessLogicGW().GetData(context)
                data.ZaiBasicInfoData.M_ZaiBasicInfo(0).UchiwakeshoShiyoKbn = False
                Call New Jalnorex.Ixvorio.Zai.Ms.UI.ServiceGateway.ZaiMsFukaJohoSetteiBusinessLogicGW().SetData(context, data, True, False)
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiFukaInfoKamokuSetteiDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
                Call New Jalnorex.Ixvorio.Zai.Fw.DataAccess.ZaiFukaInfoShiyoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
            End If
        End Try
        Assert.True(seen, String.Join(" | ", job.Errors.Concat(job.Messages)))
        Assert.True(missing.Count = 0, String.Join(Environment.NewLine, missing))
        Assert.Equal("預貯金", listed)
    End Sub

    ''' <summary>
    ''' 02-35 check list previewed for a month with a voucher: the preview window closes by its own button, and F12 from the
    ''' keyboard then reaches the screen again and closes it.
    ''' </summary>
    <Fact>
    Public Sub ThePreviewClosesByItsButton()
        Dim preview As Form = Nothing
        Dim closed As Boolean
        Dim job As New BMenuJob(Function(f)
                                    Dim close As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = "閉じる")
                                    If close Is Nothing Then Return False
                                    preview = f
                                    close.PerformClick()
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As New SqlCommand("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99171, 0, '0', @p0, 1, 1700, 5, 1700, 1700)", con)
                cmd.Parameters.AddWithValue("@p0", New Date(2026, 5, 17))
                cmd.ExecuteNonQuery()
            End Using
            Try
                job.Run("mnuSwCheckListOutput", Sub(screen)
                                                    For Each name As String In {"uclOutputFromMonth", "uclOutputToMonth"}
                                                        TypeInto(screen.Controls.Find(name, True).Single().Controls.Find("txtTsukiAppoint", True).Single(), "5")
                                                    Next
                                                    BMenuJob.Press(screen, 9)
                                                    KeyToFocused(screen, Keys.F12)
                                                    closed = screen.IsDisposed OrElse Not screen.Visible
                                                End Sub)
            Finally
                Using cmd As New SqlCommand("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99171", con)
                    cmd.ExecuteNonQuery()
                End Using
            End Try
        End Using
        Assert.True(preview IsNot Nothing, String.Join(" | ", job.Messages.Concat(job.Errors)))
        Assert.True(preview.IsDisposed)
        Assert.True(closed, "F12 did not reach the screen after the preview")
    End Sub

    ''' <summary>
    ''' 08-31 calculation period, set once before (a period kind saved): F10 asks whether to change the period, its words
    ''' from the message master with the dates and period names in place (an account-system question before it answered
    ''' Yes, this one No: nothing is saved).
    ''' </summary>
    <Fact>
    Public Sub AMessageShowsItsParameterValues()
        Dim job As New BMenuJob(Function(f) If(f.Controls.Cast(Of Control)().Any(Function(c) c.Text.Contains("計算期間を")), BMenuJob.No(f), BMenuJob.Yes(f)))
        CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfKeisanKikanSettei", Sub(screen)
                                                                          DirectCast(screen.Controls.Find("optKeisanKikankbn1", True)(0), RadioButton).Checked = True
                                                                          BMenuJob.Press(screen, 10)
                                                                      End Sub))
        Dim asked As String = job.Messages.Single(Function(m) m.Contains("計算期間を"))
        Assert.DoesNotContain("MessageParameter", asked)
        Assert.DoesNotContain("{", asked)
        Assert.Contains("年 4月 1日～", asked)
    End Sub

    ''' <summary>
    ''' 04-51 補助集計表: Excel clicked and F9 pressed on the keyboard, twice (the second time after the first answer's
    ''' message box): each press reaches the screen and its answer is shown again.
    ''' </summary>
    <Fact>
    Public Sub F9ReachesTheScreenAfterAnOptionIsClicked()
        Dim job As New BMenuJob(Function(f) False)
        Dim shownAfter As New List(Of Integer)()
        job.Run("mnuHjShukeiOutput", Sub(screen)
                                         Dim month = DirectCast(screen.Controls.Find("uclOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor)
                                         TypeInto(month.Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                         Dim excel As Control = screen.Controls.Find("optExcel", True).Single()
                                         For i As Integer = 1 To 2
                                             ' a left click on the option, then F9 from the keyboard to the control that has the focus
                                             Dim at As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
                                             GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(excel, {at})
                                             GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(excel, {at})
                                             Application.DoEvents()
                                             KeyToFocused(screen, Keys.F9)
                                             shownAfter.Add(job.Messages.Count)
                                         Next
                                     End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal({1, 2}, shownAfter.ToArray())
    End Sub

    ''' <summary>
    ''' 04-51 補助集計表: Excel clicked once, then F9 pressed on the keyboard twice: the message box of the first press gives the
    ''' focus back to the control that had it, so the second press reaches the screen and its answer is shown again.
    ''' </summary>
    <Fact>
    Public Sub F9ReachesTheScreenAgainAfterItsMessageBox()
        Dim job As New BMenuJob(Function(f) False)
        Dim shownAfter As New List(Of Integer)()
        job.Run("mnuHjShukeiOutput", Sub(screen)
                                         TypeInto(screen.Controls.Find("uclOutputMonth", True).Single().Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                         Dim at As New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)
                                         Dim excel As Control = screen.Controls.Find("optExcel", True).Single()
                                         GetType(Control).GetMethod("OnMouseDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(excel, {at})
                                         GetType(Control).GetMethod("OnMouseUp", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(excel, {at})
                                         For i As Integer = 1 To 2
                                             ' F9 from the keyboard goes to the control that has the focus
                                             KeyToFocused(screen, Keys.F9)
                                             shownAfter.Add(job.Messages.Count)
                                         Next
                                     End Sub)
        Assert.Empty(job.Errors)
        Assert.Equal({1, 2}, shownAfter.ToArray())
    End Sub

    ''' <summary>A key from the keyboard: it goes to the control that has the focus (to none when none has it).</summary>
    Friend Shared Sub KeyToFocused(screen As Form, key As Keys)
        Dim focused As Control = Descendants(screen).FirstOrDefault(Function(c) c.Focused)
        If focused IsNot Nothing Then
            GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(focused, {Message.Create(focused.Handle, &H100, New IntPtr(key), IntPtr.Zero)})
        End If
        Application.DoEvents()
    End Sub

    Private Shared Function Descendants(parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Descendants(c)))
    End Function

End Class
