Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The confirmation-mark master (003 frmZaiMsKakuninMarkInput, menu mnuMsKakuninMarkInput): two boxes
''' with the same name (spaces ignored) keep the screen open and save nothing (the save itself: PMsPage01JobTests).
''' </summary>
<Collection("Database")>
Public Class M3MsKakuninMarkInputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    ''' <summary>The seeded client's marks 1..3: 済, 保留 and an empty one.</summary>
    Private Shared Sub SeedMarks(ByVal jimushoID As String, ByVal naibuID As Integer)
        Dim dac As New ZaiKakuninMarkDac()
        dac.DeleteInfo(jimushoID, naibuID)
        Dim ds As New ZaiKakuninMarkData()
        For Each m In {New With {.ID = 1, .Name = "済"}, New With {.ID = 2, .Name = "保留"}, New With {.ID = 3, .Name = ""}}
            Dim row = ds.M_ZaiKakuninMark.NewM_ZaiKakuninMarkRow()
            row("JimushoID") = jimushoID
            row("NaibuID") = naibuID
            row("KakuninMarkNaibuID") = m.ID
            row("KakuninMarkName") = m.Name
            ds.M_ZaiKakuninMark.Rows.Add(row)
        Next
        dac.InsertInfo(ds)
    End Sub

    Private Shared Function SavedName(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal markID As Integer) As String
        Dim ds = DirectCast(New ZaiKakuninMarkDac().SelectInfo(jimushoID, naibuID, markID), ZaiKakuninMarkData)
        Return ds.M_ZaiKakuninMark.Rows.Cast(Of DataRow)().Select(Function(r) If(IsDBNull(r("KakuninMarkName")), "", CStr(r("KakuninMarkName")))).Single()
    End Function

    ''' <summary>Opens the screen from a started menu, runs the edit on it, closes it; returns what was loaded, whether it stayed open and the probe's answer right after the close.</summary>
    Private Function EditAndClose(ByVal edit As Action(Of Form), ByVal probe As Func(Of String)) As (StayedOpen As Boolean, Loaded As String, Probed As String)
        Dim result As (StayedOpen As Boolean, Loaded As String, Probed As String)
        Dim failure As String = ui.Run(Function()
                                           Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                           menu.Show()
                                           Application.DoEvents()
                                           Try
                                               Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                               FormController.Instance.Open("frmZaiMsKakuninMarkInput", menu, Nothing)
                                               Application.DoEvents()
                                               Dim frm As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiMsKakuninMarkInput")
                                               result.Loaded = String.Join(",", Enumerable.Range(1, 3).Select(Function(i) frm.Controls.Find("txtKakuninMarkName" & i, True)(0).Text))
                                               edit(frm)
                                               frm.Close()
                                               Application.DoEvents()
                                               result.StayedOpen = Not frm.IsDisposed AndAlso frm.Visible
                                               result.Probed = probe()
                                               If result.StayedOpen Then
                                                   ' Put the box back so the screen saves nothing new and lets go of its lock.
                                                   frm.Controls.Find("txtKakuninMarkName2", True)(0).Text = "保留"
                                                   frm.Close()
                                                   Application.DoEvents()
                                               End If
                                           Finally
                                               menu.Close()
                                               Application.DoEvents()
                                           End Try
                                           Return Nothing
                                       End Function, TimeSpan.FromSeconds(90))
        Assert.True(failure Is Nothing, failure)
        Return result
    End Function

    <Fact>
    Public Sub ARepeatedNameKeepsTheScreenOpenAndSavesNothing()
        Dim context = Program.CreateMenu().UserContext
        SeedMarks(context.JimushoID, context.Komonsaki.NaibuID)

        ' Box 2 gets box 1's name with a space: spaces don't make it another name.
        Dim r = EditAndClose(Sub(frm)
                                 frm.Controls.Find("txtKakuninMarkName2", True)(0).Text = "済 "
                                 frm.Controls.Find("txtKakuninMarkName3", True)(0).Text = "要確認"
                             End Sub,
                             Function() SavedName(context.JimushoID, context.Komonsaki.NaibuID, 3))

        Assert.True(r.StayedOpen)
        Assert.Equal("", r.Probed)
    End Sub

End Class
