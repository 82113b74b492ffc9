Imports System.Data.SqlClient
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace BusinessLogic

    ''' <summary>
    ''' The departments of the next year in the year-end transfer (ZaiTransferLogic.UpdateCmmZaiKomonsakiBumonInfo,
    ''' 031): the closing year's departments carry over, a department set up only in the next year is
    ''' appended after them with the next free ID and sort number and hangs under the nearest higher-level
    ''' department above it, and the common department master of the next year is rebuilt from the result.
    ''' Internal IDs 9311 (closing year) and 9312 (next year) are this test's own; it rolls back.
    ''' </summary>
    <Collection("Database")>
    Public Class Fw2TransferBumonTests

        Private Shared Sub AddBumon(ByVal ds As CmmZaiKomonsakiBumonInfoData, ByVal naibuID As Integer, ByVal bumonNaibuID As Integer,
                                   ByVal code As String, ByVal level As String, ByVal sortNumber As Integer)
            Dim row As DataRow = ds.M_CmmZaiKomonsakiBumonInfo.NewRow()
            row("JimushoID") = "0001"
            row("NaibuID") = naibuID
            row("BumonNaibuID") = bumonNaibuID
            row("BumonCode") = code
            row("BumonName") = "B" & code
            row("BumonLevel") = level
            row("SortNumber") = sortNumber
            row("KyotsuhiBumon") = "0"
            ds.M_CmmZaiKomonsakiBumonInfo.Rows.Add(row)
        End Sub

        Private Shared Function Context(ByVal naibuID As Integer) As UserContextData
            Dim c As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
            c.User.UserID = "zai01"
            c.Komonsaki.NaibuID = naibuID
            c.Komonsaki.FromJigyoNendo = #4/1/2026#
            c.Komonsaki.ToJigyoNendo = #3/31/2027#
            Return c
        End Function

        <Fact>
        Public Sub NextYearKeepsOldDepartmentsAndAppendsNewOnes()
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim trans As SqlTransaction = con.BeginTransaction()
                Try
                    Dim seed As New CmmZaiKomonsakiBumonInfoData()
                    AddBumon(seed, 9311, 1, "10", "2", 1)
                    AddBumon(seed, 9311, 2, "11", "2", 2)
                    ' The next year already holds 10 (carried over) and 20, a department of its own.
                    AddBumon(seed, 9312, 1, "10", "2", 1)
                    AddBumon(seed, 9312, 7, "20", "1", 5)
                    Call New CmmZaiKomonsakiBumonInfoDac().InsertInfo(seed, con, trans, 0, "zai01")

                    GetType(ZaiTransferLogic).GetMethod("UpdateCmmZaiKomonsakiBumonInfo", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(
                        New ZaiTransferLogic(), New Object() {Context(9311), Context(9312), con, trans, New ZaiTransferLogicData()})

                    Dim rows = CType(New CmmZaiKomonsakiBumonInfoDac().SelectInfo("0001", 9312, con, trans, 0), CmmZaiKomonsakiBumonInfoData).
                        M_CmmZaiKomonsakiBumonInfo.OrderBy(Function(r) r.SortNumber).ToArray()
                    Assert.Equal(New String() {"10", "11", "20"}, rows.Select(Function(r) r.BumonCode).ToArray())
                    Assert.Equal(3, rows(2).BumonNaibuID)
                    Assert.Equal(3, rows(2).SortNumber)
                    Assert.Equal(2, rows(2).ParentBumonNaibuID)

                    Dim common As DataTable = New CmmKomonsakiBumonInfoDac().SelectInfo("0001", 9312, con, trans, 0).Tables(0)
                    Assert.Equal(New String() {"10", "11", "20"}, common.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("BumonCode"))).OrderBy(Function(c) c).ToArray())
                Finally
                    trans.Rollback()
                End Try
            End Using
        End Sub

    End Class

End Namespace
