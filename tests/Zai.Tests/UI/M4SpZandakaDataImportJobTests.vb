Imports System.Data.SqlClient
Imports System.IO
Imports Jalnorex.Ixvorio.Framework.DataAccess

''' <summary>
''' The balance import job of 019 (mnuSpZandakaDataImport, frmZaiSpZandakaDataImport): a CSV file with the
''' title row KI,K,E-CD,KSZAN and a current-period block (KI 1) gives, after F10, the account's opening
''' balance of the current period (M_ZaiKamokuZandaka.KishuZandaka, KiKbn 1) of 現金 (code 111). The balance
''' rows of the client's current period, none before the test, are deleted at the end.
''' </summary>
<Collection("Database")>
Public Class M4SpZandakaDataImportJobTests

    <Fact>
    Public Sub F10ImportsTheOpeningBalanceOfTheFile()
        Dim csv As String = Path.Combine(Path.GetTempPath(), "m4zandaka" & Guid.NewGuid().ToString("N") & ".csv")
        File.WriteAllText(csv, "KI,K,E-CD,KSZAN" & vbCrLf & "1,,," & vbCrLf & ",,111,50000" & vbCrLf, Text.Encoding.GetEncoding("shift_jis"))
        Dim rowsBefore As Integer
        Dim opening As Object = Nothing
        Dim job As New BMenuJob(Function(f) False)
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            rowsBefore = CInt(Scalar(con, "SELECT COUNT(*) FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1 AND KiKbn = @p2"))
            Try
                ' The start question (Zai_Con_ZandakaDataImportStart) is answered Yes, as the user does.
                job.Run("mnuSpZandakaDataImport", Sub(screen)
                                                      BMenuJob.Type(screen.Controls.Find("txtImportDataShiteiPath", True).Single(), csv)
                                                      BMenuJob.Press(screen, 10)
                                                  End Sub)
                opening = Scalar(con, "SELECT KishuZandaka FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1 AND KiKbn = @p2 AND KamokuNaibuID = 1")
            Finally
                If rowsBefore = 0 Then
                    Using cmd As New SqlCommand("DELETE FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1 AND KiKbn = @p2", con)
                        AddKeys(cmd)
                        cmd.ExecuteNonQuery()
                    End Using
                End If
                File.Delete(csv)
            End Try
        End Using
        Assert.Equal(0, rowsBefore)
        Assert.Empty(job.Errors)
        Assert.Equal(50000D, CDec(opening))
    End Sub

    Private Shared Function Scalar(ByVal con As SqlConnection, ByVal sql As String) As Object
        Using cmd As New SqlCommand(sql, con)
            AddKeys(cmd)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub AddKeys(ByVal cmd As SqlCommand)
        cmd.Parameters.AddWithValue("@p0", "0001")
        cmd.Parameters.AddWithValue("@p1", 1)
        cmd.Parameters.AddWithValue("@p2", "1")
    End Sub

End Class
