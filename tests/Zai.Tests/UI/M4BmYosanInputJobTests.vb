Imports System.Data.SqlClient
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The department budget job of 060 (mnuBmYosanInput, frmZaiBmYosanInput): after a department code is
''' entered, a month-1 budget typed on the first account's row is stored for that department, account and
''' the current period (M_ZaiBumonYosan, KiKbn 1) when the screen closes; accounts left blank get no row. The
''' department is this test's own, and the sales account (511) is made a department account for the test; its
''' rows are deleted and the account put back at the end.
''' </summary>
<Collection("Database")>
Public Class M4BmYosanInputJobTests

    Private Const BumonNaibuID As Integer = 9402

    <Fact>
    Public Sub CloseStoresTheTypedBudgetOfTheDepartment()
        Dim typedCode As String = Nothing
        Dim stored As New List(Of String)()
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, BumonLevel, SortNumber, KyotsuhiBumon) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                     "0001", 1, BumonNaibuID, "M4Y", "M4予算部門", "0", BumonNaibuID, "0")
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET BumonShiyoKbn = @p2 WHERE JimushoID = @p0 AND NaibuID = @p1 AND KamokuCode = @p3", "0001", 1, 1, 511)
                UiThread.Run(Sub()
                                 Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                 AddHandler Application.ThreadException, onError
                                 Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                 Dim opened As Form = Nothing
                                 Try
                                     menu.Show()
                                     Application.DoEvents()
                                     Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                     FormController.Instance.Open("frmZaiBmYosanInput", menu, Nothing)
                                     Application.DoEvents()
                                     opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiBmYosanInput")
                                     Dim bumon As Control = opened.Controls.Find("uclBumonCode", True).Single()
                                     Dim inner As Control = bumon.Controls.Find("txtBumonCode", True).Single()
                                     inner.Text = "M4Y"
                                     GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(inner, New Object() {EventArgs.Empty})
                                     Application.DoEvents()
                                     Dim sheet = DirectCast(opened.Controls.Find("shtBumonYosan", True).Single(), JalnorexSheetEx)
                                     If sheet.MaxRows > 0 Then
                                         typedCode = sheet(0, 0).Text
                                         sheet(3, 0).Value = 120000D
                                     End If
                                     opened.Close()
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
                Using cmd As New SqlCommand("SELECT K.KamokuCode, Y.KiKbn, Y.YosanGaku1, Y.YosanGaku2 FROM M_ZaiBumonYosan AS Y INNER JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = Y.JimushoID AND K.NaibuID = Y.NaibuID AND K.KamokuNaibuID = Y.KamokuNaibuID WHERE Y.JimushoID = @p0 AND Y.NaibuID = @p1 AND Y.BumonNaibuID = @p2", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", BumonNaibuID)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored.Add(String.Format("{0} {1} {2:0} {3:0}", reader(0), reader(1), reader(2), reader(3)))
                        End While
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiBumonYosan WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonNaibuID = @p2", "0001", 1, BumonNaibuID)
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET BumonShiyoKbn = @p2 WHERE JimushoID = @p0 AND NaibuID = @p1 AND KamokuCode = @p3", "0001", 1, 0, 511)
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonNaibuID = @p2", "0001", 1, BumonNaibuID)
            End Try
        End Using
        Assert.Empty(errors)
        Assert.False(String.IsNullOrEmpty(typedCode), "the department's accounts were not listed")
        Assert.Equal("511", typedCode)
        Assert.Equal(New String() {"511 1 120000 0"}, stored.ToArray())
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
