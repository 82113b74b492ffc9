Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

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
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            rowsBefore = CInt(Scalar(con, "SELECT COUNT(*) FROM M_ZaiKamokuZandaka WHERE JimushoID = @p0 AND NaibuID = @p1 AND KiKbn = @p2"))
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
                                     FormController.Instance.Open("frmZaiSpZandakaDataImport", menu, Nothing)
                                     Application.DoEvents()
                                     opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiSpZandakaDataImport")
                                     opened.Controls.Find("txtImportDataShiteiPath", True).Single().Text = csv
                                     ' The start question (Zai_Con_ZandakaDataImportStart) is answered Yes, as the user does.
                                     Dim answer As New System.Windows.Forms.Timer() With {.Interval = 1}
                                     AddHandler answer.Tick, Sub(s, e) ClickYes()
                                     AddHandler Application.Idle, AddressOf OnIdle
                                     answer.Start()
                                     Try
                                         ' The test host closes any message box it sees; if it beat the Yes above, the screen stays open
                                         ' and F10 is pressed again (the screen closes itself once the job is done).
                                         For attempt As Integer = 1 To 5
                                             DirectCast(opened.Controls.Find("uclBaseFunction", True).Single(), JalnorexFunctionControl).PerformFunctionKey(10, False)
                                             Application.DoEvents()
                                             If opened.IsDisposed Then Exit For
                                         Next
                                     Finally
                                         answer.Stop()
                                         RemoveHandler Application.Idle, AddressOf OnIdle
                                     End Try
                                 Finally
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                                     Application.DoEvents()
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                                     menu.Close()
                                     Application.DoEvents()
                                     RemoveHandler Application.ThreadException, onError
                                 End Try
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
        Assert.Empty(errors)
        Assert.Equal(50000D, CDec(opening))
    End Sub

    Private Shared Sub OnIdle(sender As Object, e As EventArgs)
        ClickYes()
    End Sub

    ''' <summary>Presses Yes on an open modal Yes/No message box.</summary>
    Private Shared Sub ClickYes()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If Not f.Modal Then Continue For
            Dim yes As Button = f.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.DialogResult = DialogResult.Yes OrElse b.Text = "Yes")
            If yes IsNot Nothing Then yes.PerformClick()
        Next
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
