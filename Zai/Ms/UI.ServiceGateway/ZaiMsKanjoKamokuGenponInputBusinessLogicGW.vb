' Gateway that fetches and saves one DC type for a given integer ID through the inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsKanjoKamokuGenponInputResultData

''' <summary>
''' ZaiMsKanjoKamokuGenponInputBusinessLogicGWクラス
''' </summary>
Public Class ZaiMsKanjoKamokuGenponInputBusinessLogicGW

    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As FC, ByVal kamokuTaikeiNaibuID As Integer) As DC
        ' The ID is the only argument after the operation name, and the reply is cast to DC.
        Return CType(Me.Invoke(userContext, "GetData", kamokuTaikeiNaibuID), DC)

    End Function

    Public Sub SetData(ByVal userContext As FC, ByVal resultData As DC, ByVal kamokuTaikeiNaibuID As Integer)
        ' The ID follows the data here, so the argument order differs from GetData. Pass the same
        ' ID used to fetch the data, or the save will target another ID.
        Me.Invoke(userContext, "SetData", resultData, kamokuTaikeiNaibuID)

    End Sub

End Class
