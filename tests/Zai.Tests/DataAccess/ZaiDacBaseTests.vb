' Tests the shared write methods on one concrete DAC. Rows builds an in-memory
' ZaiBunsanControlData for one NaibuID and any users, the DAC writes it, and ReadBack with Row
' reads the client's stored rows again to pick out one user. Each test owns NaibuIDs in the 911 to
' 916 range, so a test's assertions on a client's rows see only its own writes. 915 is written by
' the merge test only as a neighbouring client that the merge must leave alone.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' The write rules of ZaiDacBase (InsertInfo, UpdateInfo, ExecMarge) and of a DAC's DeleteInfo, through
''' ZaiBunsanControlDac (M_ZaiBunsanControl, key JimushoID, NaibuID, UserID) on the seeded database.
''' Each test uses its own NaibuID.
''' </summary>
<Collection("Database")>
Public Class ZaiDacBaseTests

    Private Const JimushoID As String = "0001"

    ''' <summary>
    ''' Every row starts with MainInputKbn True and SubInputKbn False, so a test that flips one flag
    ''' on one user can tell that user from the rest. Rows are added in the order of users, which is
    ''' the order the insert meets them.
    ''' </summary>
    Private Shared Function Rows(ByVal naibuID As Integer, ByVal ParamArray users As String()) As ZaiBunsanControlData
        Dim ds As New ZaiBunsanControlData()
        For Each user In users
            Dim row = ds.M_ZaiBunsanControl.NewM_ZaiBunsanControlRow()
            row.JimushoID = JimushoID
            row.NaibuID = naibuID
            row.UserID = user
            row.MainInputKbn = True
            row.SubInputKbn = False
            ds.M_ZaiBunsanControl.AddM_ZaiBunsanControlRow(row)
        Next
        Return ds
    End Function

    ''' <summary>
    ''' Each call reads the client again into a new dataset, so two calls give independent rows,
    ''' each carrying the RowVersion stored at that moment.
    ''' </summary>
    Private Shared Function ReadBack(ByVal naibuID As Integer) As ZaiBunsanControlData
        Return DirectCast(New ZaiBunsanControlDac().SelectInfo(JimushoID, naibuID), ZaiBunsanControlData)
    End Function

    ''' <summary>
    ''' Single throws when the user has no row or more than one, so each lookup also checks that the
    ''' user is stored exactly once.
    ''' </summary>
    Private Shared Function Row(ByVal ds As ZaiBunsanControlData, ByVal user As String) As ZaiBunsanControlData.M_ZaiBunsanControlRow
        Return ds.M_ZaiBunsanControl.Single(Function(r) r.UserID = user)
    End Function

    <Fact>
    Public Sub UpdateInfoWritesEachRowByItsKeyWithoutComparingRowVersion()
        Dim dac As New ZaiBunsanControlDac()
        dac.InsertInfo(Rows(911, "U1", "U2"), UserID:="setup")
        Dim stale = ReadBack(911)
        Dim before As Byte() = Row(stale, "U1").RowVersion

        Dim fresh = ReadBack(911)
        Row(fresh, "U1").SubInputKbn = True
        ' The count is 2 although only U1 changed, so every row of the dataset is written, not
        ' only the modified one.
        Assert.Equal(2, dac.UpdateInfo(fresh, UserID:="other"))

        ' The row read before that update still writes: the key alone picks the row, last write wins.
        Row(stale, "U1").MainInputKbn = False
        Assert.Equal(2, dac.UpdateInfo(stale, UserID:="me"))

        Dim saved = ReadBack(911)
        ' U1 ends as the stale copy left it. MainInputKbn is False from the stale change, and
        ' SubInputKbn is back to False because the stale row still held False and overwrote the
        ' True written by the fresh update.
        Assert.False(Row(saved, "U1").MainInputKbn)
        Assert.False(Row(saved, "U1").SubInputKbn)
        Assert.Equal("me", Row(saved, "U1").LastUpdateUserID)
        ' The stored RowVersion moved on from the one first read, even though the stale write was
        ' accepted.
        Assert.NotEqual(before, Row(saved, "U1").RowVersion)
        Assert.True(Row(saved, "U2").MainInputKbn)
    End Sub

    <Fact>
    Public Sub InsertInfoStopsAtADuplicateKeyWithTheEarlierRowsWritten()
        Dim dac As New ZaiBunsanControlDac()
        dac.InsertInfo(Rows(912, "U2"))

        ' With U2 already stored, inserting U1, U2, U3 fails at U2. 2627 is SQL Server's error
        ' number for a primary key or unique constraint violation.
        Dim ex = Assert.Throws(Of SqlException)(Sub() dac.InsertInfo(Rows(912, "U1", "U2", "U3")))
        Assert.Equal(2627, ex.Number)
        ' U1 stays written and U3 was never tried, so the rows before the failing one are not
        ' undone.
        Assert.Equal({"U1", "U2"}, ReadBack(912).M_ZaiBunsanControl.Select(Function(r) r.UserID).OrderBy(Function(u) u).ToArray())
    End Sub

    <Fact>
    Public Sub DeleteInfoOfAUserLeavesTheOtherUsers()
        Dim dac As New ZaiBunsanControlDac()
        dac.InsertInfo(Rows(913, "U1", "U2"))

        ' The count is of deleted rows. Only the row whose key holds U1 goes.
        Assert.Equal(1, dac.DeleteInfo(JimushoID, 913, "U1"))
        Assert.Equal({"U2"}, ReadBack(913).M_ZaiBunsanControl.Select(Function(r) r.UserID).ToArray())
    End Sub

    <Fact>
    Public Sub ExecMargeMakesTheClientsRowsThoseOfTheDataSet()
        Dim dac As New ZaiBunsanControlDac()
        dac.InsertInfo(Rows(914, "U1", "U2"))
        dac.InsertInfo(Rows(915, "U1"))

        ' The target keeps U1 (with SubInputKbn now True), drops U2 and adds U3. The merge should
        ' update U1, remove U2 and insert U3 for client 914.
        Dim target = Rows(914, "U1", "U3")
        Row(target, "U1").SubInputKbn = True
        Assert.Equal(2, dac.ExecMarge(target, JimushoID, 914, String.Empty, False, False, String.Empty, Nothing, Nothing, 0, "me"))

        Dim saved = ReadBack(914)
        Assert.Equal({"U1", "U3"}, saved.M_ZaiBunsanControl.Select(Function(r) r.UserID).OrderBy(Function(u) u).ToArray())
        Assert.True(Row(saved, "U1").SubInputKbn)
        Assert.Equal("me", Row(saved, "U3").LastUpdateUserID)
        ' Rows of another client are not the dataset's to remove.
        Assert.Equal(1, ReadBack(915).M_ZaiBunsanControl.Count)
    End Sub

    <Fact>
    Public Sub ExecMargeInTheCallersTransactionIsUndoneByItsRollback()
        Dim dac As New ZaiBunsanControlDac()
        dac.InsertInfo(Rows(916, "U1"))

        Using con = Connection.Create("Pap05DB")
            con.Open()
            Dim trans = con.BeginTransaction()
            ' This overload takes the caller's connection and transaction in place of the extra
            ' arguments used above, so the merge runs inside trans.
            dac.ExecMarge(Rows(916, "U2"), JimushoID, 916, String.Empty, False, con, trans, 0, "me")
            ' Read in the same transaction, the client already holds only U2: the merge removed U1
            ' and added U2.
            Assert.Equal("U2", DirectCast(dac.SelectInfo(JimushoID, 916, con, trans), ZaiBunsanControlData).M_ZaiBunsanControl.Single().UserID)
            trans.Rollback()
        End Using

        ' After the rollback, a fresh connection sees the original U1 again, so the merge left
        ' nothing committed.
        Assert.Equal("U1", ReadBack(916).M_ZaiBunsanControl.Single().UserID)
    End Sub

End Class
