Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The project balance job of 062 (mnuPjZandakaInput, frmZaiPjZandakaInput): after a project code and the month
''' (経過月 April, the first month of the period: the screen then takes the opening balance) are entered, an opening
''' balance typed on the project account's row (仕入高, made a project account for the test) is stored for that project
''' and account as the current period's opening row (M_ZaiProjectKamokuZandaka, Tsukisu 0) when the screen closes.
''' Project, balance rows and the account's setting are the test's own and put back at the end.
''' </summary>
<Collection("Database")>
Public Class BPjZandakaInputJobTests

    Private Const BumonNaibuID As Integer = 99501

    <Fact>
    Public Sub CloseStoresTheTypedOpeningBalanceOfTheProject()
        Dim listed As String = Nothing
        Dim stored As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B50', N'B50工事', '', '5', '0', '0', '0', 1)", BumonNaibuID)
                Exec(con, "INSERT INTO M_ZaiProjectInfo (JimushoID, NaibuID, BumonNaibuID, KaishiDate, ShuryoDate, KanseiSetteiKbn, BumonCode) VALUES ('0001', 1, @p0, @p1, @p2, 0, 'B50')", BumonNaibuID, New Date(2026, 4, 1), New Date(2027, 3, 31))
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET ProjectShiyoKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 611")
                job.Run("mnuPjZandakaInput", Sub(screen)
                                                 Dim code As Control = screen.Controls.Find("uclProjectCode", True).Single().Controls.Find("txtBumonCode", True).Single()
                                                 code.Text = "B50"
                                                 GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(code, New Object() {EventArgs.Empty})
                                                 Application.DoEvents()
                                                 ' The month the figures are for (経過月): April, the first month of the period.
                                                 Dim month = screen.Controls.Find("uclKeikaTsuki", True).Single()
                                                 DirectCast(month, Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 4
                                                 GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(month.Controls.Find("txtTsukiAppoint", True).Single(), New Object() {EventArgs.Empty})
                                                 Application.DoEvents()
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtProjectKamokuZandakaTsuki", True).Single(), JalnorexSheetEx)
                                                 If sheet.MaxRows > 0 Then
                                                     listed = sheet(0, 0).Text
                                                     sheet(4, 0).Value = 70000D
                                                 End If
                                                 screen.Close()
                                                 Application.DoEvents()
                                             End Sub)
                Using cmd As New SqlCommand("SELECT KamokuNaibuID, KiKbn, Tsukisu, KarikataHasseiGaku, KashikataHasseiGaku FROM M_ZaiProjectKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", con)
                    cmd.Parameters.AddWithValue("@p0", BumonNaibuID)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored.Add(String.Format("{0} {1} {2} {3:0} {4:0}", reader(0), reader(1), reader(2), reader(3), reader(4)))
                        End While
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiProjectKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET ProjectShiyoKbn = 0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 611")
                Exec(con, "DELETE FROM M_ZaiProjectInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal("611", listed)
        ' Account 6 (611), current period, month 0 (the opening row), on the debit side of a debit account.
        Assert.Equal(New String() {"6 1 0 70000 0"}, stored.ToArray())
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
