' Gateway that pairs a read and a write of the same DC type through the inherited Invoke. GetData
' returns the object, and SetData sends one back.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsBumonJigyoKbnInputResultData

''' <summary>
''' ZaiMsBumonJigyoKbnInputBusinessLogicGWクラス
''' </summary>
Public Class ZaiMsBumonJigyoKbnInputBusinessLogicGW

    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As FC) As DC
        Return CType(Me.Invoke(userContext, "GetData"), DC)

    End Function

    Public Sub SetData(ByVal userContext As FC, ByVal dataResult As DC)
        ' Any value Invoke returns is discarded, so the save gives the caller no result.
        Me.Invoke(userContext, "SetData", dataResult)

    End Sub

End Class
