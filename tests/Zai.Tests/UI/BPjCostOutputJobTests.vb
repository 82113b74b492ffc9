Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The project cost outputs of 062 (reports of 049): the monthly cost table (mnuPjRengetsuOutput,
''' ZaiPjGenkaRengetsuOutputEdit) and the cost list (mnuPjGenkaOutput, ZaiPjGenkaOutputEdit). After the project cost
''' calculation (mnuPjKeisan, F10) has run, April printed (PDF) shows the test's project with the April purchase of its
''' voucher under material costs: 仕入高 is made a project
''' account of the element 材料費 for the test (an element row Zairyohi of its own, M_ZaiYosoShikibetsu, KamokuKbn 1:
''' the seed names no cost elements). Project, voucher, element and the balances the calculation wrote (none before) are
''' removed at the end, the account put back.
''' </summary>
<Collection("Database")>
Public Class BPjCostOutputJobTests

    Private Const BumonNaibuID As Integer = 99521
    Private Const SerialNumber As Integer = 99521

    <Theory>
    <InlineData("mnuPjRengetsuOutput", "ZaiPjGenkaRengetsuOutputEdit", " Zairyo1\(1\): +9,900\r?$")>
    <InlineData("mnuPjGenkaOutput", "ZaiPjGenkaOutputEdit", " Togetsu1\(1\): +9,900\r?$")>
    Public Sub PrintsTheProjectsMaterialCostOfTheMonth(menuID As String, report As String, line As String)
        Dim dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "ReportPrint")
        IO.Directory.CreateDirectory(dir)
        Dim before = IO.Directory.GetFiles(dir)
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim yoso As Object = Scalar(con, "SELECT YosoKbn FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 611")
            Dim balancesBefore As Integer = CInt(Scalar(con, "SELECT COUNT(*) FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1"))
            Try
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B52', N'B52工事', '', '5', '0', '0', '0', 1)", BumonNaibuID)
                Exec(con, "INSERT INTO M_ZaiProjectInfo (JimushoID, NaibuID, BumonNaibuID, KaishiDate, ShuryoDate, KanseiSetteiKbn, BumonCode) VALUES ('0001', 1, @p0, @p1, @p2, 0, 'B52')", BumonNaibuID, New Date(2026, 4, 1), New Date(2027, 3, 31))
                Exec(con, "INSERT INTO M_ZaiYosoShikibetsu (JimushoID, NaibuID, YosoShikibetsuID, YosoKbn, KamokuKbn) VALUES ('0001', 1, 'Zairyohi', 'Z9', '1')")
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET ProjectShiyoKbn = 1, YosoKbn = 'Z9' WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 611")
                Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariBumonNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES ('0001', 1, @p0, 0, '0', @p1, 6, @p2, 9900, 1, 9900, 9900)",
                     SerialNumber, New Date(2026, 4, 26), BumonNaibuID)
                job.Run("mnuPjKeisan", Sub(screen) BMenuJob.Press(screen, 10))
                job.Run(menuID, Sub(screen)
                                    ' April as the month (the monthly table) or both ends of the months (the list).
                                    For Each name In {"uclFromOutputMonth", "uclToOutputMonth"}
                                        For Each editor In screen.Controls.Find(name, True).OfType(Of Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor)()
                                            editor.Value = 4
                                        Next
                                    Next
                                    DirectCast(screen.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    BMenuJob.Press(screen, 9)
                                End Sub)
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = '0001' AND NaibuID = 1 AND SerialNumber = @p0", SerialNumber)
                Exec(con, "DELETE FROM M_ZaiProjectKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                Exec(con, "DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                If balancesBefore = 0 Then Exec(con, "DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1")
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET ProjectShiyoKbn = 0, YosoKbn = @p0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 611", yoso)
                Exec(con, "DELETE FROM M_ZaiYosoShikibetsu WHERE JimushoID = '0001' AND NaibuID = 1 AND YosoShikibetsuID = 'Zairyohi' AND YosoKbn = 'Z9'")
                Exec(con, "DELETE FROM M_ZaiProjectInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
            End Try
        End Using
        Dim printed = IO.Directory.GetFiles(dir, report & "-*").Except(before).ToArray()
        Assert.Empty(job.Errors)
        Dim text As String = IO.File.ReadAllText(Assert.Single(printed))
        Assert.Contains("B52", text)
        Assert.Matches(New System.Text.RegularExpressions.Regex(line, System.Text.RegularExpressions.RegexOptions.Multiline), text)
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
