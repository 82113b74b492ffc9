' Gateway that fetches and saves one DC type through the inherited Invoke. SetData expects the
' type that GetData returns.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsHojoKamokuInputResultData

''' <summary>
''' ZaiMsHojoKamokuInputBusinessLogicGWクラス
''' </summary>
Public Class ZaiMsHojoKamokuInputBusinessLogicGW

    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As FC) As DC
        Return CType(Me.Invoke(userContext, "GetData"), DC)

    End Function

    Public Sub SetData(ByVal userContext As FC, ByVal resultData As DC)
        ' No reply is read here, so the caller learns of a failure only if Invoke throws.
        Me.Invoke(userContext, "SetData", resultData)

    End Sub

End Class
