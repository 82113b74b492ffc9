Imports System.Text.RegularExpressions
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The department balance job of 060 (mnuBmZandakaInput, frmZaiBmZandakaInput): after a department code and the
''' month (経過月 13, the settlement month: the months from the journal's start month April on come from vouchers and
''' stay locked) are typed with the keyboard (Enter and Tab from box to box), the account code 511 typed into 科目コード puts the cursor on that account's balance
''' (残高, not its name), and a balance typed there is stored for that department, account and the current period
''' when 確認 is pressed (which then clears the screen for the next department, as its code says, rather than closing
''' it); the department's code typed again, 出力指示 (F9) with 連月 and PDF prints the typed balance in the settlement
''' column. Department, balance rows and the account's setting are the test's own and put back at the end.
''' </summary>
<Collection("Database")>
Public Class BBmZandakaInputJobTests

    Private Const BumonNaibuID As Integer = 99491

    <Fact>
    Public Sub ConfirmStoresTheTypedMonthAmountOfTheDepartment()
        Dim listed As String = Nothing, month As String = Nothing
        Dim stored As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        Dim listing As String() = Nothing
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' The department menu is offered only with the client's department management on (the user's own setting).
            Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
            Dim bumonKanri As Object() = ClientSettings.Switch(departments)
            Try
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B49', N'B49部門', '', '0', '0', '0', '0', 1)", BumonNaibuID)
                job.Run("mnuBmZandakaInput", Sub(screen)
                                                 screen.Controls.Find("uclBumonCode", True).Single().Controls.Find("txtBumonCode", True).Single().Focus()
                                                 ' Keys into the focused box: the code, Enter (to 月別入力), Tab (入力年月), Tab (経過月), the month
                                                 ' the figures are for: 13, the settlement month, Enter.
                                                 For Each key As Object In New Object() {"B49", Keys.Enter, Keys.Tab, Keys.Tab, "13", Keys.Enter}
                                                     Dim target As Control = Focused(screen)
                                                     If TypeOf key Is String Then
                                                         BMenuJob.Type(target, CStr(key))
                                                     ElseIf Not target.PreProcessMessage(Message.Create(target.Handle, &H100, New IntPtr(CInt(key)), IntPtr.Zero)) Then
                                                         Throw New InvalidOperationException(key.ToString() & " not taken by " & target.Name)
                                                     End If
                                                     Application.DoEvents()
                                                 Next
                                                 month = screen.Controls.Find("txtTsukiAppoint", True).Single().Text
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtBumonKamokuZandakaTsuki", True).Single(), JalnorexSheetEx)
                                                 Dim kamoku As Control = screen.Controls.Find("uclAtamadashiKamokuCode", True).Single()
                                                 J02SwJobTests.TypeInto(kamoku, "511")
                                                 PMsPage01JobTests.Validated(kamoku)
                                                 Dim at = sheet.ActivePosition
                                                 listed = sheet(0, at.Row).Text & " column " & at.Column
                                                 sheet.EditState = True
                                                 sheet.Controls.OfType(Of DataGridView)().Single().EditingControl.Text = "70000"
                                                 sheet.EditState = False
                                                 Application.DoEvents()
                                                 DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                 Application.DoEvents()
                                             End Sub)
                ' 出力指示 (F9) in its print dialog: 連月, PDF, 印刷 (F9).
                Dim print As New BMenuJob(Function(f)
                                              If Not f.Controls.Find("optOutputStyle1", True).Any() Then Return False
                                              DirectCast(f.Controls.Find("optOutputStyle1", True).Single(), RadioButton).Checked = True
                                              DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                              BMenuJob.Press(f, 9)
                                              Return False
                                          End Function)
                listing = Printed.Reports("ZaiBmZandakaRengetsuOutputEdit", Sub() print.Run("mnuBmZandakaInput", Sub(screen)
                                                                                                                  Dim code As Control = screen.Controls.Find("uclBumonCode", True).Single()
                                                                                                                  J02SwJobTests.TypeInto(code, "B49")
                                                                                                                  PMsPage01JobTests.Validated(code)
                                                                                                                  BMenuJob.Press(screen, 9)
                                                                                                              End Sub))
                Using cmd As New SqlCommand("SELECT K.KamokuCode, Z.KiKbn, Z.KarikataHasseiGaku13, Z.KashikataHasseiGaku13 FROM M_ZaiBumonKamokuZandaka AS Z INNER JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = Z.JimushoID AND K.NaibuID = Z.NaibuID AND K.KamokuNaibuID = Z.KamokuNaibuID WHERE Z.JimushoID = '0001' AND Z.NaibuID = 1 AND Z.BumonNaibuID = @p0", con)
                    cmd.Parameters.AddWithValue("@p0", BumonNaibuID)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored.Add(String.Format("{0} {1} {2:0} {3:0}", reader(0), reader(1), reader(2), reader(3)))
                        End While
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                ClientSettings.Restore(departments, bumonKanri)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal("13", month)
        Assert.Equal("511 column 4", listed)
        Assert.Equal(New String() {"511 1 0 70000"}, stored.ToArray())
        Dim text As String = Assert.Single(listing)
        Assert.Contains("KamokuName: 売上高", text)
        Assert.Contains("KessanZandaka: 70,000", text)
    End Sub

    ''' <summary>
    ''' The month 4 (April, the journal's start month: its figures come from vouchers, the screen locks its column): the
    ''' balance 5000 typed on 511's locked cell is not taken, the cell shows what it showed, and 確認 stores nothing.
    ''' </summary>
    <Fact>
    Public Sub TheLockedMonthTakesNoTyping()
        Dim listed As String = Nothing, before As String = Nothing, shown As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
        Dim bumonKanri As Object() = ClientSettings.Switch(departments)
        Dim stored As Object
        Try
            Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B49', N'B49部門', '', '0', '0', '0', '0', 1)", BumonNaibuID)
            job.Run("mnuBmZandakaInput", Sub(screen)
                                             screen.Controls.Find("uclBumonCode", True).Single().Controls.Find("txtBumonCode", True).Single().Focus()
                                             ' the code, Enter (to 月別入力), Tab (入力年月), Tab (経過月), the month 4, Tab
                                             For Each key As Object In New Object() {"B49", Keys.Enter, Keys.Tab, Keys.Tab, "4", Keys.Tab}
                                                 Dim target As Control = Focused(screen)
                                                 If TypeOf key Is String Then
                                                     BMenuJob.Type(target, CStr(key))
                                                 ElseIf Not target.PreProcessMessage(Message.Create(target.Handle, &H100, New IntPtr(CInt(key)), IntPtr.Zero)) Then
                                                     Throw New InvalidOperationException(key.ToString() & " not taken by " & target.Name)
                                                 End If
                                                 Application.DoEvents()
                                             Next
                                             Dim sheet = DirectCast(screen.Controls.Find("shtBumonKamokuZandakaTsuki", True).Single(), JalnorexSheetEx)
                                             ' a click on 511's balance (the column the screen lets the cursor into and locks)
                                             Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = "511")
                                             BMenuJob.Click(sheet, 4, row)
                                             Dim at = sheet.ActivePosition
                                             listed = sheet(0, at.Row).Text & " column " & at.Column
                                             before = sheet(at.Column, at.Row).Text
                                             sheet.Focus()
                                             Application.DoEvents()
                                             J02SwJobTests.Keyboard(DirectCast(screen, Form), "5000~")
                                             shown = sheet(at.Column, at.Row).Text
                                             DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                             Application.DoEvents()
                                         End Sub)
            stored = Db.Scalar("SELECT COUNT(*) FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
        Finally
            Db.Exec("DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
            Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
            ClientSettings.Restore(departments, bumonKanri)
        End Try
        ' (job.Errors is not asserted here: the month 4 disables the unit choice the focus passes, and Mono's focus message
        ' on its panel logs "Cannot activate invisible or disabled control")
        Assert.Equal("511 column 4", listed)
        Assert.Equal(before, shown)
        Assert.Equal(0, CInt(stored))
    End Sub

    ''' <summary>
    ''' A department code no department has, typed and left, is refused (its message) and holds the screen; emptied and
    ''' left again, 終了 (F12) closes the screen (the refused code's mark went with the entry that passed).
    ''' </summary>
    <Fact>
    Public Sub AnUnknownCodeEmptiedLetsTheScreenClose()
        Dim closed As Boolean
        Dim job As New BMenuJob(Function(f) False)
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                job.Run("mnuBmZandakaInput", Sub(screen)
                                                 Dim code As Control = screen.Controls.Find("uclBumonCode", True).Single().Controls.Find("txtBumonCode", True).Single()
                                                 For Each typed As String In {"Z99", ""}
                                                     J02SwJobTests.TypeInto(code, typed)
                                                     Dim leaving As New System.ComponentModel.CancelEventArgs()
                                                     GetType(Control).GetMethod("OnValidating", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(code, New Object() {leaving})
                                                     If Not leaving.Cancel Then GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(code, New Object() {EventArgs.Empty})
                                                     Application.DoEvents()
                                                 Next
                                                 BMenuJob.Press(screen, 12)
                                                 closed = screen.IsDisposed OrElse Not screen.Visible
                                             End Sub)
            End Sub)
        Assert.Empty(job.Errors)
        Assert.Contains(job.Messages, Function(m) m.Contains("部門コードが正しくありません"))
        Assert.True(closed)
    End Sub

    ''' <summary>
    ''' 出力指示 (F9) of 05-37 from its menu button, after the department code is typed: the print dialog's 月別 (April) or
    ''' 連月, PDF and 印刷 (F9) print the department's April voucher (支払手数料 6,161, its debit on 月別's account row), and its
    ''' profit totals (営業損益) as its April sale of 110,000 less that cost, 103,839 (the totals added the cost while the seed
    ''' gave every total the sign P), on the balance list
    ''' (ZaiBmZandakaTangetsuOutputEdit / ZaiBmZandakaRengetsuOutputEdit, which no part held; the department balances'
    ''' function gave no KariKashiKbn, and the SQL stand-in answered its query with "Internal connection fatal error").
    ''' </summary>
    <Theory>
    <InlineData("optOutputStyle0", "ZaiBmZandakaTangetsuOutputEdit", "TogetsuZandaka: 6,161", "TogetsuZandaka: 103,839")>
    <InlineData("optOutputStyle1", "ZaiBmZandakaRengetsuOutputEdit", "Zandaka1: 6,161", "Zandaka1: 103,839")>
    Public Sub PrintListsTheDepartmentsBalance(style As String, report As String, amount As String, profit As String)
        Dim reports As String() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If Not f.Controls.Find(style, True).Any() Then Return False
                                    DirectCast(f.Controls.Find(style, True).Single(), RadioButton).Checked = True
                                    ' 月指定 (the monthly list's month): April
                                    If style = "optOutputStyle0" Then DirectCast(f.Controls.Find("uclMonthShitei", True).Single(), Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 4
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        ClientSettings.Run({New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}},
            Sub()
                Try
                    Db.Exec("INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B37', N'B37部門', '', '0', '0', '0', '0', 1)", BumonNaibuID)
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 7, @p0, 6161, 1, 6161, 6161)",
                            BumonNaibuID, New Date(2026, 4, 20))
                    ' the department's sale (売上高 110,000), from which its profit totals take the expense
                    Db.Exec("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiBumonNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0 + 1, 0, '0', @p1, 1, 110000, 5, @p0, 110000, 110000)",
                            BumonNaibuID, New Date(2026, 4, 10))
                    reports = Printed.Reports(report, Sub() job.Run("mnuBmZandakaInput", Sub(screen)
                                                                                             Dim code As Control = screen.Controls.Find("uclBumonCode", True).Single()
                                                                                             J02SwJobTests.TypeInto(code, "B37")
                                                                                             PMsPage01JobTests.Validated(code)
                                                                                             BMenuJob.Press(screen, 9)
                                                                                         End Sub))
                Finally
                    Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (@p0, @p0 + 1)", BumonNaibuID)
                    Db.Exec("DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                    Db.Exec("DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                End Try
            End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(vbLf, job.Errors) & vbLf & String.Join(" | ", job.Messages))
        Dim text As String = Assert.Single(reports)
        Assert.Contains("BumonName: B37部門", text)
        Assert.Contains("KamokuName: 支払手数料", text)
        Assert.Contains(amount, text)
        ' the profit totals less the expense (the sale's 110,000 less 6,161), not with it added
        Assert.Matches("KamokuName: 営業損益\r?\n(?:(?!.*KamokuName).*\r?\n)*?.*" & profit, text)
        ' the monthly list's account row prints its debit (the output style as seeded, 借方/貸方 相殺して出力)
        If style = "optOutputStyle0" Then Assert.Matches(New Regex("KamokuCode: 741\r?\n.*\r?\n.*\r?\n.* KarikataHasseiGaku: 6,161\r?$", RegexOptions.Multiline), text)
        Assert.Empty(Printed.PastTheEdge(text))
    End Sub

    ''' <summary>The control the keyboard's keys go to.</summary>
    Private Shared Function Focused(ByVal parent As Control) As Control
        For Each c As Control In parent.Controls
            If c.Focused Then Return c
            Dim inner As Control = Focused(c)
            If inner IsNot Nothing Then Return inner
        Next
        Return Nothing
    End Function

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
