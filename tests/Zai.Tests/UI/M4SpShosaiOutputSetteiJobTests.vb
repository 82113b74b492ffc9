Imports System.Data.SqlClient
Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The detailed-output settings job of 019 (mnuSpShosaiOutputSetteiInput, frmZaiSpShosaiOutputSetteiInput): opened by
''' its menu button it lists the office's reports (決算書, 試算表) with their 設定 buttons; the manufacturing-cost statement
''' title typed and the minus-sign option chosen, F10 (to 確認) and 確認 save them, and the screen opened again shows them.
''' The two stored values are put back at the end.
''' </summary>
<Collection("Database")>
Public Class M4SpShosaiOutputSetteiJobTests

    <Fact>
    Public Sub ConfirmedTitleAndSignOptionShowAgain()
        Dim listed As String = Nothing, shown As String = Nothing, focused As String = Nothing
        Dim minusShown As Boolean
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim before As Object() = Read(con)
            Try
                Dim job As New BMenuJob(Function(f) False)
                job.Run("mnuSpShosaiOutputSetteiInput", Sub(screen)
                                                           Dim sheet As Sheet = DirectCast(screen.Controls.Find("shtChohyoBetuSetteiInfo", True).Single(), Sheet)
                                                           listed = sheet(1, 0).Text & "|" & sheet(1, 1).Text
                                                           DirectCast(screen.Controls.Find("txtShosaiSeizogenkaHyodai", True).Single(), JalnorexTextEditor).Text = "M4製造原価報告書"
                                                           DirectCast(screen.Controls.Find("optShosaiFugoKbn0", True).Single(), RadioButton).Checked = True
                                                           BMenuJob.Press(screen, 10)
                                                           focused = screen.ActiveControl?.Name
                                                           DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                           Application.DoEvents()
                                                           Dim again As Form = job.Open("mnuSpShosaiOutputSetteiInput")
                                                           If again Is Nothing Then Return
                                                           shown = again.Controls.Find("txtShosaiSeizogenkaHyodai", True).Single().Text
                                                           minusShown = DirectCast(again.Controls.Find("optShosaiFugoKbn0", True).Single(), RadioButton).Checked
                                                       End Sub)
                errors.AddRange(job.Errors)
            Finally
                Using cmd As New SqlCommand("UPDATE M_ZaiOutputStyle SET ShosaiSeizogenkaHyodai = @p2, ShosaiFugoKbn = @p3 WHERE JimushoID = @p0 AND NaibuID = @p1", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", before(0))
                    cmd.Parameters.AddWithValue("@p3", before(1))
                    cmd.ExecuteNonQuery()
                End Using
            End Try
            Assert.NotEqual("M4製造原価報告書", before(0).ToString())
            Assert.NotEqual("0", before(1).ToString())
        End Using
        Assert.True(errors.Count = 0, String.Join(Environment.NewLine, errors))
        Assert.Equal("決算書|試算表", listed)
        Assert.Equal("btnBaseAffirmation", focused)
        Assert.Equal("M4製造原価報告書", shown)
        Assert.True(minusShown, "the minus-sign option is not shown chosen")
    End Sub

    Private Shared Function Read(ByVal con As SqlConnection) As Object()
        Using cmd As New SqlCommand("SELECT ShosaiSeizogenkaHyodai, ShosaiFugoKbn FROM M_ZaiOutputStyle WHERE JimushoID = @p0 AND NaibuID = @p1", con)
            cmd.Parameters.AddWithValue("@p0", "0001")
            cmd.Parameters.AddWithValue("@p1", 1)
            Using reader As SqlDataReader = cmd.ExecuteReader()
                reader.Read()
                Dim values(1) As Object
                reader.GetValues(values)
                Return values
            End Using
        End Using
    End Function

End Class
