' Seeds three departments for internal ID 9321 in M_CmmZaiKomonsakiBumonInfo and one stale row
' (code 77) in M_CmmKomonsakiBumonInfo, then runs CopyBumonTable with a context that names that
' ID. It then reads the common table back, ordered by code, and compares each row as one joined
' string. Every statement, from the seeding to the cleanup, runs on one open connection. The
' Finally block deletes both tables' rows for the ID even when an assertion fails.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw2.BusinessLogic

Namespace BusinessLogic

    ''' <summary>
    ''' The department master's copy into the common department master when the department input
    ''' (060 frmZaiBmInput, mnuBmInput) closes after saving (ZaiFw2BumonLogic.CopyBumonTable, 031): the
    ''' client's common rows are replaced by its departments that are not common-cost departments.
    ''' Internal ID 9321 is this test's own; it deletes its rows at the end.
    ''' </summary>
    <Collection("Database")>
    Public Class D2Fw2BumonCopyTests

        Private Const NaibuID As Integer = 9321

        Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
            Using cmd As New SqlCommand(sql, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>
        ''' The department's internal ID also serves as its SortNumber, and its name is "B" followed
        ''' by the code, so code "10" gives "B10", which the expected rows check.
        ''' </summary>
        Private Shared Sub AddBumon(ByVal con As SqlConnection, ByVal bumonNaibuID As Integer, ByVal code As String, ByVal level As String, ByVal kyotsuhi As String)
            Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, BumonLevel, SortNumber, KyotsuhiBumon) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                 "0001", NaibuID, bumonNaibuID, code, "B" & code, level, bumonNaibuID, kyotsuhi)
        End Sub

        <Fact>
        Public Sub CommonMasterGetsTheDepartmentsThatAreNotCommonCost()
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Try
                    AddBumon(con, 1, "10", "1", "0")
                    AddBumon(con, 2, "11", "0", "0")
                    AddBumon(con, 3, "90", "0", "1")
                    ' This stale common row with code 77 shows that the copy replaces the client's
                    ' rows rather than adding to them, because it must be gone from the result.
                    Exec(con, "INSERT INTO M_CmmKomonsakiBumonInfo (JimushoID, NaibuID, BumonCode, BumonName, BumonLevel, CommonhiBumon) VALUES (@p0, @p1, @p2, @p3, @p4, @p5)",
                         "0001", NaibuID, "77", "old", "0", "0")

                    ' Only the office, user and internal ID are set, and the expected
                    ' LastUpdateUserID "zai01" comes from this user.
                    Dim context As New UserContextData() With {.JimushoID = "0001", .SubSystemID = "Zai"}
                    context.User.UserID = "zai01"
                    context.Komonsaki.NaibuID = NaibuID
                    Call New ZaiFw2BumonLogic().CopyBumonTable(context)

                    ' Each row becomes code|name|level|CommonhiBumon|user, for example
                    ' "10|B10|1|0|zai01", and ordering by BumonCode fixes the order the comparison
                    ' sees.
                    Dim rows As New List(Of String)()
                    Using cmd As New SqlCommand("SELECT BumonCode, BumonName, BumonLevel, CommonhiBumon, LastUpdateUserID FROM M_CmmKomonsakiBumonInfo WHERE JimushoID = @p0 AND NaibuID = @p1 ORDER BY BumonCode", con)
                        cmd.Parameters.AddWithValue("@p0", "0001")
                        cmd.Parameters.AddWithValue("@p1", NaibuID)
                        Using r As SqlDataReader = cmd.ExecuteReader()
                            While r.Read()
                                rows.Add(String.Join("|", r(0), r(1), r(2), r(3), r(4)))
                            End While
                        End Using
                    End Using
                    ' Department 3 (code 90, KyotsuhiBumon "1") is left out and code 77 is gone.
                    ' Levels "1" and "0" pass through unchanged, and both copied rows get
                    ' CommonhiBumon 0.
                    Assert.Equal(New String() {"10|B10|1|0|zai01", "11|B11|0|0|zai01"}, rows.ToArray())
                Finally
                    ' Deleting by office and internal ID removes every row that the seeding or the
                    ' copy wrote under 9321.
                    Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @p0 AND NaibuID = @p1", "0001", NaibuID)
                    Exec(con, "DELETE FROM M_CmmKomonsakiBumonInfo WHERE JimushoID = @p0 AND NaibuID = @p1", "0001", NaibuID)
                End Try
            End Using
        End Sub

    End Class

End Namespace
