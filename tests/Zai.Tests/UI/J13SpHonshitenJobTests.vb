Imports GrapeCity.Win.ElTabelle

''' <summary>
''' 13-31 本支店合併 pressed on its own menu button, with the seed's second client, the branch 1002.
''' </summary>
<Collection("Database")>
Public Class J13SpHonshitenJobTests

    ''' <summary>
    ''' 顧問先追加 lists the branch 1002 in the client-select dialog; 全選択 and 確定 put it into 合併する顧問先 with its
    ''' fiscal year.
    ''' </summary>
    <Fact>
    Public Sub TheBranchIsListedAndAddedToTheClientsToMerge()
        Dim listed As String = Nothing, added As String = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpKomonsakiSelect" Then Return False
                                    Dim list = DirectCast(f.Controls.Find("shtKomonsakiList", True).Single(), Sheet)
                                    If list.MaxRows > 0 Then listed = list(0, 0).Text & " " & list(1, 0).Text
                                    DirectCast(f.Controls.Find("btnAllSelect", True).Single(), Button).PerformClick()
                                    BMenuJob.Press(f, 10)
                                    Return True
                                End Function)
        job.Run("mnuSpHonshiten", Sub(screen)
                                      DirectCast(screen.Controls.Find("btnAdd", True).Single(), Button).PerformClick()
                                      Application.DoEvents()
                                      Dim merged = DirectCast(screen.Controls.Find("dgdCmmKomonsakiInfo", True).Single(), MultiRowSheet)
                                      If merged.MaxMRows > 0 Then added = merged(0, 0, 0).Text & " " & merged(0, 1, 0).Text & " " & merged(0, 2, 0).Text
                                  End Sub)
        Assert.True(job.Errors.Count = 0 AndAlso job.Messages.Count = 0, String.Join(" | ", job.Errors.Concat(job.Messages)))
        Assert.Equal("1002 大阪支店", listed)
        Assert.Equal("1002 大阪支店 R 8. 4. 1～R 9. 3.31", added)
    End Sub

End Class
