Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The adjustment account input (048 frmZaiCfChoseiKamokuInput, menu mnuCfChoseiKamokuInput): a code and
''' name typed into the first category's empty row are saved when the screen closes, the code padded
''' to four digits, and the screen gives up the client's lock, so it opens again.
''' </summary>
<Collection("Database")>
Public Class M3CfChoseiKamokuInputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub ClosingSavesTheTypedAccountPaddedAndFreesTheLock()
        Dim context = Program.CreateMenu().UserContext
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   For Each pass As Integer In {1, 2}
                                                       Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                                       FormController.Instance.Open("frmZaiCfChoseiKamokuInput", menu, Nothing)
                                                       Application.DoEvents()
                                                       Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiCfChoseiKamokuInput" AndAlso f.Visible)
                                                       If frm Is Nothing Then Return "the screen did not open (pass " & pass & ")"
                                                       If pass = 1 Then
                                                           Dim sheet = DirectCast(frm.Controls.Find("shtChoseiKamokuList", True)(0), JalnorexSheetEx)
                                                           sheet(0, 0).Text = "12"
                                                           sheet(1, 0).Text = "調整テスト"
                                                       End If
                                                       frm.Close()
                                                       Application.DoEvents()
                                                       If Not frm.IsDisposed Then Return "the screen did not close (pass " & pass & ")"
                                                   Next
                                               Finally
                                                   menu.Close()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            Dim saved = DirectCast(New ZaiCFChoseiKamokuDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiCFChoseiKamokuData).M_ZaiCFChoseiKamoku.Rows.Cast(Of DataRow)().ToArray()
            Assert.Single(saved)
            Assert.Equal("01", CStr(saved(0)("ChoseiInputKbn")))
            Assert.Equal("0012", CStr(saved(0)("ChoseiKamokuCode")))
            Assert.Equal("調整テスト", CStr(saved(0)("ChoseiKamokuName")))
        Finally
            Call New ZaiCFChoseiKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
        End Try
    End Sub

End Class
