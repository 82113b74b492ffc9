''' <summary>
''' The jobs of page 14 (会計パッケージ変換), each pressed on its own menu button: each opens its screen of the conversion
''' program for other accounting packages (its stand-in, stubs/Pckaikei), which says which screen it stands in for and
''' what the menu handed it, and closes on 閉じる.
''' </summary>
<Collection("Database")>
Public Class J14PckaikeiJobTests

    ''' <summary>
    ''' The test opens every menu item in one run and checks each screen's labels, its closing on
    ''' 閉じる and its disposal, comparing the whole list at once.
    ''' </summary>
    <Fact>
    Public Sub EachButtonOpensItsConversionScreenWithWhatTheMenuHandsIt()
        ' Each row holds the menu item, the form expected to stand behind it and the value the
        ' menu should hand over, with なし where it hands nothing.
        Dim jobs As String()() = {
            New String() {"mnuPckaikeiShiwakeHenkanBatch", "frmPckaikeiShiwakeHenkanBatch", "なし"},
            New String() {"mnuPckaikeiMasterParamMapping0", "frmPckaikeiMasterParamMapping", "0"},
            New String() {"mnuPckaikeiMasterParamMapping1", "frmPckaikeiMasterParamMapping", "1"},
            New String() {"mnuPckaikeiMasterParamMapping2", "frmPckaikeiMasterParamMapping", "2"},
            New String() {"mnuPckaikeiMasterParamMapping9", "frmPckaikeiMasterParamMapping", "9"},
            New String() {"mnuPckaikeiOtherMasterList", "frmPckaikeiOtherMasterList", "なし"},
            New String() {"mnuPckaikeiSetting", "frmPckaikeiSetting", "なし"},
            New String() {"mnuPckaikeiEditPackage", "frmPckaikeiShiwakeMapping", "なし"},
            New String() {"mnuPckaikeiShiwakeMapping", "frmPckaikeiEditPackage", "なし"}}
        Dim job As New BMenuJob(Function(f) False)
        Dim shown As New List(Of String)()
        job.Run(jobs(0)(0), Sub(first)
                                For Each j As String() In jobs
                                    ' The first row's screen is the one Run opened, found by
                                    ' reference; every other screen is opened with Open inside the
                                    ' same run.
                                    Dim screen As Form = If(j Is jobs(0), first, job.Open(j(0)))
                                    ' A missing screen is recorded as text instead of failing
                                    ' here, so the final Equal names the item that failed.
                                    If screen Is Nothing Then
                                        shown.Add(j(0) & ": no screen")
                                        Continue For
                                    End If
                                    ' Both labels are read before 閉じる, while the form still
                                    ' exists.
                                    Dim standsFor As String = screen.Controls.Find("lblStandsFor", True).Single().Text
                                    Dim handed As String = screen.Controls.Find("lblHanded", True).Single().Text
                                    DirectCast(screen.Controls.Find("btnClose", True).Single(), Button).PerformClick()
                                    Application.DoEvents()
                                    shown.Add(String.Format("{0}: {1} {2} {3} {4}", j(0), screen.Name, standsFor.Contains("会計パッケージ変換プログラムの画面 " & j(1)), handed, screen.IsDisposed))
                                Next
                            End Sub)
        Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
        ' A row such as the MasterParamMapping1 one is expected as "…:
        ' frmPckaikeiMasterParamMapping True メニューから受け取った値：1 True", in the same order as the rows.
        Assert.Equal(jobs.Select(Function(j) String.Format("{0}: {1} True メニューから受け取った値：{2} True", j(0), j(1), j(2))), shown)
    End Sub

End Class
