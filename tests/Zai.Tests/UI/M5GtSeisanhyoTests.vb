Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Report.Engine
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Namespace UI

    ''' <summary>
    ''' The settlement worksheet (mnuGtSeisanhyoOutput): the menu opens 038 frmZaiGtShisanhyoOutput with
    ''' mode "1", which titles the screen 精算表出力 and lists the trial-balance report of the client's paper
    ''' kind under its 精算表 name. The paper kind and the report-list row's name are this test's own and are
    ''' put back at the end.
    ''' </summary>
    <Collection("Database")>
    Public Class M5GtSeisanhyoTests

        <Fact>
        Public Sub MenuModeOneOpensTheSettlementWorksheet()
            Dim title As String = Nothing
            Dim reportName As String = Nothing
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim paper As Object
                Using cmd As New SqlCommand("SELECT ShisanhyoPaperKbn FROM M_ZaiOutputStyle WHERE JimushoID = @p0 AND NaibuID = @p1", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    paper = cmd.ExecuteScalar()
                End Using
                Dim formName As Object
                Using cmd As New SqlCommand("SELECT FormName FROM M_FwkReportList WHERE GroupCode = @p0", con)
                    cmd.Parameters.AddWithValue("@p0", "GtHokokushikiShisanhyo")
                    formName = cmd.ExecuteScalar()
                End Using
                Try
                    Exec(con, "UPDATE M_ZaiOutputStyle SET ShisanhyoPaperKbn = @p2 WHERE JimushoID = @p0 AND NaibuID = @p1", "0001", 1, "1")
                    If formName Is Nothing Then
                        Exec(con, "INSERT INTO M_FwkReportList (GroupCode, ClassName1, FormName, LastUpdateUserID, LastUpdateTime) VALUES (@p0, @p1, @p2, @p3, @p4)",
                             "GtHokokushikiShisanhyo", "ZaiGtHokokushikiShisanhyoOutputEditControl", "報告式試算表(白紙)", "zai01", New Date(2026, 4, 1))
                    Else
                        Exec(con, "UPDATE M_FwkReportList SET FormName = @p1 WHERE GroupCode = @p0", "GtHokokushikiShisanhyo", "報告式試算表(白紙)")
                    End If
                    UiThread.Run(Sub()
                                     Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                     Dim opened As Form = Nothing
                                     Try
                                         menu.Show()
                                         Application.DoEvents()
                                         Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                         menu.mnuGtSeisanhyoOutput_Click(menu, EventArgs.Empty)
                                         Application.DoEvents()
                                         opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiGtShisanhyoOutput")
                                         title = opened.Text
                                         reportName = DirectCast(opened, frmFwkPrintShijiBase).ChangeReportName("ZaiGtHokokushikiShisanhyoOutputEditControl")
                                     Finally
                                         If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                                         Application.DoEvents()
                                         If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                                         menu.Close()
                                         Application.DoEvents()
                                         ' A menu that still counts a screen as open only hides itself and keeps the client's lock.
                                         If Not menu.IsDisposed Then
                                             menu.ReleaseExclusion()
                                             menu.Dispose()
                                         End If
                                     End Try
                                 End Sub)
                Finally
                    If formName Is Nothing Then
                        Exec(con, "DELETE FROM M_FwkReportList WHERE GroupCode = @p0", "GtHokokushikiShisanhyo")
                    Else
                        Exec(con, "UPDATE M_FwkReportList SET FormName = @p1 WHERE GroupCode = @p0", "GtHokokushikiShisanhyo", formName)
                    End If
                    Exec(con, "UPDATE M_ZaiOutputStyle SET ShisanhyoPaperKbn = @p2 WHERE JimushoID = @p0 AND NaibuID = @p1", "0001", 1, paper)
                End Try
            End Using
            Assert.Equal("精算表出力", title)
            Assert.Equal("報告式精算表(白紙)", reportName)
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
