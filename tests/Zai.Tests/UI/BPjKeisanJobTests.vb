Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The project cost calculation of 062 (mnuPjKeisan, frmZaiPjKeisan): F10 answered Yes totals the journal per project
''' and account into the project balances (M_ZaiProjectKamokuZandaka): a voucher of the test's own project (a purchase,
''' 仕入高 made a project account for the test) in April gives the project's April debit total. Project, voucher and
''' the balances the calculation wrote (none before) are removed at the end, the account's setting put back.
''' </summary>
<Collection("Database")>
Public Class BPjKeisanJobTests

    Private Const BumonNaibuID As Integer = 99511
    Private Const SerialNumber As Integer = 99511

    <Fact>
    Public Sub F10TotalsTheProjectsVoucherIntoItsBalance()
        Dim debit As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim balancesBefore As Integer = CInt(Scalar(con, "SELECT COUNT(*) FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1"))
            Try
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B51', N'B51工事', '', '5', '0', '0', '0', 1)", BumonNaibuID)
                Exec(con, "INSERT INTO M_ZaiProjectInfo (JimushoID, NaibuID, BumonNaibuID, KaishiDate, ShuryoDate, KanseiSetteiKbn, BumonCode) VALUES ('0001', 1, @p0, @p1, @p2, 0, 'B51')", BumonNaibuID, New Date(2026, 4, 1), New Date(2027, 3, 31))
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET ProjectShiyoKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 611")
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 6, @p2, 8800, 1, 8800, 8800)",
                     SerialNumber, New Date(2026, 4, 25), BumonNaibuID)
                job.Run("mnuPjKeisan", Sub(screen) BMenuJob.Press(screen, 10))
                debit = Scalar(con, "SELECT SUM(KarikataHasseiGaku) FROM M_ZaiProjectKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = " & BumonNaibuID.ToString() & " AND KamokuNaibuID = 6 AND KiKbn = '1' AND Tsukisu = 1")
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
                Exec(con, "DELETE FROM M_ZaiProjectKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                Exec(con, "DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                If balancesBefore = 0 Then Exec(con, "DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1")
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET ProjectShiyoKbn = 0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 611")
                Exec(con, "DELETE FROM M_ZaiProjectInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal(8800D, CDec(debit))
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
