' Gateway with one fetch: it passes the user context and the name GetData to the inherited Invoke
' and casts the reply to DC.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsHojoIkkatsuInputResultData

''' <summary>
''' ZaiMsHojoIkkatsuInputBusinessLogicGWクラス
''' </summary>
Public Class ZaiMsHojoIkkatsuInputBusinessLogicGW

    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As FC) As DC
        Return CType(Me.Invoke(userContext, "GetData"), DC)

    End Function

End Class
