Imports GrapeCity.Win.ElTabelle
Imports Jalnorex.Ixvorio.Framework.UI
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' The department business kind input (003 frmZaiMsBumonJigyoKbnInput, menu mnuMsBumonJigyoKbnInput):
''' the kind chosen on a department's line is saved as the department's JigyoKbn when the screen closes.
''' The test writes the department (key 9396) through the program's DAC and removes it at the end.
''' </summary>
<Collection("Database")>
Public Class CMsBumonJigyoKbnInputTests

    ''' <summary>
    ''' The menu offers the job only to a client taxed by business kind per department (089 frmZaiFwMenu.4.vb:428-441:
    ''' the client's JigyobunruiKbn, the basic information's JigyobunruiHohoKbn "1" and department management on); the
    ''' seeded client has none of them. Runs the body with them on and puts them back.
    ''' </summary>
    Private Shared Sub WithBusinessKindsByDepartment(ByVal body As Action)
        ClientSettings.Run({New Object() {"M_CmmKomonsakiInfo", "JigyobunruiKbn", True},
                            New Object() {"M_ZaiBasicInfo", "JigyobunruiHohoKbn", "1"},
                            New Object() {"M_ZaiBasicInfo", "BumonKanriShiyoKbn", True}}, body)
    End Sub

    <Fact>
    Public Sub ClosingSavesTheChosenKind()
        Dim context = Program.CreateMenu().UserContext
        Dim bumon As New CmmZaiKomonsakiBumonInfoData()
        Dim row = bumon.M_CmmZaiKomonsakiBumonInfo.NewM_CmmZaiKomonsakiBumonInfoRow()
        row("JimushoID") = context.JimushoID
        row("NaibuID") = context.Komonsaki.NaibuID
        row("BumonNaibuID") = 9396
        row("BumonLevel") = "0"
        row("KyotsuhiBumon") = "0"
        row("HaifuGakuKbn") = "0"
        row("JigyoKbn") = "0"
        row("BumonCode") = "9396"
        row("BumonName") = "事業区分テスト"
        row("Furigana") = ""
        bumon.M_CmmZaiKomonsakiBumonInfo.AddM_CmmZaiKomonsakiBumonInfoRow(row)
        Assert.Equal(1, New CmmZaiKomonsakiBumonInfoDac().InsertInfo(bumon))
        Try
            Dim listed As Boolean = False
            Dim shown As Integer = 0
            Dim job As New BMenuJob(Function(f) False)
            WithBusinessKindsByDepartment(Sub() job.Run("mnuMsBumonJigyoKbnInput", Sub(frm)
                                                                                               Dim list = DirectCast(frm.Controls.Find("dgdCmmKomonsakiBumonInfo", True)(0), JalnorexMultiRowSheetEx)
                                                                                               shown = list.MaxMRows
                                                                                               Dim r As Integer = Enumerable.Range(0, list.MaxMRows).Where(Function(i) Convert.ToString(list.GetDBValue(New MPosition(i, 0, 0))) = "9396").DefaultIfEmpty(-1).First()
                                                                                               If r < 0 Then Return
                                                                                               listed = True
                                                                                               ' Column 3 is the business kind (ColumnJigyoKbnIndex); kind 2 is chosen.
                                                                                               list.SetDBValue(New MPosition(r, 3, 0), "2", False, False, "")
                                                                                               frm.Close()
                                                                                               Application.DoEvents()
                                                                                           End Sub))
            Assert.True(job.Errors.Count = 0, String.Join(Environment.NewLine, job.Errors))
            Assert.True(listed, "the list doesn't show the department (" & shown & " rows)")

            Dim saved = DirectCast(New CmmZaiKomonsakiBumonInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID, 9396), CmmZaiKomonsakiBumonInfoData).M_CmmZaiKomonsakiBumonInfo
            Assert.Equal("2", CStr(saved(0)("JigyoKbn")))
        Finally
            Call New CmmZaiKomonsakiBumonInfoDac().DeleteInfo(context.JimushoID, context.Komonsaki.NaibuID, 9396)
        End Try
    End Sub

End Class
