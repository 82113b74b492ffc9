Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Ms.Data
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Bm.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiBmHaifugakuOutputCreateLogic (Zai.Bm.BusinessLogic). No Bm service-gateway part ships with the code, so
    ''' the gateway the screens create stands here, in its namespace.
    ''' </summary>
    Public Class ZaiBmHaifugakuOutputCreateLogicGW
        Inherits ServiceGatewayBase

        Public Function CreateReportData(ByVal userContext As UserContextData, ByVal kiKbn As Integer, ByVal tsukisuFrom As Integer, ByVal tsukisuTo As Integer, ByVal kessanShiwake As Integer, ByVal shutsuKingaku As Integer, ByVal tanni As Integer, ByVal fromBumonCode As String, ByVal toBumonCode As String) As ZaiBmHaifugakuOutputResultData

            Dim args As Object() = New Object() {kiKbn, tsukisuFrom, tsukisuTo, kessanShiwake, shutsuKingaku, tanni, fromBumonCode, toBumonCode}
            Dim result As Object = Me.Invoke(userContext, "CreateReportData", args)
            Return CType(result, ZaiBmHaifugakuOutputResultData)

        End Function

    End Class

End Namespace
