Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Ks.DataAccess

Namespace DataAccess

    ''' <summary>
    ''' The voucher sum of the closing report (012 ZaiKsKessanHokokushoDac.GetShiwakeDenpyoKingaku, read by 032
    ''' ZaiKsKessanHokokushoLogic): the vouchers from the first day of the range, at 0:00:00, to its last day, at
    ''' 23:59:59, the range's given SQL adding the times to the date parameters. Three May-range vouchers of the
    ''' seeded client (30 on 30 April, 1,000 on 1 May, 200 on 31 May), deleted at the end.
    ''' </summary>
    <Collection("Database")>
    Public Class DKsShiwakeKingakuTests

        Private Shared ReadOnly Serials As Integer() = {99601, 99602, 99603}

        <Fact>
        Public Sub TheSumTakesTheFirstAndTheLastDayOfTheRange()
            Try
                Insert(Serials(0), #4/30/2026#, 30D)
                Insert(Serials(1), #5/1/2026#, 1000D)
                Insert(Serials(2), #5/31/2026#, 200D)

                Dim sum As Decimal = New ZaiKsKessanHokokushoDac().GetShiwakeDenpyoKingaku(
                    "0001", 1, "t.SerialNumber BETWEEN 99601 AND 99603 AND ", "", "P", 0, 2, #5/1/2026#, #5/31/2026#)

                Assert.Equal(1200D, sum)
            Finally
                Using con As SqlConnection = Connection.Create("Pap05DB")
                    con.Open()
                    Using cmd As New SqlCommand("DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber BETWEEN 99601 AND 99603", con)
                        cmd.ExecuteNonQuery()
                    End Using
                End Using
            End Try
        End Sub

        Private Shared Sub Insert(ByVal serial As Integer, ByVal denpyoDate As Date, ByVal kingaku As Decimal)
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Using cmd As New SqlCommand("INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @s, 0, '0', @d, 1, @k, 5, @k, @k)", con)
                    cmd.Parameters.AddWithValue("@s", serial)
                    cmd.Parameters.AddWithValue("@d", denpyoDate)
                    cmd.Parameters.AddWithValue("@k", kingaku)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
        End Sub

    End Class

End Namespace
