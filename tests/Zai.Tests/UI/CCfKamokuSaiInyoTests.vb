Imports System.Reflection
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports Jalnorex.Ixvorio.Zai.Fw.UI

''' <summary>
''' The cash-flow account re-import (048 frmZaiCfKamokuSaiInyo, menu mnuCfKamokuSaiInyo): F10, its
''' question answered Yes, replaces the client's cash-flow accounts with the master accounts of the
''' client's account system. The test writes one master account (key 9391) for the seeded system and
''' puts the client's accounts and basic information back at the end.
''' </summary>
<Collection("Database")>
Public Class CCfKamokuSaiInyoTests

    Private ReadOnly ui As MenuJobTests.MenuThread = UiThread.Common

    <Fact>
    Public Sub F10ReplacesTheAccountsWithTheMasterAccounts()
        Dim context = Program.CreateMenu().UserContext
        Dim before = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context)
        Dim basic = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData).M_ZaiBasicInfo(0)
        Dim taikei As String = CStr(basic("KamokuTaikeiID"))
        Dim kept As Object() = {basic("CFKamokuTaikeiID"), basic("CFKamokuTaikeiSubID"), basic("JikkouKbn")}
        Using con = Connection.Create("Pap05DB")
            con.Open()
            Using cmd As New SqlClient.SqlCommand("INSERT INTO M_ZaiCFKamokuGenpon (JimushoID, KamokuTaikeiID, CFKamokuNaibuID, DisplayOrder, CFKamokuCode, CFKamokuName, MidashiMeisaiKbn) " &
                                                  "VALUES (@JimushoID, @KamokuTaikeiID, 9391, 1, N'9391', N'再引用テスト', N'2')", con)
                cmd.Parameters.AddWithValue("@JimushoID", context.JimushoID)
                cmd.Parameters.AddWithValue("@KamokuTaikeiID", taikei)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Try
            Dim answer As New CYesToBoxes()
            Dim failure As String = ui.Run(Function()
                                               Dim menu As frmZaiFwMenu = Program.CreateMenu()
                                               menu.Show()
                                               Application.DoEvents()
                                               Try
                                                   ' The shared thread's watch answers No to a box it reaches first (the screen then closes
                                                   ' itself, nothing done); the job is pressed again until the question got its Yes.
                                                   Application.AddMessageFilter(answer)
                                                   For attempt As Integer = 1 To 3
                                                       menu.ButtonClick(New ZaiFwMenuButton() With {.MenuID = "mnuCfKamokuSaiInyo"}, EventArgs.Empty)
                                                       Application.DoEvents()
                                                       Dim frm As Form = Application.OpenForms.Cast(Of Form)().SingleOrDefault(Function(f) f.Name = "frmZaiCfKamokuSaiInyo" AndAlso f.Visible)
                                                       If frm Is Nothing Then Return "the menu opened no screen"
                                                       frm.GetType().GetMethod("uclBaseFunction_F10KeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
                                                       Application.DoEvents()
                                                       If Not frm.IsDisposed Then frm.Close()
                                                       Application.DoEvents()
                                                       If answer.Asked.Any() Then Exit For
                                                   Next
                                               Finally
                                                   Application.RemoveMessageFilter(answer)
                                                   ui.CloseMenu()
                                                   menu.Close()
                                                   If Not menu.IsDisposed Then menu.ReleaseExclusion() : menu.Dispose()
                                                   Application.DoEvents()
                                               End Try
                                               Return Nothing
                                           End Function, TimeSpan.FromSeconds(90))
            Assert.True(failure Is Nothing, failure)
            Assert.True(answer.Asked.Any(), "F10 asked nothing")

            Dim after = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context).M_ZaiCFKamoku
            Assert.Equal("再引用テスト", after.Single().CFKamokuName)
            Assert.Equal(9391, after.Single().CFKamokuNaibuID)
        Finally
            Call New ZaiCFKamokuGenponDac().DeleteInfo(context.JimushoID, CInt(taikei), 9391)
            Dim now = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context)
            For Each r As DataRow In now.M_ZaiCFKamoku.Rows.Cast(Of DataRow)().ToArray()
                r.Delete()
            Next
            For Each old As DataRow In before.M_ZaiCFKamoku.Rows
                Dim r As DataRow = now.M_ZaiCFKamoku.NewRow()
                For Each c As DataColumn In now.M_ZaiCFKamoku.Columns
                    If Not c.ReadOnly AndAlso c.ColumnName <> "RowVersion" Then r(c.ColumnName) = old(c.ColumnName)
                Next
                now.M_ZaiCFKamoku.Rows.Add(r)
            Next
            Call New ZaiCfKamokuInputLogicGW().SetCfKamokuData(context, now)
            Dim info = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData)
            info.M_ZaiBasicInfo(0)("CFKamokuTaikeiID") = kept(0)
            info.M_ZaiBasicInfo(0)("CFKamokuTaikeiSubID") = kept(1)
            info.M_ZaiBasicInfo(0)("JikkouKbn") = kept(2)
            Call New ZaiBasicInfoDac().UpdateInfo(info)
        End Try
    End Sub

End Class
