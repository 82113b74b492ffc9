Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The budget input (003 frmZaiMsNenkanYosanInput, menu mnuMsNenkanYosanInput): a month's amount
''' typed into an account's row is saved when the screen closes, as the current period's budget
''' (KiKbn 1) of that account. The seeded chart has no profit-and-loss account (the sheet lists only
''' those), so the test writes one through the program's DAC (key 9361) and removes it at the end.
''' </summary>
<Collection("Database")>
Public Class M3MsNenkanYosanInputTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    Private Const Uriage As Integer = 9361

    <Fact>
    Public Sub ClosingSavesTheTypedMonthAmountOfTheAccount()
        Dim context = Program.CreateMenu().UserContext
        Dim kamoku As New ZaiKanjoKamokuData()
        Dim row As DataRow = kamoku.M_ZaiKanjoKamoku.NewRow()
        For Each name As String In New String() {"KubunHenkoKbn", "TotalGyoKbn", "TotalLevelKbn", "BumonShiyoKbn", "ProjectShiyoKbn", "KazeiKbn", "GokeiTenkiKbn",
                                                 "HojoShiyoKbn", "SpaceHojoShiyoKbn", "HojoNameTenkiKbn", "HojoMeisaiOutputKbn", "ShuyoChangeKbn"}
            row(name) = 0
        Next
        row("JimushoID") = context.JimushoID
        row("NaibuID") = context.Komonsaki.NaibuID
        row("KamokuNaibuID") = Uriage
        row("ShiyoKbn") = "1"
        row("KamokuCode") = Uriage
        row("KamokuCodeChar") = CStr(Uriage)
        row("KamokuName") = "予算売上"
        row("HyojiName") = "予算売上"
        row("YosoKbn") = "0"
        row("KariKashiKbn") = "1"
        row("BSPLKbn") = "P"
        row("TotalHyoKbn") = "0"
        row("TotalSeifuKbn") = "0"
        row("ShukeisakiNaibuID") = 0
        kamoku.M_ZaiKanjoKamoku.Rows.Add(row)
        Assert.Equal(1, New ZaiKanjoKamokuDac().InsertInfo(kamoku))
        Try
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   Dim before As Form() = Application.OpenForms.Cast(Of Form)().ToArray()
                                                   FormController.Instance.Open("frmZaiMsNenkanYosanInput", menu, Nothing)
                                                   Application.DoEvents()
                                                   Dim frm As Form = Application.OpenForms.Cast(Of Form)().Single(Function(f) Not before.Contains(f) AndAlso f.Name = "frmZaiMsNenkanYosanInput")
                                                   Dim sheet = DirectCast(frm.Controls.Find("shtYosan", True)(0), JalnorexSheetEx)
                                                   Dim r As Integer = Enumerable.Range(0, sheet.MaxRows).Where(Function(i) sheet(0, i).Text = CStr(Uriage)).DefaultIfEmpty(-1).First()
                                                   If r < 0 Then
                                                       frm.Close()
                                                       Return "the budget sheet doesn't list the account (" & sheet.MaxRows & " rows)"
                                                   End If
                                                   ' Column 3 is the period's first month (YosanColumn.YosanGaku1).
                                                   sheet(3, r).Value = 12345D
                                                   frm.Close()
                                                   Application.DoEvents()
                                               Finally
                                                   menu.Close()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)

            Dim saved = DirectCast(New ZaiYosanDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiYosanData).M_ZaiYosan.Rows.Cast(Of DataRow)().
                Where(Function(r) CInt(r("KamokuNaibuID")) = Uriage AndAlso CStr(r("KiKbn")) = "1").ToArray()
            Assert.Single(saved)
            Assert.Equal(12345D, CDec(saved(0)("YosanGaku1")))
        Finally
            Call New ZaiYosanDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID)
            Call New ZaiKanjoKamokuDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, Uriage)
        End Try
    End Sub

End Class
