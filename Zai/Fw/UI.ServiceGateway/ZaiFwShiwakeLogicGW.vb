' Provides four calls, each forwarding the user context and its arguments by position to an
' operation named like the method. The two count methods send the same ZaiFwTsukisuExpansionData
' and return arrays of ZaiShiwakeMaisuData.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwShiwakeLogicGW
    Inherits ServiceGatewayBase

    '貸借の件数を取得する
    Public Function GetShiwakeMaisuCount(ByVal userContext As Framework.Data.UserContextData, _
                                         ByVal TsukisuData As ZaiFwTsukisuExpansionData) As ZaiShiwakeMaisuData()

        Return Me.Invoke(userContext, "GetShiwakeMaisuCount", TsukisuData)
    End Function

    Public Function GetShiwakeMaisuCount2(ByVal userContext As Framework.Data.UserContextData, _
                                         ByVal TsukisuData As ZaiFwTsukisuExpansionData) As ZaiShiwakeMaisuData()

        ' This has the same signature as GetShiwakeMaisuCount, and only the operation name string
        ' differs, so that string alone decides which operation runs.
        Return Me.Invoke(userContext, "GetShiwakeMaisuCount2", TsukisuData)
    End Function

    Public Function GetZaiShiwakeDenpyoTemp(ByVal UserContext As Framework.Data.UserContextData) As ZaiShiwakeDenpyoTempData
        Return Me.Invoke(UserContext, "GetZaiShiwakeDenpyoTemp")
    End Function

    '仕訳金額のゼロチェック
    Public Function IsShiwakeZeroKingaku(ByVal userContext As Framework.Data.UserContextData, ByVal kiKbn As ZaiFwConst.KiKbn, ByVal fromTsukisu As Integer, ByVal toTsukisu As Integer) As Boolean
        ' kiKbn, fromTsukisu and toTsukisu are sent in that order, and DirectCast needs the
        ' returned value to be a Boolean.
        Return DirectCast(Me.Invoke(userContext, "IsShiwakeZeroKingaku", kiKbn, fromTsukisu, toTsukisu), Boolean)
    End Function
End Class
