Imports System.Threading
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.UI
Imports Jalnorex.Ixvorio.Zai.Pj.UI.ServiceGateway

''' <summary>
''' The report-name job of 062 (mnuPjOutputNameInput, frmZaiPjOutputNameInput): a title changed on the
''' screen is stored when the screen is confirmed, and a blank title keeps the screen open and stores
''' nothing. Opened through FormController from the started menu on the shared UI thread; the stored
''' title is read back through the screen's gateway and put back at the end.
''' </summary>
<Collection("Database")>
Public Class M4PjOutputNameJobTests

    <Fact>
    Public Sub ConfirmStoresTheChangedTitle()
        Dim original As String = Nothing
        Dim stored As String = Nothing
        Run(Sub(menu, f)
                original = StoredKanri(menu)
                Editor(f, "txtChohyoNameKanri").DBValue = "M4管理一覧表"
                Button(f, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                stored = StoredKanri(menu)
            End Sub,
            Sub(menu)
                If original IsNot Nothing AndAlso stored <> original Then
                    Dim gw As New ZaiPjOutputNameInputBusinessLogicGW()
                    Dim data = gw.GetData(menu.UserContext)
                    data.ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameKanri = original
                    gw.SetData(menu.UserContext, data)
                End If
            End Sub)
        Assert.Equal("M4管理一覧表", stored)
    End Sub

    <Fact>
    Public Sub BlankTitleKeepsTheScreenOpenAndStoresNothing()
        Dim before As String = Nothing
        Dim after As String = Nothing
        Dim staysOpen As Boolean = False
        Run(Sub(menu, f)
                before = StoredYosan(menu)
                Editor(f, "txtChohyoNameYosan").DBValue = ""
                Button(f, "btnBaseAffirmation").PerformClick()
                Application.DoEvents()
                staysOpen = Not f.IsDisposed AndAlso f.Visible
                after = StoredYosan(menu)
                If staysOpen Then Editor(f, "txtChohyoNameYosan").DBValue = before
            End Sub, Nothing)
        Assert.True(staysOpen, "the screen closed with a blank title")
        Assert.Equal(before, after)
    End Sub

    Private Shared Function StoredKanri(menu As frmZaiFwMenu) As String
        Return New ZaiPjOutputNameInputBusinessLogicGW().GetData(menu.UserContext).ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameKanri
    End Function

    Private Shared Function StoredYosan(menu As frmZaiFwMenu) As String
        Return New ZaiPjOutputNameInputBusinessLogicGW().GetData(menu.UserContext).ChohyoNameDs.M_ZaiProjectChohyoName(0).ChohyoNameYosan
    End Function

    Private Shared Function Editor(f As Form, name As String) As Object
        Return f.Controls.Find(name, True).Single()
    End Function

    Private Shared Function Button(f As Form, name As String) As Button
        Return DirectCast(f.Controls.Find(name, True).Single(), Button)
    End Function

    ''' <summary>Opens the screen from a started menu, runs the steps, closes it and runs the clean-up.</summary>
    Private Shared Sub Run(steps As Action(Of frmZaiFwMenu, Form), cleanUp As Action(Of frmZaiFwMenu))
        Dim errors As New List(Of String)()
        UiThread.Run(Sub()
                         Dim onError As ThreadExceptionEventHandler = Sub(s, e) errors.Add(e.Exception.ToString())
                         AddHandler Application.ThreadException, onError
                         Dim menu As frmZaiFwMenu = Program.CreateMenu()
                         Dim opened As Form = Nothing
                         Try
                             menu.Show()
                             Application.DoEvents()
                             Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                             FormController.Instance.Open("frmZaiPjOutputNameInput", menu, Nothing)
                             Application.DoEvents()
                             opened = Application.OpenForms.Cast(Of Form)().First(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiPjOutputNameInput")
                             steps(menu, opened)
                         Finally
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Close()
                             Application.DoEvents()
                             If opened IsNot Nothing AndAlso Not opened.IsDisposed Then opened.Dispose()
                             If cleanUp IsNot Nothing Then cleanUp(menu)
                             menu.Close()
                             Application.DoEvents()
                             RemoveHandler Application.ThreadException, onError
                         End Try
                     End Sub)
        Assert.Empty(errors)
    End Sub

End Class
