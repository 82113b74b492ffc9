' Builds a one-row ZaiBunsanControl data set and writes it through ZaiBunsanControlDac on an
' explicit connection and transaction. It then reads the row back through the DAC overload that
' takes no connection, after the Using block has closed the writing one. The two tests use
' different NaibuID values, 901 and 902, so neither sees the other's row.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' A row written and read back through a DAC, on a connection from Connection.Create("Pap05DB")
''' to the SQL Server stand-in, in a transaction that commits and in one that rolls back.
''' </summary>
<Collection("Database")>
Public Class DacTransactionTests

    Private Const JimushoID As String = "0001"

    Private Shared Function NewControlRow(ByVal naibuID As Integer, ByVal userID As String) As ZaiBunsanControlData
        Dim ds As New ZaiBunsanControlData()
        Dim row = ds.M_ZaiBunsanControl.NewM_ZaiBunsanControlRow()
        row.JimushoID = JimushoID
        row.NaibuID = naibuID
        row.UserID = userID
        row.MainInputKbn = True
        row.SubInputKbn = False
        ds.M_ZaiBunsanControl.AddM_ZaiBunsanControlRow(row)
        Return ds
    End Function

    Private Shared Function ReadBack(ByVal naibuID As Integer) As ZaiBunsanControlData
        Return DirectCast(New ZaiBunsanControlDac().SelectInfo(JimushoID, naibuID), ZaiBunsanControlData)
    End Function

    <Fact>
    Public Sub CommittedInsertIsReadBack()
        Using con = Connection.Create("Pap05DB")
            con.Open()
            Dim trans = con.BeginTransaction()
            ' InsertInfo's result is compared with 1, meaning one row was written inside the
            ' transaction.
            Assert.Equal(1, New ZaiBunsanControlDac().InsertInfo(NewControlRow(901, "U1"), con, trans))
            trans.Commit()
        End Using

        ' This read runs after the connection is disposed, so it finds the row only if Commit took
        ' effect.
        Dim read = ReadBack(901)
        Assert.Equal(1, read.M_ZaiBunsanControl.Count)
        Assert.Equal("U1", read.M_ZaiBunsanControl(0).UserID)
        Assert.True(read.M_ZaiBunsanControl(0).MainInputKbn)
    End Sub

    <Fact>
    Public Sub RolledBackInsertLeavesNoRow()
        Using con = Connection.Create("Pap05DB")
            con.Open()
            Dim trans = con.BeginTransaction()
            Call New ZaiBunsanControlDac().InsertInfo(NewControlRow(902, "U2"), con, trans)
            ' Reading on the same connection and transaction sees the uncommitted row, which shows
            ' the insert happened before the rollback.
            Assert.Equal(1, DirectCast(New ZaiBunsanControlDac().SelectInfo(JimushoID, 902, con, trans), ZaiBunsanControlData).M_ZaiBunsanControl.Count)
            trans.Rollback()
        End Using

        ' Zero rows outside the transaction shows the rollback undid the insert.
        Assert.Equal(0, ReadBack(902).M_ZaiBunsanControl.Count)
    End Sub

End Class
