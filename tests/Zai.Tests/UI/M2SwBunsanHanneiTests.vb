Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Sw.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.DataAccess

Namespace UI

    ''' <summary>
    ''' The job of mnuSwBunsanHanneiShori (frmZaiSwBunsanHanneiShori, F10): the vouchers entered apart by the
    ''' users chosen in its list are posted to the journal (084 ZaiSwShiwakeDataWriteLogic.WriteKariDBToHonDB
    ''' with the chosen user IDs); the entries of users not chosen stay pending. Two users' entries of the
    ''' seeded client in February 2027, written through the program's entry DAC.
    ''' </summary>
    <Collection("Database")>
    Public Class M2SwBunsanHanneiTests

        Private Shared Function Context(ByVal userID As String) As UserContextData
            Dim user As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            user.User.UserID = userID
            user.Komonsaki.NaibuID = 1
            user.Komonsaki.FromJigyoNendo = New Date(2026, 4, 1)
            user.Komonsaki.ToJigyoNendo = New Date(2027, 3, 31)
            Return user
        End Function

        Private Shared Sub Enter(ByVal userID As String, ByVal kingaku As Decimal)
            Dim entry As New ZaiSwTempResultData()
            Dim row = entry.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.NewT_ZaiShiwakeDenpyoTempRow()
            row.JimushoID = "0001"
            row.NaibuID = 1
            row.DenpyoKanriNumber = -1
            row.DeleteKbn = False
            row.KessanKbn = "0"
            row.DenpyoDate = New Date(2027, 2, 15)
            row.KariKamokuNaibuID = 6
            row.KashiKamokuNaibuID = 1
            row.Kingaku = kingaku
            entry.ZaiShiwakeDenpyoTemp.T_ZaiShiwakeDenpyoTemp.AddT_ZaiShiwakeDenpyoTempRow(row)
            Call New ZaiSwTempResultDac().WriteData(Context(userID), entry)
        End Sub

        <Fact>
        Public Sub OnlyTheChosenUsersEntriesArePosted()
            Enter("m2user1", 1111)
            Enter("m2user2", 2222)

            Assert.True(New ZaiSwShiwakeDataWriteLogic().WriteKariDBToHonDB(Context("zai01"), 1, False, {"m2user1"}))

            ' What is still pending is what a restore of each user finds (the restore posts it, which also clears it).
            Dim pending = Function(userID As String) New ZaiBunsanControlDac().AbnormalEndRestore(Context("zai01"), userID, 0).Tables(0).Rows.Count
            Assert.Equal(0, pending("m2user1"))
            Assert.Equal(1, pending("m2user2"))
        End Sub

    End Class

End Namespace
