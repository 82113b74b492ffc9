Imports System.Data.SqlClient
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The cash-flow entry job of 055 (mnuKbShikinguriInput, frmZaiKbShikinguriInput): the screen lists the office's
''' cash-flow items of the client's business kind, and a first-month amount typed on an item is stored for the
''' current period (M_ZaiShikinGuri, KiKbn 1) when the screen closes. The item (code M41) is this test's own; its
''' rows are deleted at the end.
''' </summary>
<Collection("Database")>
Public Class M4KbShikinguriInputJobTests

    <Fact>
    Public Sub CloseStoresTheTypedAmountOfTheItem()
        Dim listed As String = Nothing
        Dim stored As Object = Nothing
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_ZaiShikinGuriName (JimushoID, ShikinGuriCode, GyoshuKbn, ShikinGuriName) VALUES (@p0, 'M41', '0', 'M4売上入金')")
                UiThread.Run(Sub()
                                 Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                 AddHandler Application.ThreadException, onError
                                 Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                 Dim opened As Form = Nothing
                                 Try
                                     menu.Show()
                                     Application.DoEvents()
                                     Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                     FormController.Instance.Open("frmZaiKbShikinguriInput", menu, Nothing)
                                     Application.DoEvents()
                                     opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiKbShikinguriInput")
                                     Dim sheet = DirectCast(opened.Controls.Find("shtShikinguriEntry", True).Single(), JalnorexSheetEx)
                                     For r As Integer = 0 To sheet.MaxRows - 1
                                         If sheet(0, r).Text = "M41" Then
                                             listed = sheet(1, r).Text
                                             sheet(2, r).Value = 50000D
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
                stored = Scalar(con, "SELECT ShikinGuriJisseki1 FROM M_ZaiShikinGuri WHERE JimushoID = @p0 AND NaibuID = @p1 AND KiKbn = '1' AND ShikinGuriCode = 'M41'")
            Finally
                Exec(con, "DELETE FROM M_ZaiShikinGuri WHERE JimushoID = @p0 AND NaibuID = @p1 AND ShikinGuriCode = 'M41'")
                Exec(con, "DELETE FROM M_ZaiShikinGuriName WHERE JimushoID = @p0 AND ShikinGuriCode = 'M41'")
            End Try
        End Using
        Assert.Empty(errors)
        Assert.Equal("M4売上入金", listed)
        Assert.Equal(50000D, CDec(stored))
    End Sub

    Private Shared Function Scalar(ByVal con As SqlConnection, ByVal sql As String) As Object
        Using cmd As New SqlCommand(sql, con)
            AddKeys(cmd)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String)
        Using cmd As New SqlCommand(sql, con)
            AddKeys(cmd)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Sub AddKeys(ByVal cmd As SqlCommand)
        cmd.Parameters.AddWithValue("@p0", "0001")
        cmd.Parameters.AddWithValue("@p1", 1)
    End Sub

End Class
