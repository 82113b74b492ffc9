Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI

''' <summary>
''' The department balance job of 060 (mnuBmZandakaInput, frmZaiBmZandakaInput): after a department code and the
''' month (経過月 April) are entered, an April debit amount typed on the department account's row (売上高, made a
''' department account for the test) is stored for that department, account and the current period
''' (M_ZaiBumonKamokuZandaka.KarikataHasseiGaku1) when 確認 is pressed (which then clears the screen for the next
''' department, as its code says, rather than closing it). Department, balance rows and the account's setting are the
''' test's own and put back at the end.
''' </summary>
<Collection("Database")>
Public Class BBmZandakaInputJobTests

    Private Const BumonNaibuID As Integer = 99491

    <Fact>
    Public Sub ConfirmStoresTheTypedMonthAmountOfTheDepartment()
        Dim listed As String = Nothing
        Dim stored As New List(Of String)()
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            ' The department menu is offered only with the client's department management on (the user's own setting).
            Dim departments As Object()() = New Object()() {New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}
            Dim bumonKanri As Object() = ClientSettings.Switch(departments)
            Try
                Exec(con, "INSERT INTO M_CmmZaiKomonsakiBumonInfo (JimushoID, NaibuID, BumonNaibuID, BumonCode, BumonName, Furigana, KyotsuhiBumon, BumonLevel, JigyoKbn, HaifuGakuKbn, SortNumber) VALUES ('0001', 1, @p0, 'B49', N'B49部門', '', '0', '0', '0', '0', 1)", BumonNaibuID)
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET BumonShiyoKbn = 1 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 511")
                job.Run("mnuBmZandakaInput", Sub(screen)
                                                 Dim code As Control = screen.Controls.Find("uclBumonCode", True).Single().Controls.Find("txtBumonCode", True).Single()
                                                 code.Text = "B49"
                                                 GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(code, New Object() {EventArgs.Empty})
                                                 Application.DoEvents()
                                                 ' The month the figures are for (経過月): April, the first month of the period.
                                                 Dim month = screen.Controls.Find("uclKeikaTsuki", True).Single()
                                                 DirectCast(month, Jalnorex.Ixvorio.Zai.Fw.UI.ZaiFwTsukiAppointTextEditor).Value = 4
                                                 GetType(Control).GetMethod("OnValidated", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(month.Controls.Find("txtTsukiAppoint", True).Single(), New Object() {EventArgs.Empty})
                                                 Application.DoEvents()
                                                 Dim sheet = DirectCast(screen.Controls.Find("shtBumonKamokuZandakaTsuki", True).Single(), JalnorexSheetEx)
                                                 If sheet.MaxRows > 0 Then
                                                     listed = sheet(0, 0).Text
                                                     sheet(2, 0).Value = 70000D
                                                 End If
                                                 DirectCast(screen.Controls.Find("btnBaseAffirmation", True).Single(), Button).PerformClick()
                                                 Application.DoEvents()
                                             End Sub)
                Using cmd As New SqlCommand("SELECT K.KamokuCode, Z.KiKbn, Z.KarikataHasseiGaku1 FROM M_ZaiBumonKamokuZandaka AS Z INNER JOIN M_ZaiKanjoKamoku AS K ON K.JimushoID = Z.JimushoID AND K.NaibuID = Z.NaibuID AND K.KamokuNaibuID = Z.KamokuNaibuID WHERE Z.JimushoID = '0001' AND Z.NaibuID = 1 AND Z.BumonNaibuID = @p0", con)
                    cmd.Parameters.AddWithValue("@p0", BumonNaibuID)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            stored.Add(String.Format("{0} {1} {2:0}", reader(0), reader(1), reader(2)))
                        End While
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiBumonKamokuZandaka WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                Exec(con, "UPDATE M_ZaiKanjoKamoku SET BumonShiyoKbn = 0 WHERE JimushoID = '0001' AND NaibuID = 1 AND KamokuCode = 511")
                Exec(con, "DELETE FROM M_CmmZaiKomonsakiBumonInfo WHERE JimushoID = '0001' AND NaibuID = 1 AND BumonNaibuID = @p0", BumonNaibuID)
                ClientSettings.Restore(departments, bumonKanri)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal("511", listed)
        Assert.Equal(New String() {"511 1 70000"}, stored.ToArray())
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
