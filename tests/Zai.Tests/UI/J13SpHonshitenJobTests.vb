' Two UI tests drive the 本支店合併 screen from its menu button through BMenuJob, and the Form handler
' given to its constructor answers the client-select dialog the screen opens. The first test seeds
' a branch voucher tagged by the amount 3131 on one open connection. It then adds the branch
' through the dialog, sets both months to 4 and presses F10. It counts the merged copy on the same
' connection and deletes every 3131 voucher and the stored merge-client rows before any assert
' runs. The second test only types into the from-month and reads what the to-month box holds.
Imports System.Data.SqlClient
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' 13-31 本支店合併 pressed on its own menu button, with the seed's second client, the branch 1002.
''' </summary>
<Collection("Database")>
Public Class J13SpHonshitenJobTests

    ''' <summary>
    ''' 顧問先追加 lists the branch 1002 in the client-select dialog; 全選択 and 確定 put it into 合併する顧問先 with its
    ''' fiscal year; with the months 4 to 4 typed, F10 開始 (answered Yes) merges the branch's April voucher into the
    ''' client's journal and says 処理が終了しました。
    ''' </summary>
    <Fact>
    Public Sub TheBranchIsListedAddedAndItsVoucherMerged()
        ' These stay Nothing when the grid they are read from has no rows, so the Equal asserts
        ' then fail rather than the callbacks throwing.
        Dim listed As String = Nothing, added As String = Nothing
        Dim merged As Object
        ' The handler touches only the dialog with this name: it copies the first row's number and
        ' name, presses 全選択 and then F10 on the dialog, and returns True; every other form gets
        ' False.
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpKomonsakiSelect" Then Return False
                                    Dim list = DirectCast(f.Controls.Find("shtKomonsakiList", True).Single(), Sheet)
                                    If list.MaxRows > 0 Then listed = list(0, 0).Text & " " & list(1, 0).Text
                                    DirectCast(f.Controls.Find("btnAllSelect", True).Single(), Button).PerformClick()
                                    BMenuJob.Press(f, 10)
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' The voucher goes to NaibuID 2 (the branch) and is dated 17 April, inside the months
            ' 4 to 4 typed later; 3131 on every amount is the marker the count and the cleanup
            ' select by.
            Using cmd As New SqlCommand("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 2, 1, 0, '0', @p0, 1, 3131, 5, 3131, 3131)", con)
                cmd.Parameters.AddWithValue("@p0", New Date(2026, 4, 17))
                cmd.ExecuteNonQuery()
            End Using
            ' Finally makes the cleanup run even when Run or the count throws.
            Try
                job.Run("mnuSpHonshiten", Sub(screen)
                                              DirectCast(screen.Controls.Find("btnAdd", True).Single(), Button).PerformClick()
                                              ' DoEvents lets the grid take the client the dialog
                                              ' added before its cells are read.
                                              Application.DoEvents()
                                              Dim list = DirectCast(screen.Controls.Find("dgdCmmKomonsakiInfo", True).Single(), MultiRowSheet)
                                              ' Three cells of record 0 joined by spaces give, for
                                              ' the seed, "1002 大阪支店 R 8. 4. 1～R 9. 3.31".
                                              If list.MaxMRows > 0 Then added = list(0, 0, 0).Text & " " & list(0, 1, 0).Text & " " & list(0, 2, 0).Text
                                              For Each name As String In {"uclFromMonth", "uclToMonth"}
                                                  J02SwJobTests.TypeInto(screen.Controls.Find(name, True).Single().Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                              Next
                                              BMenuJob.Press(screen, 10)
                                          End Sub)
                ' Only a copy made by the merge can match: the seeded row has NaibuID 2, so a
                ' result of 1 means exactly one voucher reached NaibuID 1.
                merged = New SqlCommand("SELECT COUNT(*) FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND Kingaku = 3131", con).ExecuteScalar()
            Finally
                ' The voucher delete has no NaibuID condition, so it removes both the seeded row
                ' and the merged copy.
                For Each sql As String In {"DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND Kingaku = 3131",
                                           "DELETE FROM M_ZaiHonshitenGappeiKomonsaki WHERE JimushoID = '0001' AND NaibuID = 1"}
                    Call New SqlCommand(sql, con).ExecuteNonQuery()
                Next
            End Try
        End Using
        Assert.True(job.Errors.Count = 0, String.Join(" | ", job.Errors.Concat(job.Messages)))
        Assert.Equal("1002 大阪支店", listed)
        Assert.Equal("1002 大阪支店 R 8. 4. 1～R 9. 3.31", added)
        ' Exactly two messages are expected, the start confirmation first and the end notice
        ' second.
        Assert.True(job.Messages.Count = 2 AndAlso job.Messages(0).Contains("本支店合併を開始します。") AndAlso job.Messages(1).Contains("処理が終了しました。"), String.Join(" | ", job.Messages))
        Assert.Equal(1, CInt(merged))
    End Sub

    ''' <summary>
    ''' 13-31 with 4 typed into 合併する月(自) and Enter twice, through the empty 合併する月(至): the screen puts 4 into 合併する月(至)
    ''' (a one-month merge needs only the first month typed).
    ''' </summary>
    <Fact>
    Public Sub EnterThroughAnEmptyToMonthTakesTheFromMonth()
        Dim toMonth As String = Nothing
        ' Every form gets False, since this flow opens no dialog to answer.
        Dim job As New BMenuJob(Function(f) False)
        job.Run("mnuSpHonshiten", Sub(screen)
                                      ' Focus and DoEvents put the keyboard into the from-month's
                                      ' inner box before the keys are sent.
                                      screen.Controls.Find("uclFromMonth", True).Single().Controls.Find("txtTsukiAppoint", True).Single().Focus()
                                      Application.DoEvents()
                                      ' After the 4, the first Enter leaves the from-month and the
                                      ' second passes through the still-empty to-month.
                                      J02SwJobTests.Keyboard(screen, "4~~")
                                      toMonth = screen.Controls.Find("uclToMonth", True).Single().Controls.Find("txtTsukiAppoint", True).Single().Text
                                  End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(" | ", job.Errors))
        Assert.Equal("4", toMonth)
    End Sub

End Class
