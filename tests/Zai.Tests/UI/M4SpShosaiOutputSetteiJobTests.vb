Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The detailed-output settings job of 019 (mnuSpShosaiOutputSetteiInput, frmZaiSpShosaiOutputSetteiInput):
''' the manufacturing-cost statement title typed on the screen and the minus-sign option are stored in the
''' client's output style (ShosaiSeizogenkaHyodai, ShosaiFugoKbn "0") when the screen, opened by its menu button, is
''' confirmed. The two stored values are put back at the end.
''' </summary>
<Collection("Database")>
Public Class M4SpShosaiOutputSetteiJobTests

    <Fact>
    Public Sub ConfirmStoresTheTitleAndTheSignOption()
        Dim stored As Object() = Nothing
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim before As Object() = Read(con)
            Try
                Dim job As New BMenuJob(Function(f) False)
                job.Run("mnuSpShosaiOutputSetteiInput", Sub(screen)
                                                           DirectCast(screen.Controls.Find("txtShosaiSeizogenkaHyodai", True).Single(), JalnorexTextEditor).DBValue = "M4製造原価報告書"
                                                           DirectCast(screen.Controls.Find("optShosaiFugoKbn0", True).Single(), RadioButton).Checked = True
                                                           DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                           Application.DoEvents()
                                                       End Sub)
                errors.AddRange(job.Errors)
                stored = Read(con)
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
        End Using
        Assert.Empty(errors)
        Assert.Equal("M4製造原価報告書", stored(0).ToString())
        Assert.Equal("0", stored(1).ToString())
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
