Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The cash-flow adjustment amounts (048 frmZaiCfChoseiInput, menu mnuCfChoseiInput): an amount typed
''' for an input-kind adjustment account (ChoseiKamokuKbn "1") is saved as that account's amount when
''' the screen closes. The test writes the account under the seeded category '01' through the
''' program's DAC and removes it at the end.
''' </summary>
<Collection("Database")>
Public Class M3CfChoseiInputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub ClosingSavesTheTypedAmountOfTheInputAccount()
        Dim context = Program.CreateMenu().UserContext
        Dim chosei As New ZaiCFChoseiKamokuData()
        Dim row As DataRow = chosei.M_ZaiCFChoseiKamoku.NewRow()
        row("JimushoID") = context.JimushoID
        row("NaibuID") = context.Komonsaki.NaibuID
        row("ChoseiInputKbn") = "01"
        row("ChoseiKamokuNaibuID") = 1
        row("DisplayOrder") = 1
        row("ChoseiKamokuCode") = "0001"
        row("ChoseiKamokuName") = "調整入力"
        row("ChoseiKamokuKbn") = "1"
        row("DeleteKahiKbn") = True
        row("Biko") = ""
        row("Kingaku") = 0D
        chosei.M_ZaiCFChoseiKamoku.Rows.Add(row)
        Assert.Equal(1, New ZaiCFChoseiKamokuDac().InsertInfo(chosei))
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                                   FormController.Instance.Open("frmZaiCfChoseiInput", menu, Nothing)
                                                   Application.DoEvents()
                                                   Dim frm As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiCfChoseiInput")
                                                   Dim sheet = DirectCast(frm.Controls.Find("shtChoseiKamokuList", True)(0), JalnorexSheetEx)
                                                   If sheet.MaxRows = 0 OrElse sheet(0, 0).Text <> "0001" Then
                                                       frm.Close()
                                                       Return "the sheet doesn't list the account (" & sheet.MaxRows & " rows)"
                                                   End If
                                                   ' Column 2 is the amount (ColKingaku); Load makes it the active cell.
                                                   sheet(2, 0).Text = "5000"
                                                   frm.Close()
                                                   Application.DoEvents()
                                               Finally
                                                   menu.Close()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            Dim saved = DirectCast(New ZaiCFChoseiKamokuDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiCFChoseiKamokuData).M_ZaiCFChoseiKamoku
            Assert.Equal(1, saved.Count)
            Assert.Equal(5000D, CDec(saved(0)("Kingaku")))
        Finally
            Call New ZaiCFChoseiKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
        End Try
    End Sub

End Class
