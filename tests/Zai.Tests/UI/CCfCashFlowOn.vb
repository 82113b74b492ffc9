Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' The menu offers the cash-flow jobs only to a client that uses cash flow (M_ZaiBasicInfo.CFShiyoKbn, page button
''' btnMenu8, 089 frmZaiFwMenu.4.vb:126) and, but for the period setting, has a calculation period kind
''' (KeisanKikankbn, frmZaiFwMenu.5.vb:376-510); the seeded client has neither, as a user would switch them.
''' Runs the body with cash flow on and the given kind (Nothing: left as it is), then puts both back.
''' </summary>
Friend Module CCfCashFlowOn

    Friend Sub Run(ByVal kind As String, ByVal body As Action)
        Dim context = Program.CreateMenu().UserContext
        Dim info = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData)
        Dim kept As Object() = {info.M_ZaiBasicInfo(0)("CFShiyoKbn"), info.M_ZaiBasicInfo(0)("KeisanKikankbn")}
        info.M_ZaiBasicInfo(0)("CFShiyoKbn") = True
        If kind IsNot Nothing Then info.M_ZaiBasicInfo(0)("KeisanKikankbn") = kind
        Call New ZaiBasicInfoDac().UpdateInfo(info)
        Try
            body()
        Finally
            info = DirectCast(New ZaiBasicInfoDac().SelectInfo(context.JimushoID, context.Komonsaki.NaibuID), ZaiBasicInfoData)
            info.M_ZaiBasicInfo(0)("CFShiyoKbn") = kept(0)
            info.M_ZaiBasicInfo(0)("KeisanKikankbn") = kept(1)
            Call New ZaiBasicInfoDac().UpdateInfo(info)
        End Try
    End Sub

End Module
