Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Kb.UI.ServiceGateway

Namespace BusinessLogic

    ''' <summary>
    ''' The local-benchmark job (mnuKbLocalBenchmark, 055 frmZaiKbLocalBenchmarkOutput): the data F9 makes
    ''' through 021/026 before it writes the workbook:
    ''' the client's name and each year's net sales in thousands of yen, read from the seeded net-sales total
    ''' (JunUriage): the year before's as that year's sales and as the current year's previous sales. The
    ''' test lets the seeded sales account total into it and enters one sales voucher of the year before
    ''' (other tests' vouchers of the current year may stand); both are undone at the end.
    ''' </summary>
    <Collection("Database")>
    Public Class KKbLocalBenchmarkJobTests

        Private Const Serial As Integer = 8800991

        <Fact>
        Public Sub EachYearsSalesAreGivenInThousands()
            Dim context As UserContextData = Nothing
            UiThread.Run(Sub()
                             Using menu As frmZaiFwMenu = Program.CreateMenu()
                                 context = menu.UserContext
                             End Using
                         End Sub)
            Dim result As Jalnorex.Ixvorio.Zai.Kb.Data.ZaiKbLocalBenchmarkResultData
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim kept As Object
                Using cmd As New SqlCommand("SELECT ShukeisakiNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5", con)
                    kept = cmd.ExecuteScalar()
                End Using
                Try
                    ' 売上高 (KamokuNaibuID 5) totals into 純売上 (GokeiNaibuID 13, element JunUriage).
                    Exec(con, "UPDATE M_ZaiKanjoKamoku SET ShukeisakiNaibuID = 13 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
                    Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 1, 1500000, 5, 1500000, 1500000)",
                         Serial, New Date(2025, 6, 10))
                    ' Month 6 of the current year, closing vouchers included ("0"); earlier years are read at their year-end.
                    result = New ZaiKbLocalBenchmarkOutputCreateLogicGW().CreateReportData(context, 6, "0")
                Finally
                    Exec(con, "UPDATE M_ZaiKanjoKamoku SET ShukeisakiNaibuID = @p0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5", kept)
                    Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", Serial)
                End Try
            End Using
            Assert.True(result.OutputDataFlg)
            Assert.Equal("サンプル商事株式会社", result.Shogo)
            Assert.Equal(1500D, result.BunsekiInfo(1).ToukiUriagedaka)
            Assert.Equal(1500D, result.BunsekiInfo(0).ZenkiUriagedaka)
            Assert.Equal(0D, result.BunsekiInfo(2).ToukiUriagedaka)
        End Sub

        ''' <summary>
        ''' Month 6 of the current year: a sale of 600,000 yen in May paid in cash (現金, which totals into 現金預金) raises
        ''' the year's sales by their year's worth, 1,200 thousand, and the cash, a balance at the month's end, by 600 alone.
        ''' </summary>
        <Fact>
        Public Sub BalancesOfAPartYearAreNotScaledToTheYear()
            Dim context As UserContextData = Nothing
            UiThread.Run(Sub()
                             Using menu As frmZaiFwMenu = Program.CreateMenu()
                                 context = menu.UserContext
                             End Using
                         End Sub)
            Dim before, after As Jalnorex.Ixvorio.Zai.Kb.Data.ZaiKbLocalBenchmarkResultData
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim kept As Object
                Using cmd As New SqlCommand("SELECT ShukeisakiNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5", con)
                    kept = cmd.ExecuteScalar()
                End Using
                Try
                    Exec(con, "UPDATE M_ZaiKanjoKamoku SET ShukeisakiNaibuID = 13 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5")
                    before = New ZaiKbLocalBenchmarkOutputCreateLogicGW().CreateReportData(context, 6, "0")
                    Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 1, 600000, 5, 600000, 600000)",
                         Serial + 1, New Date(2026, 5, 10))
                    after = New ZaiKbLocalBenchmarkOutputCreateLogicGW().CreateReportData(context, 6, "0")
                Finally
                    Exec(con, "UPDATE M_ZaiKanjoKamoku SET ShukeisakiNaibuID = @p0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = 5", kept)
                    Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", Serial + 1)
                End Try
            End Using
            Assert.Equal(1200D, after.BunsekiInfo(0).ToukiUriagedaka - before.BunsekiInfo(0).ToukiUriagedaka)
            Assert.Equal(600D, after.BunsekiInfo(0).GenkinYokin - before.BunsekiInfo(0).GenkinYokin)
        End Sub

        Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
            Using cmd As New SqlCommand(sql, con)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
