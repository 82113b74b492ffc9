Imports System.Data.SqlClient
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The fixed-cost ratio job of 055 (mnuKbKoteihiHiritsuInput, frmZaiKbKoteihiHiritsuInput): a ratio typed
''' in the current-period column of an account's row is stored for that account when the screen is
''' confirmed, and no other account's ratio changes. The client's current-period ratio rows (10 % each) are
''' written first and deleted at the end.
''' </summary>
<Collection("Database")>
Public Class M4KbKoteihiHiritsuJobTests

    <Fact>
    Public Sub ConfirmStoresTheTypedRatioOfThatAccount()
        Dim stored As New Dictionary(Of Integer, Decimal)()
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_ZaiKoteihiHiritsu (JimushoID, NaibuID, KamokuCode, KiKbn, KoteihiHiritsu, KamokuNaibuID, ShiyoKbn) " &
                          "SELECT JimushoID, NaibuID, KamokuCode, @p0, @p1, KamokuNaibuID, ShiyoKbn FROM M_ZaiKanjoKamoku WHERE JimushoID = @p2 AND NaibuID = @p3 AND ShiyoKbn = @p4",
                     "1", 10D, "0001", 1, "1")
                UiThread.Run(Sub()
                                 Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                 AddHandler Application.ThreadException, onError
                                 Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                 Dim opened As Form = Nothing
                                 Try
                                     menu.Show()
                                     Application.DoEvents()
                                     Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                     FormController.Instance.Open("frmZaiKbKoteihiHiritsuInput", menu, Nothing)
                                     Application.DoEvents()
                                     opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiKbKoteihiHiritsuInput")
                                     Dim sheet = DirectCast(opened.Controls.Find("dgdKoteihiHiritsuInfo", True).Single(), JalnorexMultiRowSheetEx)
                                     For r As Integer = 0 To sheet.MaxMRows - 1
                                         If sheet(r, 0, 0).Text.Trim() = "135" Then sheet(r, 2, 0).Value = 40
                                     Next
                                     DirectCast(opened.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                     Application.DoEvents()
                                 Finally
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                                     Application.DoEvents()
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                                     menu.Close()
                                     Application.DoEvents()
                                     RemoveHandler Application.ThreadException, onError
                                 End Try
                             End Sub)
                Using cmd As New SqlCommand("SELECT KamokuCode, KoteihiHiritsu FROM M_ZaiKoteihiHiritsu WHERE JimushoID = @p0 AND NaibuID = @p1 AND KiKbn = @p2", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", "1")
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored(CInt(reader(0))) = CDec(reader(1))
                        End While
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiKoteihiHiritsu WHERE JimushoID = @p0 AND NaibuID = @p1", "0001", 1)
            End Try
        End Using
        Assert.Empty(errors)
        Assert.Equal(40D, stored(135))
        Assert.True(stored.Count > 1)
        Assert.All(stored.Where(Function(kv) kv.Key <> 135), Sub(kv) Assert.Equal(10D, kv.Value))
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
