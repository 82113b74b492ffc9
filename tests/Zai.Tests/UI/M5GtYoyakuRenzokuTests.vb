Imports System.Data.SqlClient
Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI

Namespace UI

    ''' <summary>
    ''' The reservation batch print (038 frmZaiGtYoyakuRenzokuOutput, mnuGtYoyakuRenzokuOutput): its Load
    ''' takes the client's industry from the basic information; only a general client (GyoshuKbn 0) lists the
    ''' consecutive-month profit-and-loss reservation, so a medical one (1) has it filtered out.
    ''' The basic information is put back at the end.
    ''' </summary>
    <Collection("Database")>
    Public Class M5GtYoyakuRenzokuTests

        <Fact>
        Public Sub MedicalClientsDoNotListTheConsecutiveMonthProfitAndLoss()
            Dim medical As String = Nothing
            Using con As SqlConnection = Connection.Create("Pap05DB")
                con.Open()
                Dim gyoshu As Object
                Using cmd As New SqlCommand("SELECT GyoshuKbn FROM M_ZaiBasicInfo WHERE JimushoID = @p0 AND NaibuID = @p1", con)
                    cmd.Parameters.AddWithValue("@p0", "0001")
                    cmd.Parameters.AddWithValue("@p1", 1)
                    gyoshu = cmd.ExecuteScalar()
                End Using
                Try
                    SetGyoshu(con, "1")
                    medical = LoadedFilter()
                Finally
                    SetGyoshu(con, gyoshu)
                End Try
            End Using
            Assert.Contains("YoyakuGroupCode <> 'KbRengetsuSonnekihyo'", medical)
        End Sub

        ''' <summary>
        ''' 02-58 from its menu button with 試算表 reserved for every month (as 01-51 stores it) and the output styles as seeded:
        ''' April typed lists it, and F9 prints the reservation without an error (the style's reservation units and closing-entry kinds are numbers).
        ''' </summary>
        <Fact>
        Public Sub F9PrintsTheReservedTrialBalance()
            Dim job As New BMenuJob(Function(f) False)
            Dim listed As Integer
            Dim copies As String = String.Join(", ", Enumerable.Range(1, 13).Select(Function(n) "NumberOfCopy" & n & " = N'1'"))
            Try
                Db.Exec("UPDATE M_ZaiPrintYoyaku SET " & copies & " WHERE JimushoID = '0001' AND NaibuID = 1 AND YoyakuGroupCode = 'DummyShisanhyo'")
                job.Run("mnuGtYoyakuRenzokuOutput", Sub(screen)
                                                        ' April typed in 出力月 lists the reservations of the month
                                                        Dim month As Control = screen.Controls.Find("uclMonth", True).Single()
                                                        J02SwJobTests.TypeInto(month.Controls.Find("txtTsukiAppoint", True).Single(), "4")
                                                        PMsPage01JobTests.Validated(month)
                                                        listed = DirectCast(screen.Controls.Find("shtReportList", True).Single(), JalnorexSheetEx).MaxRows
                                                        BMenuJob.Press(screen, 9)
                                                    End Sub)
            Finally
                Db.Exec("UPDATE M_ZaiPrintYoyaku SET " & copies.Replace("N'1'", "N'0'") & " WHERE JimushoID = '0001' AND NaibuID = 1 AND YoyakuGroupCode = 'DummyShisanhyo'")
            End Try
            Assert.True(job.Errors.Count = 0, String.Join(vbLf, job.Errors))
            Assert.Equal(1, listed)
            Assert.DoesNotContain(job.Messages, Function(m) m.Contains("例外"))
        End Sub

        ''' <summary>02-58 with 14 typed into 出力月 and F9: 月の範囲が正しくありません。, the focus stays in the month, so F9 again refuses again.</summary>
        <Fact>
        Public Sub F9WithMonth14KeepsTheFocusInTheMonth()
            Dim job As New BMenuJob(Function(f) False)
            Dim said As String() = Nothing
            Dim focused As Boolean
            job.Run("mnuGtYoyakuRenzokuOutput", Sub(screen)
                                                    Dim month As Control = screen.Controls.Find("uclMonth", True).Single().Controls.Find("txtTsukiAppoint", True).Single()
                                                    BMenuJob.Type(month, "14")
                                                    BMenuJob.Press(screen, 9)
                                                    focused = month.Focused
                                                    BMenuJob.Press(screen, 9)
                                                    said = job.Messages.ToArray()
                                                End Sub)
            Assert.Empty(job.Errors)
            Assert.True(focused, "the focus left the month")
            Assert.Equal(New String() {"OK 月の範囲が正しくありません。", "OK 月の範囲が正しくありません。"}, said)
        End Sub

        ''' <summary>Opens the screen from the menu and returns the reservation filter its Load set.</summary>
        Private Shared Function LoadedFilter() As String
            Dim filter As String = Nothing
            UiThread.Run(Sub()
                             Dim menu As frmZaiFwMenu = Program.CreateMenu()
                             Dim opened As Form = Nothing
                             Try
                                 menu.Show()
                                 Application.DoEvents()
                                 Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                 FormController.Instance.Open("frmZaiGtYoyakuRenzokuOutput", menu, Nothing)
                                 Application.DoEvents()
                                 opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiGtYoyakuRenzokuOutput")
                                 filter = CStr(opened.GetType().GetProperty("PrintYoyakuFilter", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(opened, Nothing))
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
            Return filter
        End Function

        Private Shared Sub SetGyoshu(ByVal con As SqlConnection, ByVal value As Object)
            Using cmd As New SqlCommand("UPDATE M_ZaiBasicInfo SET GyoshuKbn = @p2 WHERE JimushoID = @p0 AND NaibuID = @p1", con)
                cmd.Parameters.AddWithValue("@p0", "0001")
                cmd.Parameters.AddWithValue("@p1", 1)
                cmd.Parameters.AddWithValue("@p2", value)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

    End Class

End Namespace
