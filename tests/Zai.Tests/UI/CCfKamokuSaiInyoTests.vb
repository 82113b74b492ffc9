' Checks that F10 on the re-import screen, with cash flow switched on, copies the master accounts
' into the client's accounts. It inserts one master row for the client's account system and runs
' the screen through BMenuJob. It then asserts that the confirmation was shown and that the new
' account appears. In Finally it deletes the master row, rewrites the client's accounts from the
' snapshot taken first, and restores three basic-information fields.
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Zai.Cf.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' The cash-flow account re-import (048 frmZaiCfKamokuSaiInyo, menu mnuCfKamokuSaiInyo): F10, its
''' question answered Yes, replaces the client's cash-flow accounts with the master accounts of the
''' client's account system. The test writes one master account (key 9391) for the seeded system and
''' puts the client's accounts and basic information back at the end.
''' </summary>
<Collection("Database")>
Public Class CCfKamokuSaiInyoTests

    <Fact>
    Public Sub F10ReplacesTheAccountsWithTheMasterAccounts()
        Dim context = Program.CreateMenu().UserContext
        Dim before = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context)
        Dim basic = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData).M_ZaiBasicInfo(0)
        Dim taikei As String = CStr(basic("KamokuTaikeiID"))
        ' Snapshot of these three fields, so the Finally block can write them back into the basic
        ' information.
        Dim kept As Object() = {basic("CFKamokuTaikeiID"), basic("CFKamokuTaikeiSubID"), basic("JikkouKbn")}
        ' The insert runs before the Try, so if it fails, no cleanup runs.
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
            Dim job As New BMenuJob(Function(f) False)
            CCfCashFlowOn.Run("1", Sub() job.Run("mnuCfKamokuSaiInyo", Sub(frm) BMenuJob.Press(frm, 10)))
            Assert.Empty(job.Errors)
            ' Finding the question's text in job.Messages shows that F10 reached its confirmation
            ' step.
            Assert.True(job.Messages.Any(Function(m) m.Contains("キャッシュ・フロー科目情報を更新します。")), "F10 asked nothing: " & String.Join(" | ", job.Messages))

            Dim after = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context).M_ZaiCFKamoku
            ' Finding key 9391 under the master's name shows the master row was copied into the
            ' client's accounts.
            Assert.Equal("再引用テスト", after.Single(Function(r) r.CFKamokuNaibuID = 9391).CFKamokuName)
        Finally
            ' The system ID is read as a string but passed here as an integer, so a non-numeric ID
            ' would throw at this point.
            Call New ZaiCFKamokuGenponDac().DeleteInfo(context.JimushoID, CInt(taikei), 9391)
            Dim now = New ZaiCfKamokuInputLogicGW().GetCFKamoku(context)
            ' ToArray copies the rows first, so deleting them does not change the collection being
            ' looped over.
            For Each r As DataRow In now.M_ZaiCFKamoku.Rows.Cast(Of DataRow)().ToArray()
                r.Delete()
            Next
            For Each old As DataRow In before.M_ZaiCFKamoku.Rows
                ' Each snapshot row is rebuilt as a new row, leaving read-only columns and
                ' RowVersion unset.
                Dim r As DataRow = now.M_ZaiCFKamoku.NewRow()
                For Each c As DataColumn In now.M_ZaiCFKamoku.Columns
                    If Not c.ReadOnly AndAlso c.ColumnName <> "RowVersion" Then r(c.ColumnName) = old(c.ColumnName)
                Next
                now.M_ZaiCFKamoku.Rows.Add(r)
            Next
            ' One save sends both the deletions and the re-added rows.
            Call New ZaiCfKamokuInputLogicGW().SetCfKamokuData(context, now)
            ' Re-read after the run, so only the three kept fields are reverted.
            Dim info = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData)
            info.M_ZaiBasicInfo(0)("CFKamokuTaikeiID") = kept(0)
            info.M_ZaiBasicInfo(0)("CFKamokuTaikeiSubID") = kept(1)
            info.M_ZaiBasicInfo(0)("JikkouKbn") = kept(2)
            Call New ZaiBasicInfoDac().UpdateInfo(info)
        End Try
    End Sub

End Class
