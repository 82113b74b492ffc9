' Gateway that reads and writes the Fw-namespace DC data through the inherited Invoke. GetData
' fetches the object, and SetData returns it.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Fw.Data.ZaiFintechInfoData

''' <summary>
''' ZaiMsFintechSettingBusinessLogicGWクラス
''' </summary>
Public Class ZaiMsFintechSettingBusinessLogicGW

    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As FC) As DC
        Return CType(Me.Invoke(userContext, "GetData"), DC)

    End Function

    Public Sub SetData(ByVal userContext As FC, ByVal data As DC)
        ' Only data follows the operation name, and any reply is discarded.
        Me.Invoke(userContext, "SetData", data)

    End Sub

End Class
