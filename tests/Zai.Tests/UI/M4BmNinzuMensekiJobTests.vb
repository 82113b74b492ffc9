' Runs the headcount/area screen through a BMenuJob and checks both the printed report and the
' rows left in the database. It uses its own SqlConnection to Pap05DB for setup, checks and
' cleanup. The four allocation-recalculation flags of the client's basic information are read
' first, so Finally can write them back after confirming changes them. Printed.Reports wraps the
' job and returns the output produced under the named report, and the job's callback answers the
' print dialog.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The department headcount/area job of 060 (05-34 mnuBmNinzuMensekiInput, frmZaiBmNinzuMensekiInput) from its menu
''' button, with the client's department management on: for a department that has no figures yet, a sales headcount
''' typed in the first month is printed by 出力指示's dialog (PDF) with the department, and stored on confirm for
''' that department and kind (SetteiKbn 1), the other two kinds are stored with zeros, and the client's basic
''' information marks month 1 for the allocation to be recalculated (HaifuKeisanTokiKbn). The department is
''' this test's own; its rows are deleted and the basic information put back at the end.
''' </summary>
<Collection("Database")>
Public Class M4BmNinzuMensekiJobTests

    ''' <summary>
    ''' This fixed ID for the test's department also serves as its SortNumber; Finally deletes by
    ''' it.
    ''' </summary>
    Private Const BumonNaibuID As Integer = 9401

    <Fact>
    Public Sub ConfirmStoresTheTypedHeadcountOfTheDepartment()
        Dim stored As New Dictionary(Of String, Object)()
        Dim tokiKbn As Object = Nothing
        Dim reports As String() = Nothing
        ' The print dialog of 出力指示: PDF, 印刷 (F9), then closed.
        Dim job As New BMenuJob(Function(f)
                                    ' Only the print dialog has optPdf, so every other form is
                                    ' passed over.
                                    If Not f.Controls.Find("optPdf", True).Any() Then Return False
                                    DirectCast(f.Controls.Find("optPdf", True).Single(), RadioButton).Checked = True
                                    ' Press(f, 9) sends F9, the dialog's 印刷 key, after PDF has
                                    ' been chosen.
                                    BMenuJob.Press(f, 9)
                                    Return False
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Dim haifu As Object() = Nothing
            ' The four flags are saved before anything changes, so the UPDATE in Finally can
            ' restore them.
            Using cmd As New SqlCommand("SELECT HaifuKeisanTokiKbn, HaifuKeisanTokiKessanNashiKbn, HaifuKeisanYokukiKbn, HaifuKeisanYokukiKessanNashiKbn FROM M_ZaiBasicInfo WHERE JimushoID = @p0 AND NaibuID = @p1", con)
                cmd.Parameters.AddWithValue("@p0", "0001")
                cmd.Parameters.AddWithValue("@p1", 1)
                Using reader As SqlDataReader = cmd.ExecuteReader()
                    reader.Read()
                    haifu = New Object(3) {}
                    ' GetValues fills the four slots in the SELECT's column order, and the UPDATE
                    ' uses the same order.
                    reader.GetValues(haifu)
                End Using
            End Using
            Try
                ' Department M4N is kind '0' at level '0'; no figure rows are inserted, so the
                ' screen starts with none for it.
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, BumonLevel, SortNumber, KyotsuhiBumon) VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7)",
                     "0001", 1, BumonNaibuID, "M4N", "M4人数部門", "0", BumonNaibuID, "0")
                Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
                ' Department management is switched on only around the job and restored before the
                ' database checks.
                Dim bumonKanri As Object() = ClientSettings.Switch(departments)
                Try
                    reports = Printed.Reports("ZaiBmNinzuMensekiOutputEdit", Sub() job.Run("mnuBmNinzuMensekiInput", Sub(screen)
                                     Dim sheet = DirectCast(screen.Controls.Find("shtBumonNinzuMenseki", True).Single(), JalnorexSheetEx)
                                     ' The department's row is found by its code in column 0,
                                     ' because its position depends on the client's other
                                     ' departments.
                                     Dim row As Integer = Enumerable.Range(0, sheet.MaxRows).First(Function(r) sheet(0, r).Text = "M4N")
                                     ' Position takes the column first, so this is column 2 of the
                                     ' found row, the first month, as the Tsuki1 check below
                                     ' confirms.
                                     sheet.ActivePosition = New GrapeCity.Win.ElTabelle.Position(2, row)
                                     sheet.EditState = True
                                     sheet.Controls.OfType(Of DataGridView)().Single().EditingControl.Text = "12"
                                     sheet.EditState = False
                                     Application.DoEvents()
                                     ' 出力指示 (F9): its print dialog is answered above.
                                     BMenuJob.Press(screen, 9)
                                     ' Printing comes before 確認, so the report check does not rest
                                     ' on the save.
                                     DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                     Application.DoEvents()
                                 End Sub))
                Finally
                    ClientSettings.Restore(departments, bumonKanri)
                End Try
                Using cmd As New SqlCommand("SELECT SetteiKbn, Tsuki1, Tsuki2 FROM M_ZaiBumonNinzuMenseki WHERE JimushoID = @p0 AND NaibuID = @p1 AND BumonNaibuID = @p2", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", BumonNaibuID)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            ' Each value is keyed by SetteiKbn and shaped "Tsuki1/Tsuki2"; the
                            ' typed headcount must give "12/0" under "1".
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
                ' The four flags get back the values read at the start, as parameters @p2 to @p5.
                Exec(con, "UPDATE M_ZaiBasicInfo SET HaifuKeisanTokiKbn = @p2, HaifuKeisanTokiKessanNashiKbn = @p3, HaifuKeisanYokukiKbn = @p4, HaifuKeisanYokukiKessanNashiKbn = @p5 WHERE JimushoID = @p0 AND NaibuID = @p1",
                     "0001", 1, haifu(0), haifu(1), haifu(2), haifu(3))
            End Try
        End Using
        Assert.Empty(job.Errors)
        Dim report As String = Assert.Single(reports)
        Assert.Contains("M4人数部門", report)
        Assert.Contains("SetteiTsuki1: 12.00", report)
        Assert.Equal("12/0", stored("1"))
        Assert.Equal("0/0", stored("2"))
        Assert.Equal("0/0", stored("3"))
        Assert.Equal(1, CInt(tokiKbn))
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
