Imports System.Data.SqlClient
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The department headcount/area job of 060 (mnuBmNinzuMensekiInput, frmZaiBmNinzuMensekiInput): for a
''' department that has no figures yet, a sales headcount typed in the first month is stored on confirm for
''' that department and kind (SetteiKbn 1), the other two kinds are stored with zeros, and the client's basic
''' information marks month 1 for the allocation to be recalculated (HaifuKeisanTokiKbn). The department is
''' this test's own; its rows are deleted and the basic information put back at the end.
''' </summary>
<Collection("Database")>
Public Class M4BmNinzuMensekiJobTests

    Private Const BumonNaibuID As Integer = 9401

    <Fact>
    Public Sub ConfirmStoresTheTypedHeadcountOfTheDepartment()
        Dim stored As New Dictionary(Of String, Object)()
        Dim tokiKbn As Object = Nothing
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim haifu As Object() = Nothing
            Using cmd As New SqlCommand("SELECT HaifuKeisanTokiKbn, HaifuKeisanTokiKessanNashiKbn, HaifuKeisanYokukiKbn, HaifuKeisanYokukiKessanNashiKbn FROM M_ZaiBasicInfo WHERE JimushoID = @p0 AND NaibuID = @p1", con)
                cmd.Parameters.AddWithValue("@p0", "0001")
                cmd.Parameters.AddWithValue("@p1", 1)
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    reader.Read()
                    haifu = New Object(3) {}
                    reader.GetValues(haifu)
                End Using
            End Using
            Try
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, BumonLevel, SortNumber, KyotsuhiBumon) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                     "0001", 1, BumonNaibuID, "M4N", "M4人数部門", "0", BumonNaibuID, "0")
                UiThread.Run(Sub()
                                 Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                 AddHandler Application.ThreadException, onError
                                 Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                 Dim opened As Form = Nothing
                                 Try
                                     menu.Show()
                                     Application.DoEvents()
                                     Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                     FormController.Instance.Open("frmZaiBmNinzuMensekiInput", menu, Nothing)
                                     Application.DoEvents()
                                     opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiBmNinzuMensekiInput")
                                     Dim sheet = DirectCast(opened.Controls.Find("shtBumonNinzuMenseki", True).Single(), JalnorexSheetEx)
                                     For r As Integer = 0 To sheet.MaxRows - 1
                                         If sheet(0, r).Text = "M4N" Then
                                             ' As typed: the value, then the grid's own edit notice (its ValueChanged).
                                             sheet(2, r).Value = 12
                                             Edited.Invoke(sheet, New Object() {r, 2})
                                         End If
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
                Using cmd As New SqlCommand("SELECT SetteiKbn, Tsuki1, Tsuki2 FROM M_ZaiBumonNinzuMenseki WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonNaibuID = @p2", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", BumonNaibuID)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored(reader(0).ToString()) = String.Format("{0}/{1}", reader(1), reader(2))
                        End While
                    End Using
                End Using
                Using cmd As New SqlCommand("SELECT HaifuKeisanTokiKbn FROM M_ZaiBasicInfo WHERE JimushoID = @p0 AND NaibuID = @p1", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    tokiKbn = cmd.ExecuteScalar()
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiBumonNinzuMenseki WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonNaibuID = @p2", "0001", 1, BumonNaibuID)
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonNaibuID = @p2", "0001", 1, BumonNaibuID)
                Exec(con, "UPDATE M_ZaiBasicInfo SET HaifuKeisanTokiKbn = @p2, HaifuKeisanTokiKessanNashiKbn = @p3, HaifuKeisanYokukiKbn = @p4, HaifuKeisanYokukiKessanNashiKbn = @p5 WHERE JimushoID = @p0 AND NaibuID = @p1",
                     "0001", 1, haifu(0), haifu(1), haifu(2), haifu(3))
            End Try
        End Using
        Assert.Empty(errors)
        Assert.Equal("12/0", stored("1"))
        Assert.Equal("0/0", stored("2"))
        Assert.Equal("0/0", stored("3"))
        Assert.Equal(1, CInt(tokiKbn))
    End Sub

    Private Shared ReadOnly Edited As Reflection.MethodInfo = GetType(GrapeCity.Win.ElTabelle.Sheet).GetMethod("OnCellEdited", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
