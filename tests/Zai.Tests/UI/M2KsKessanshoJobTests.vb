Imports System.IO
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The closing statements (mnuKsKessanshoInput: 006 frmZaiKsInput on the seeded statement row and equity lines): the
''' conditions dialog answered with March and OK, the screen loads its pages; its F9 出力指示 opens the output dialog
''' (frmZaiKsOutput), whose F9 (no cover: its picture is in no part) prints through 004 ZaiKsKessanshoOutputEdit; F12
''' closes the screen.
''' </summary>
<Collection("Database")>
Public Class M2KsKessanshoJobTests

    <Fact>
    Public Sub F9PrintsAndF12Closes()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "ReportPrint")
        Directory.CreateDirectory(dir)
        Dim before As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*")
        Dim output As Boolean = False
        Dim closed As Boolean = False
        Dim job As New BMenuJob(Function(f)
                                    If f.Name = "frmZaiKsInputShiji" Then
                                        DirectCast(f.Controls.Find("uclFromOutputMonth", True).Single(), ZaiFwTsukiAppointTextEditor).Value = 3
                                        DirectCast(f.Controls.Find("btnOK", True).Single(), Button).PerformClick()
                                        Return True
                                    End If
                                    If f.Name = "frmZaiKsOutput" Then
                                        output = True
                                        DirectCast(f.Controls.Find("optHyoshiKanjoshiki1", True).Single(), RadioButton).Checked = True
                                        BMenuJob.Press(f, 9)
                                        f.Close()
                                        Return True
                                    End If
                                    Return False
                                End Function)
        job.Run("mnuKsKessanshoInput", Sub(screen)
                                           Assert.Equal("決算書作成・出力", screen.Text)
                                           BMenuJob.Press(screen, 9)
                                           BMenuJob.Press(screen, 12)
                                           closed = screen.IsDisposed
                                       End Sub)
        Assert.Empty(job.Errors)
        Assert.DoesNotContain(job.Messages, Function(m) m.Contains("エラー"))
        Assert.True(output, "F9 opened no output dialog")
        Assert.True(closed, "F12 left the screen open")
        Dim printed As String() = Directory.GetFiles(dir, "ZaiKsKessanshoOutputEdit-*").Except(before).ToArray()
        Assert.True(printed.Length = 1, "F9 printed " & printed.Length & " files")
        ' Report 7 (the statements on the seeded paper) holds no lines, a user's setting: the officers' page prints alone.
        Assert.Contains("TextBox YakuinText1", File.ReadAllText(printed(0)))
    End Sub

End Class
