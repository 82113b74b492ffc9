Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' Page 13 (特別処理) jobs pressed on their own menu buttons: the quote of another client's summaries (38) and the
''' account-system change (62): its list and its 開始.
''' </summary>
<Collection("Database")>
Public Class J13SpJobTests

    ''' <summary>
    ''' 13-62 科目体系変更: the current system shows its name and account count; 変更 lists the office's account systems,
    ''' its number typed and 確認 pressed put it into 変更する科目体系 and offer F10 開始.
    ''' </summary>
    <Fact>
    Public Sub AccountSystemChosenInTheListIsTheOneToChangeTo()
        Dim listed As String = Nothing, current As String = Nothing, chosen As String = Nothing, f10 As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If TypeOf f Is frmZaiFwKamokuTaikeiList Then
                                        Dim list = DirectCast(f.Controls.Find("shtKamokuList", True).Single(), GrapeCity.Win.ElTabelle.Sheet)
                                        If list.MaxRows > 0 Then listed = list(1, 0).Text & " " & list(2, 0).Text & " " & list(4, 0).Text & " " & list(5, 0).Text
                                        J02SwJobTests.TypeInto(f.Controls.Find("txtNumber", True).Single(), "1")
                                        DirectCast(f.Controls.Find("btnKakunin", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        job.Run("mnuSpKamokuTaikeiHenko", Sub(screen)
                                              Dim now = DirectCast(screen.Controls.Find("dgdGenzaiShiyoKamokuTaikei", True).Single(), GrapeCity.Win.ElTabelle.MultiRowSheet)
                                              current = now(0, 0, 0).Text & " " & now(0, 1, 0).Text
                                              DirectCast(screen.Controls.Find("btnUpdate", True).Single(), Button).PerformClick()
                                              Application.DoEvents()
                                              Dim target = DirectCast(screen.Controls.Find("dgdHenkoKamokuTaikei", True).Single(), GrapeCity.Win.ElTabelle.MultiRowSheet)
                                              chosen = target(0, 0, 0).Text & " " & target(0, 2, 0).Text & " " & target(0, 3, 0).Text
                                              f10 = DirectCast(screen.Controls.Find("uclBaseFunction", True).Single(), Jalnorex.Ixvorio.Framework.UI.JalnorexFunctionControl).F10KeyText
                                          End Sub)
        Assert.Empty(job.Errors)
        Assert.StartsWith("一般法人 ", current)
        Assert.Equal("1 一般法人 法人 一般", listed)
        Assert.Equal("一般法人 法人 一般", chosen)
        Assert.Equal("開始", f10)
    End Sub

    ''' <summary>
    ''' 13-62 科目体系変更: the family's second system (一般法人（消耗品費）, 21 accounts) chosen by its number in the list and
    ''' F10 開始 answered Yes: the screen pressed open again shows it as the system in use, with 20 accounts in use (its
    ''' manufacturing-cost account 811 is left unused: the client uses no manufacturing costs).
    ''' </summary>
    <Fact>
    Public Sub StartChangesToTheChosenSystemsAccounts()
        Dim chosen As String = Nothing, inUse As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If TypeOf f Is frmZaiFwKamokuTaikeiList Then
                                        J02SwJobTests.TypeInto(f.Controls.Find("txtNumber", True).Single(), "2")
                                        DirectCast(f.Controls.Find("btnKakunin", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        Try
            job.Run("mnuSpKamokuTaikeiHenko", Sub(screen)
                                                  DirectCast(screen.Controls.Find("btnUpdate", True).Single(), Button).PerformClick()
                                                  Application.DoEvents()
                                                  Dim target = DirectCast(screen.Controls.Find("dgdHenkoKamokuTaikei", True).Single(), GrapeCity.Win.ElTabelle.MultiRowSheet)
                                                  chosen = target(0, 0, 0).Text & " " & target(0, 1, 0).Text
                                                  BMenuJob.Press(screen, 10)
                                                  Dim again As Form = job.Open("mnuSpKamokuTaikeiHenko")
                                                  Dim now = DirectCast(again.Controls.Find("dgdGenzaiShiyoKamokuTaikei", True).Single(), GrapeCity.Win.ElTabelle.MultiRowSheet)
                                                  inUse = now(0, 0, 0).Text & " " & now(0, 1, 0).Text
                                              End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 30")
            ' The change marks the manufacturing-cost accounts (811) unused for a client that uses no manufacturing costs.
            Db.Exec("UPDATE M_ZaiKanjoKamoku SET ShiyoKbn = '1' WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 25")
            Db.Exec("UPDATE M_ZaiBasicInfo SET KamokuTaikeiNaibuID = 1, KamokuTaikeiSubID = 0, KamokuTaikeiName = N'一般法人' WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Equal("一般法人（消耗品費） 21", chosen)
        Assert.Contains(job.Messages, Function(m) m.Contains("処理が終了しました。"))
        Assert.Equal("一般法人（消耗品費） 20", inUse)
    End Sub

    ''' <summary>
    ''' 13-62 科目体系変更 with 製造原価科目 使用しない (the client's choice) once the manufacturing-cost account 811 is in use:
    ''' a balance row (13-35 leaves one of every account) or a voucher on it (as 02-31 stores 811 / 111 5,000): the system
    ''' chosen and F10 開始 say in words why the change stops.
    ''' </summary>
    <Theory>
    <InlineData("INSERT INTO M_ZaiKamokuZandaka (JimushoID, NaibuID, KamokuNaibuID, KiKbn, KishuZandaka) VALUES ('0001', 1, 25, '1', 0)",
                "DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 25", "科目残高で使用されている製造原価科目があるため、製造原価科目を使用しないにできません。")>
    <InlineData("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, 99662, 0, '0', '2026-04-10', 25, 5000, 1, 5000, 5000)",
                "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = 99662", "伝票で使用されている製造原価科目があるため、製造原価科目を使用しないにできません。")>
    Public Sub StartRefusedForTheManufacturingCostAccountInUseSaysWhy(use As String, undo As String, why As String)
        Dim job As New BMenuJob(Function(f)
                                    If TypeOf f Is frmZaiFwKamokuTaikeiList Then
                                        J02SwJobTests.TypeInto(f.Controls.Find("txtNumber", True).Single(), "1")
                                        DirectCast(f.Controls.Find("btnKakunin", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        Try
            Db.Exec(use)
            job.Run("mnuSpKamokuTaikeiHenko", Sub(screen)
                                                  DirectCast(screen.Controls.Find("btnUpdate", True).Single(), Button).PerformClick()
                                                  Application.DoEvents()
                                                  BMenuJob.Press(screen, 10)
                                              End Sub)
        Finally
            Db.Exec(undo)
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Contains(job.Messages, Function(m) m.Contains(why))
    End Sub

    ''' <summary>
    ''' 13-38 別顧問先からの摘要情報引用: the branch's number 1002 typed shows its name; with only 連想摘要情報 left checked, F10
    ''' 開始 answered Yes quotes the branch's association summary of 売上高, which 01-34 摘要登録 shows for 511; given the sales
    ''' tax kind 10 and 確認, the line takes the billing kind such lines must hold (2 対象外) and the screen closes.
    ''' </summary>
    <Fact>
    Public Sub QuoteFromTheBranchBringsItsSummary()
        Dim name As String = Nothing, shown As String = Nothing, closed As Boolean
        Dim job As New BMenuJob(Function(f) False)
        Try
            job.Run("mnuSpTekiyoInyoInfo", Sub(screen)
                                               J02SwJobTests.TypeInto(screen.Controls.Find("txtKomonsakiNumber", True).Single(), "1002")
                                               For Each box As String In {"chkTekiyo1", "chkTekiyo2", "chkTekiyo3", "chkHojo"}
                                                   Dim check = DirectCast(screen.Controls.Find(box, True).Single(), CheckBox)
                                                   check.Focus()
                                                   check.Checked = False
                                               Next
                                               Application.DoEvents()
                                               name = screen.Controls.Find("txtKomonsakiName", True).Single().Text
                                               BMenuJob.Press(screen, 10)
                                               Dim tekiyo As Form = job.Open("mnuMsTekiyoInput")
                                               Dim code As Control = tekiyo.Controls.Find("uclKamokuCode", True).First()
                                               code.Text = "511"
                                               PMsPage01JobTests.Validated(code)
                                               Dim list = DirectCast(tekiyo.Controls.Find("dgdRensoTekiyo", True).Single(), GrapeCity.Win.ElTabelle.MultiRowSheet)
                                               shown = list(0, 0, 0).Text
                                               ' The quoted line given the sales tax kind 10, then back to its summary and 確認.
                                               PMsPage01JobTests.TypeInto(list, 0, 2, "10")
                                               PMsPage01JobTests.TypeInto(list, 0, 0, shown)
                                               DirectCast(tekiyo.Controls.Find("btnAffirmation", True).First(), Button).PerformClick()
                                               Application.DoEvents()
                                               tekiyo.Close()
                                               Application.DoEvents()
                                               closed = tekiyo.IsDisposed
                                           End Sub)
        Finally
            Db.Exec("DELETE FROM M_ZaiTekiyoRenso WHERE JimushoID = '0001' AND NaibuID = 1")
        End Try
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        Assert.Contains("大阪支店", name)
        Assert.Contains(job.Messages, Function(m) m.Contains("処理が終了しました。"))
        Assert.Equal("大阪支店売上", shown)
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("請求区分を選択してください。"))
        Assert.True(closed, "01-34 did not close over the quoted summary")
    End Sub

End Class
