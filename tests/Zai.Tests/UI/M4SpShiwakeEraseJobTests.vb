Imports System.Data.SqlClient
Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The voucher erase job of 019 (mnuSpShiwakeErase, frmZaiSpShiwakeErase): with "deleted vouchers" and "all
''' vouchers" chosen, F10 answered Yes erases the client's vouchers marked deleted and keeps its live ones. Both
''' vouchers are this test's own (a live one and a deleted one of the first month) and are removed at the end.
''' </summary>
<Collection("Database")>
Public Class M4SpShiwakeEraseJobTests

    Private Const LiveSerial As Integer = 99411
    Private Const DeletedSerial As Integer = 99412

    <Fact>
    Public Sub F10ErasesTheDeletedVouchersOnly()
        Dim left As New List(Of Integer)()
        Dim errors As New List(Of String)()
        Using con As SqlConnection = Connection.Create("Pap05DB")
            con.Open()
            Try
                For Each v In {New With {.Serial = LiveSerial, .Deleted = 0}, New With {.Serial = DeletedSerial, .Deleted = 1}}
                    Exec(con, "INSERT INTO M_ZaiShiwakeDenpyo (JimushoID, NaibuID, SerialNumber, DeleteKbn, KessanKbn, DenpyoDate, KariKamokuNaibuID, KariKingaku, KashiKamokuNaibuID, KashiKingaku, Kingaku) VALUES (@p0, @p1, @p2, @p3, '0', @p4, 1, 500, 5, 500, 500)",
                         "0001", 1, v.Serial, v.Deleted, New Date(2026, 4, 20))
                Next
                UiThread.Run(Sub()
                                 Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                                 AddHandler Application.ThreadException, onError
                                 Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                 Dim opened As Form = Nothing
                                 Dim answer As New System.Windows.Forms.Timer() With {.Interval = 1}
                                 AddHandler answer.Tick, Sub(s, e) ClickYes()
                                 Try
                                     menu.Show()
                                     Application.DoEvents()
                                     Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                     FormController.Instance.Open("frmZaiSpShiwakeErase", menu, Nothing)
                                     Application.DoEvents()
                                     opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiSpShiwakeErase")
                                     DirectCast(opened.Controls.Find("optEraseObject1", True).Single(), RadioButton).Checked = True
                                     DirectCast(opened.Controls.Find("optAllDelete0", True).Single(), RadioButton).Checked = True
                                     ' The start question (Zai_Con_DenpyoClearStart) is answered Yes, as the user does.
                                     AddHandler Application.Idle, AddressOf OnIdle
                                     answer.Start()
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
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                                     Application.DoEvents()
                                     If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                                     menu.Close()
                                     Application.DoEvents()
                                     RemoveHandler Application.ThreadException, onError
                                 End Try
                             End Sub)
                Using cmd As New SqlCommand("SELECT SerialNumber FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber IN (@p2, @p3)", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    cmd.Parameters.AddWithValue("@p2", LiveSerial)
                    cmd.Parameters.AddWithValue("@p3", DeletedSerial)
                    Using reader As SqlDataReader = cmd.ExecuteReader()
                        While reader.Read()
                            left.Add(CInt(reader(0)))
                        End While
                    End Using
                End Using
            Finally
                Exec(con, "DELETE FROM M_ZaiShiwakeDenpyo WHERE JimushoID = @p0 AND NaibuID = @p1 AND SerialNumber IN (@p2, @p3)", "0001", 1, LiveSerial, DeletedSerial)
            End Try
        End Using
        Assert.Empty(errors)
        Assert.Equal(New Integer() {LiveSerial}, left.ToArray())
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

    Private Shared Sub Exec(ByVal con As SqlConnection, ByVal sql As String, ParamArray values() As Object)
        Using cmd As New SqlCommand(sql, con)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i.ToString(), values(i))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

End Class
