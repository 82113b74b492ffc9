''' <summary>
''' Screens 02-31's journal screen (mnuSwShiwakeInput, the journal style) opens from its own menu bar: 表示 › 合計残高試算表's
''' 勘定合計 view and the 帳表選択 › チェック資料 report screens it creates itself.
''' </summary>
<Collection("Database")>
Public Class M2SwJournalMenuScreensTests

    ''' <summary>
    ''' 表示 › 合計残高試算表 for May, F8 勘定合計: without an error box, the view shows the lines the trial balance flags as
    ''' 勘定合計 lines (the statements' element totals and the empty 仕入高 line it adds), in its order.
    ''' </summary>
    <Fact>
    Public Sub TheTrialBalancesF8ShowsTheTotalLines()
        Dim names As String() = Nothing
        Dim job As New BMenuJob(Function(f) False)
        ClientSettings.Run(M2SwJournalScreensTests.JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
            M2SwJournalScreensTests.ClickMay(journal)
            Dim shisanhyo As Form = M2SwJournalScreensTests.PressMenu(journal, "mnuKcGokeiZandaka1Item")
            BMenuJob.Press(shisanhyo, 8)
            Dim view As DataGridView = BMenuJob.GridView(shisanhyo.Controls.Find("shtShisanhyo", True).Single())
            names = Enumerable.Range(0, view.RowCount).Select(Function(r) Convert.ToString(view(2, r).FormattedValue)).ToArray()
            BMenuJob.Press(shisanhyo, 12)
        End Sub))
        Assert.True(job.Errors.Count = 0 AndAlso job.Messages.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal({"資産", "負債", "純資産", "", "売上総利益", "販売費及び一般管理費", "営業損益", "経常損益", "当期純損益"},
                     names.Select(Function(n) n.Replace(" ", "")))
    End Sub

    ''' <summary>
    ''' 帳表選択 › チェック資料 › 仕訳チェックリスト出力 and 振替伝票出力, which 02-31 creates itself: each opens without an error box
    ''' and its header shows the client and its period, as from the menu.
    ''' </summary>
    <Fact>
    Public Sub TheReportScreensShowTheClientInTheirHeader()
        Dim headers As New List(Of String)()
        Dim job As New BMenuJob(Function(f)
                                    If Not {"frmZaiSwCheckListOutput", "frmZaiSwFurikaeDenpyoOutput"}.Contains(f.Name) Then Return False
                                    Dim header As Control = f.Controls.Find("uclHeader", True).Single()
                                    headers.Add(f.Name & ": " & String.Join(" ", header.Controls.OfType(Of Label)().Select(Function(l) l.Text).Where(Function(t) t <> "")))
                                    f.Close()
                                    Return True
                                End Function)
        ClientSettings.Run(M2SwJournalScreensTests.JournalStyle, Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
            M2SwJournalScreensTests.PressMenu(journal, "mnuSwCheckListOutputItem")
            M2SwJournalScreensTests.PressMenu(journal, "mnuSwFurikaeDenpyoOutputItem")
        End Sub))
        Assert.True(job.Errors.Count = 0 AndAlso job.Messages.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal({"frmZaiSwCheckListOutput: 1001 サンプル商事株式会社 2026/04/01 ～ 2027/03/31",
                      "frmZaiSwFurikaeDenpyoOutput: 1001 サンプル商事株式会社 2026/04/01 ～ 2027/03/31"}, headers)
    End Sub

End Class
