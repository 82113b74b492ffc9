Imports GrapeCity.Win.ElTabelle

''' <summary>
''' 02-31's 機能選択 settings on the seeded client, seen in the journal screen (mnuSwShiwakeInput): the voucher number
''' 自動採番 gives, and the voucher list in 2行表示. April's vouchers No. 1 (4/10) and No. 2 (4/11) are the test's own,
''' written first and removed at the end.
''' </summary>
<Collection("Database")>
Public Class M2SwKinoSelectTests

    ''' <summary>入力項目設定 › 伝票番号 自動採番, confirmed with April's No. 1 and 2 listed: the No. box offers 3.</summary>
    <Fact>
    Public Sub AutoNumberingAfterNumbersOneAndTwoOffersThree()
        Dim offered As String = Nothing
        Dim job As New BMenuJob(Function(f) False)
        WithAprilVouchers({New Object() {"M_ZaiInputSettei", "TanitsuDenpyoNumberInputSettei", "0"}},
                          Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                                                                 J02SwJobTests.ChooseApril(journal)
                                                                 Dim settei As Form = M2SwJournalScreensTests.PressMenu(journal, "mnuInputItemSelectItem")
                                                                 DirectCast(settei.Controls.Find("optTanitsuDenpyoNumberInputSettei1", True).Single(), RadioButton).Checked = True
                                                                 DirectCast(settei.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                                 Application.DoEvents()
                                                                 offered = journal.Controls.Find("txtDenpyoNumber", True).Single().Text
                                                             End Sub))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("3", offered)
    End Sub

    ''' <summary>
    ''' 2行表示 (ShiwakeRowKbn 0): the list shows each voucher on two lines, its third (科目分類) line hidden, and as many
    ''' vouchers as its height takes at two lines; Return on the last cell of No. 1's second line goes on to the first
    ''' line of No. 2.
    ''' </summary>
    <Fact>
    Public Sub TwoLineDisplayShowsEachVoucherOnTwoLines()
        Dim shown As String = Nothing, unfilled As Integer, clicked As Integer, afterReturn As Integer
        Dim job As New BMenuJob(Function(f) False)
        WithAprilVouchers({New Object() {"M_ZaiBasicInfo", "ShiwakeRowKbn", "0"}},
                          Sub() job.Run("mnuSwShiwakeInput", Sub(journal)
                                                                 J02SwJobTests.ChooseApril(journal)
                                                                 Dim list = DirectCast(journal.Controls.Find("dgdShiwakeDenpyo", True).Single(), MultiRowSheet)
                                                                 Dim view As DataGridView = BMenuJob.GridView(list)
                                                                 Dim first As Integer = Enumerable.Range(0, list.MaxMRows).Single(Function(m) list(m, 4, 0).Text = "1")
                                                                 ' the lines of No. 1 the list shows, by their heights
                                                                 shown = String.Join(",", Enumerable.Range(first * 3, 3).Select(Function(r) If(view.Rows(r).Visible, view.Rows(r).Height, 0)))
                                                                 unfilled = list.Height - view.Rows.GetRowsHeight(DataGridViewElementStates.Visible)
                                                                 BMenuJob.Click(list, 20, first * 3 + 1)
                                                                 view.Focus()
                                                                 Application.DoEvents()
                                                                 clicked = view.CurrentCell.RowIndex
                                                                 J02SwJobTests.Keyboard(journal, "~")
                                                                 afterReturn = view.CurrentCell.RowIndex
                                                             End Sub))
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors.Concat(job.Messages)))
        Assert.Equal("20,20,0", shown)
        Assert.InRange(unfilled, -40, 40)
        Assert.Equal(1, clicked Mod 3)
        Assert.Equal(clicked + 2, afterReturn)
    End Sub

    ''' <summary>Runs the body with April's No. 1 and 2 written and the settings switched; removes them after.</summary>
    Private Shared Sub WithAprilVouchers(settings As Object()(), body As Action)
        Dim insert As String = "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo) VALUES ('0001', 1, @p0, 0, '0', @p1, @p2, 2, @p3, 5, @p3, @p3, N'')"
        Try
            Db.Exec(insert, 99861, 1, New Date(2026, 4, 10), 1000)
            Db.Exec(insert, 99862, 2, New Date(2026, 4, 11), 2000)
            ClientSettings.Run(M2SwJournalScreensTests.JournalStyle.Concat(settings).ToArray(), body)
        Finally
            Db.Exec("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber IN (99861, 99862)")
            Db.Exec("DELETE FROM T_FwkExclusion WHERE JimushoID = '0001' AND NaibuID = 1 AND DetailesFuncID = 'ZaiF'")
        End Try
    End Sub

End Class
