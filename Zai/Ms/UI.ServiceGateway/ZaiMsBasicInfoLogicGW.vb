' Gateway with one call: it forwards the user context and the name BumonTorokuNinzuInyo to the
' inherited Invoke and casts the reply to the imported DC type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.CZaiZenshaNinzuShukeiData


''' <summary>
''' ZaiMsBasicInfoLogicGWクラス
''' </summary>
Public Class ZaiMsBasicInfoLogicGW

    Inherits ServiceGatewayBase

    '全社員人数を抽出
    Public Function BumonTorokuNinzuInyo(ByVal userContext As FC) As DC
        Return CType(Me.Invoke(userContext, "BumonTorokuNinzuInyo"), DC)

    End Function

End Class
