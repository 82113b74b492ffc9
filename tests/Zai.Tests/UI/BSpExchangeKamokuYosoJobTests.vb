Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The account-element swap job of 019 (mnuSpExchangeKamokuYoso, frmZaiSpExchangeKamokuYoso). Its target list holds
''' the accounts summing into the totals of the source account's total group (.vb:616-655); the seed's accounts sum
''' into no total, so the test gives 仮払消費税 (191, element B1) and 仮受消費税 (341, C1) a total group of its own.
''' With 191 typed as the source, 341 picked from the target list and confirm pressed, the two accounts' element
''' kinds and debit/credit sides are swapped in the account master. Accounts and totals are put back at the end.
''' </summary>
<Collection("Database")>
Public Class BSpExchangeKamokuYosoJobTests

    Private Const GroupID As Integer = 99450
    Private Const TotalID As Integer = 99451

    <Fact>
    Public Sub ConfirmSwapsTheElementKindsOfSourceAndTarget()
        Dim before As Dictionary(Of Integer, Object()) = Nothing
        Dim after As Dictionary(Of Integer, Object()) = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            before = Read(con)
            Try
                For Each g In {New With {.ID = GroupID, .Parent = 0}, New With {.ID = TotalID, .Parent = GroupID}}
                    Exec(con, "INSERT INTO M_ZaiGokeiKamoku (JimushoID, NaibuID, GokeiNaibuID, GokeiCode, GokeiCodeChar, GokeiName, HyojiName, YosoKbn, KariKashiKbn, BSPLKbn, ShiyoKbn, HyoKbn, GyoKbn, LevelKbn, SeifuKbn, ShukeisakiNaibuID, BumonShiyoKbn, ProjectShiyoKbn) VALUES ('0001', 1, @p0, @p0, @p1, N'消費税', N'消費税', '', '0', '0', '1', 0, 0, '0', '0', @p2, 0, 0)",
                         g.ID, g.ID.ToString(), g.Parent)
                Next
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET ShukeisakiNaibuID = @p0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID IN (10, 11)", TotalID)
                job.Run("mnuSpExchangeKamokuYoso", Sub(screen)
                                                       Dim source = DirectCast(screen.Controls.Find("uclKamokuCodeInput", True).Single(), ZaiFwKamokuIDTextEditor)
                                                       Dim target = DirectCast(screen.Controls.Find("uclKamokuCodeOutput", True).Single(), ZaiFwKamokuIDTextEditor)
                                                       Dim confirm = DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button)
                                                       ' The user picks 191 in the guide the source box opens, as typing a code leaves it to the guide's row.
                                                       source.Focus()
                                                       Dim guide = DirectCast(source.GetType().GetProperty("m_KamokuGuide", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(source), Jalnorex.Ixvorio.Framework.UI.JalnorexGuide2)
                                                       Dim row As Integer = guide.GuideView.Cast(Of DataRowView)().ToList().FindIndex(Function(v) v(guide.DataIndexTargetCode).ToString() = "191")
                                                       guide.DgdGuide.ActivePosition = New GrapeCity.Win.ElTabelle.Position(0, row)
                                                       guide.SenderCellClick()
                                                       Application.DoEvents()
                                                       target.SetNaibuIDDBValue(11)
                                                       confirm.PerformClick()
                                                       Application.DoEvents()
                                                   End Sub)
                after = Read(con)
            Finally
                For Each kv In before
                    Exec(con, "UPDATE M_ZaiKanjoKamoku SET YosoKbn = @p0, TotalSeifuKbn = @p1, KariKashiKbn = @p2, ShukeisakiNaibuID = @p3 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID = @p4",
                         kv.Value(0), kv.Value(1), kv.Value(2), kv.Value(3), kv.Key)
                Next
                Exec(con, "DELETE FROM M_ZaiGokeiKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND GokeiNaibuID IN (@p0, @p1)", GroupID, TotalID)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal({"B1", "C1"}, {before(10)(0).ToString(), before(11)(0).ToString()})
        Assert.Equal({"C1", "B1"}, {after(10)(0).ToString(), after(11)(0).ToString()})
        Assert.Equal(before(11)(2).ToString(), after(10)(2).ToString())
        Assert.Equal(before(10)(2).ToString(), after(11)(2).ToString())
    End Sub

    Private Shared Function Read(ByVal con As SqlConnection) As Dictionary(Of Integer, Object())
        Dim result As New Dictionary(Of Integer, Object())()
        Using cmd As New SqlCommand("SELECT KamokuNaibuID, YosoKbn, TotalSeifuKbn, KariKashiKbn, ShukeisakiNaibuID FROM M_ZaiKanjoKamoku WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuNaibuID IN (10, 11)", con)
            Using reader As SqlDataReader = cmd.ExecuteReader()
                While reader.Read()
                    result(CInt(reader(0))) = New Object() {reader(1), reader(2), reader(3), reader(4)}
                End While
            End Using
        End Using
        Return result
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
