Imports System.Data.SqlClient
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The project registration job of 062 (mnuPjInput, frmZaiPjInput): a new project typed on the screen (code,
''' name, start and end dates) is stored on confirm as the client's project department with its dates, and
''' the master history records its registration (MasterKbn 4, ActionKbn 00). The project's rows are deleted at
''' the end.
''' </summary>
<Collection("Database")>
Public Class M4PjInputJobTests

    <Fact>
    Public Sub ConfirmStoresTheNewProjectWithItsDates()
        Dim stored As String = Nothing
        Dim dates As String = Nothing
        Dim history As Object = Nothing
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                UiThread.Run(Sub()
                                 Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                 AddHandler Application.ThreadException, onError
                                 Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                 Dim opened As Form = Nothing
                                 Try
                                     menu.Show()
                                     Application.DoEvents()
                                     Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                     FormController.Instance.Open("frmZaiPjInput", menu, Nothing)
                                     Application.DoEvents()
                                     opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiPjInput")
                                     DirectCast(Find(opened, "txtProjectCode"), JalnorexTextEditor).Text = "942"
                                     DirectCast(Find(opened, "txtProjectName"), JalnorexTextEditor).Text = "M4登録工事"
                                     DirectCast(Find(opened, "txtDateKaishi"), JalnorexDateTimeEditor2).DBValue = New Date(2026, 5, 1)
                                     DirectCast(Find(opened, "txtDateShuryo"), JalnorexDateTimeEditor2).DBValue = New Date(2026, 9, 30)
                                     Application.DoEvents()
                                     DirectCast(Find(opened, "btnBaseAffirmation"), Button).PerformClick()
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
                stored = Convert.ToString(Scalar(con, "SELECT BumonName FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonCode = @p2"))
                dates = Convert.ToString(Scalar(con, "SELECT CONVERT(nvarchar(10), P.KaishiDate, 111) + '-' + CONVERT(nvarchar(10), P.ShuryoDate, 111) FROM M_ZaiProjectInfo AS P INNER JOIN M_CmmZaiKomonsakiBumonInfo AS B ON B.JimushoID = P.JimushoID AND B.NaibuID = P.NaibuID AND B.BumonNaibuID = P.BumonNaibuID WHERE B.JimushoID = @p0 AND B.NaibuID = @p1 AND B.BumonCode = @p2"))
                history = Scalar(con, "SELECT COUNT(*) FROM M_ZaiHistoryMaster WHERE JimushoID = @p0 AND NaibuID = @p1 AND Code = @p2 AND MasterKbn = '4' AND ActionKbn = '00'")
            Finally
                Exec(con, "DELETE FROM M_ZaiProjectInfo WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonNaibuID IN (SELECT BumonNaibuID FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonCode = @p2)")
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonCode = @p2")
                Exec(con, "DELETE FROM M_ZaiHistoryMaster WHERE JimushoID = @p0 AND NaibuID = @p1 AND Code = @p2 AND MasterKbn = '4'")
            End Try
        End Using
        Assert.Empty(errors)
        Assert.Equal("M4登録工事", stored)
        Assert.Equal("2026/05/01-2026/09/30", dates)
        Assert.Equal(1, CInt(history))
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
        cmd.Parameters.AddWithValue("@p2", "942")
    End Sub

    Private Shared Function Find(f As Form, name As String) As Control
        Return f.Controls.Find(name, True).Single()
    End Function

End Class
