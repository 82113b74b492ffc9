Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The journal-dictionary tax-rate replacement of 019 (mnuSpShiwakeJishoZeiritsuChikanSelect,
''' frmZaiSpShiwakeJishoZeiritsuChikanSelect). The screen first asks in frmZaiSpShiwakeJishoZeiritsuChikanShiji which
''' rate to replace with which; answered 軽8% (rate kbn 2) to 10% (kbn 1) and OK, it lists the dictionary lines of the
''' old rate selected, and F10 answered Yes replaces the rate of those lines: a line of the test's own (a purchase
''' at 軽8%, tax included) is read back with kbn 1 on its debit side, its credit side (outside tax) and amount as they
''' were. The dictionary's view V_ZaiShiwakeJishoMeisai is a table in this database, so the line is written to both.
''' </summary>
<Collection("Database")>
Public Class BSpShiwakeJishoZeiritsuChikanJobTests

    Private Const JishoID As Integer = 99441

    <Fact>
    Public Sub F10ReplacesTheRateOfTheSelectedLines()
        Dim after As Object() = Nothing
        Dim job As New BMenuJob(Function(f)
                                    If f.Name <> "frmZaiSpShiwakeJishoZeiritsuChikanShiji" Then Return False
                                    Dim fromRate = DirectCast(f.Controls.Find("uclFromZeiritsuKbn", True).Single(), ZaiFwZeiRitsuKbnComboEditor)
                                    Dim toRate = DirectCast(f.Controls.Find("uclToZeiritsuKbn", True).Single(), ZaiFwZeiRitsuKbnComboEditor)
                                    fromRate.SelectedIndex = fromRate.FindObject("2")
                                    toRate.SelectedIndex = toRate.FindObject("1")
                                    DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                    Return True
                                End Function)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                Exec(con, "INSERT INTO M_ZaiShiwakeJishoMeisai (JimushoID, NaibuID, JishoID, MeisaiID, KariKamokuNaibuID, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KashiKamokuNaibuID, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, Kingaku) VALUES ('0001', 1, @p0, 1, 6, '2', '2', 40, 1, '0', '0', 0, 1080)", JishoID)
                Exec(con, "INSERT INTO V_ZaiShiwakeJishoMeisai (JimushoID, NaibuID, JishoID, JishoCode, TorihikiTekiyoName, MeisaiID, KariKamokuNaibuID, KariInputKbn, KariZeiritsuKbn, KariKazeiKbn, KashiKamokuNaibuID, KashiInputKbn, KashiZeiritsuKbn, KashiKazeiKbn, Kingaku, KariKamokuCode, KariKamokuName, KariInputKbnName2, KariKazeiKbnName2, KashiKamokuCode, KashiKamokuName, KashiInputKbnName2, KashiKazeiKbnName2) " &
                          "VALUES ('0001', 1, @p0, '9944', N'仕入', 1, 6, '2', '2', 40, 1, '0', '0', 0, 1080, 611, N'仕入高', N'税込', N'課税仕入', 111, N'現金', N'税外', N'対象外')", JishoID)
                job.Run("mnuSpShiwakeJishoZeiritsuChikanSelect", Sub(screen)
                                                                     If screen IsNot Nothing Then BMenuJob.Press(screen, 10)
                                                                 End Sub)
                Using cmd As New SqlCommand("SELECT KariZeiritsuKbn, KashiZeiritsuKbn, Kingaku FROM M_ZaiShiwakeJishoMeisai WHERE JimushoID = '0001' AND NaibuID = 1 AND JishoID = @p0", con)
                    cmd.Parameters.AddWithValue("@p0", JishoID)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        If reader.Read() Then after = New Object() {reader(0).ToString(), reader(1).ToString(), CDec(reader(2))}
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeJishoMeisai WHERE JimushoID = '0001' AND NaibuID = 1 AND JishoID = @p0", JishoID)
                Exec(con, "DELETE FROM V_ZaiShiwakeJishoMeisai WHERE JimushoID = '0001' AND NaibuID = 1 AND JishoID = @p0", JishoID)
            End Try
        End Using
        Assert.Empty(job.Errors)
        Assert.Equal(New Object() {"1", "0", 1080D}, after)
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
