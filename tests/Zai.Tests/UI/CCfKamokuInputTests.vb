Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The cash-flow account input (048 frmZaiCfKamokuInput, menu mnuCfKamokuInput): a name typed for the
''' item the screen opens on (the first item of the tree) is saved when the screen closes.
''' </summary>
<Collection("Database")>
Public Class CCfKamokuInputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub ClosingSavesTheTypedNameOfTheSelectedItem()
        Dim context = Program.CreateMenu().UserContext
        Dim before = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context)
        Dim key As String = Nothing
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuCfKamokuInput"}, EventArgs.Empty)
                                                   Application.DoEvents()
                                                   Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiCfKamokuInput" AndAlso f.Visible)
                                                   If frm Is Nothing Then Return "the menu opened no screen"
                                                   key = DirectCast(frm.Controls.Find("treBase", True)(0), Infragistics.Win.UltraWinTree.UltraTree).SelectedNodes(0).Key
                                                   frm.Controls.Find("txtCashFlowKamokuName", True)(0).Text = "CF名称テスト"
                                                   frm.Close()
                                                   Application.DoEvents()
                                                   If Not frm.IsDisposed Then Return "the screen did not close"
                                               Finally
                                                   ui.CloseMenu()
                                                   menu.Close()
                                                   If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            Dim saved = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context).M_ZaiCFKamoku.Single(Function(r) CStr(r.CFKamokuNaibuID) = key)
            Assert.Equal("CF名称テスト", saved.CFKamokuName)
        Finally
            ' Puts the seeded rows back as they were.
            Dim now = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context)
            For Each r In now.M_ZaiCFKamoku
                Dim old = before.M_ZaiCFKamoku.Single(Function(o) o.CFKamokuNaibuID = r.CFKamokuNaibuID)
                For Each c As DataColumn In now.M_ZaiCFKamoku.Columns
                    If Not Object.Equals(r(c.ColumnName), old(c.ColumnName)) AndAlso Not c.ReadOnly Then r(c.ColumnName) = old(c.ColumnName)
                Next
            Next
            Call New ZaiCfKamokuInputLogicGW().SetCfKamokuData(context, now)
        End Try
    End Sub

End Class
