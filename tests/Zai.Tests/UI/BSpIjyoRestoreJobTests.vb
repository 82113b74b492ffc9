Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The entry recovery job of 019 (mnuSpIjyoRestoreShori, frmZaiSpIjyoRestoreShori): it lists, per user, the vouchers
''' a cut-off journal entry left in the entry table, and F10 answered Yes writes the chosen user's to the journal. The
''' menu's own start recovers what it finds then (frmZaiFwMenu.8.vb AbnormalEndCheck), so the test's entry row is
''' written after the start, as one a cut-off entry leaves while the menu runs; the screen opens on the signed-in
''' user's line. Entry and journal rows are removed at the end.
''' </summary>
<Collection("Database")>
Public Class BSpIjyoRestoreJobTests

    Private Const SerialNumber As Integer = 99471

    <Fact>
    Public Sub F10WritesTheUsersEntryVoucherToTheJournal()
        Dim written As Object = Nothing
        Dim left As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                job.Run("mnuSpIjyoRestoreShori",
                        Sub(screen) BMenuJob.Press(screen, 10),
                        Sub() Exec(con, "INSERT INTO T_ZaiShiwakeDenpyoTemp (JimushoID, NaibuID, DenpyoKanriNumber, SerialNumber, DeleteKbn, KessanKbn, NaibuTorihikiKbn, InputSortNumber, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku, Tekiyo, KakuteiKbn, LastUpdateUserID) " &
                                        "VALUES ('0001', 1, @p0, @p0, 0, '0', 0, 1, @p1, 1, 3333, 5, 3333, 3333, N'B restore', '0', 'zai01')", SerialNumber, New Date(2026, 4, 23)))
                written = Scalar(con, "SELECT Kingaku FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = " & SerialNumber.ToString())
                left = Scalar(con, "SELECT COUNT(*) FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoKanriNumber = " & SerialNumber.ToString())
            Finally
                Exec(con, "DELETE FROM T_ZaiShiwakeDenpyoTemp WHERE JimushoID = '0001' AND NaibuID = 1 AND DenpyoKanriNumber = @p0", SerialNumber)
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal(3333D, CDec(written))
        Assert.Equal(0, CInt(left))
    End Sub

    Private Shared Function Scalar(ByVal con As SqlConnection, ByVal sql As String) As Object
        Using cmd As New SqlCommand(sql, con)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
