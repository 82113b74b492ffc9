' Gateway for one DC type: a fetch, a flagged save and a create, each forwarded to the inherited
' Invoke under its own operation name.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsFukaJohoSetteiResultData

''' <summary>
''' ZaiMsFukaJohoSetteiBusinessLogicGWクラス
''' </summary>
Public Class ZaiMsFukaJohoSetteiBusinessLogicGW

    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As FC) As DC
        Return CType(Me.Invoke(userContext, "GetData"), DC)

    End Function


    Public Sub SetData(ByVal userContext As FC, ByVal resultData As DC, ByVal updateBasicInfo As Boolean, ByVal updateFukaInfo As Boolean)
        ' The flags go to Invoke in the order updateBasicInfo, then updateFukaInfo. Swapping them
        ' here would swap what Invoke receives, and no flag combination is rejected on this side.
        Me.Invoke(userContext, "SetData", resultData, updateBasicInfo, updateFukaInfo)
    End Sub

    ''' <summary>
    ''' CreateData
    ''' </summary>
    Public Sub CreateData(ByVal userContext As FC, ByVal resultData As DC)

        ' This call sends the same DC type as SetData but without flags, and it drops any reply.
        Me.Invoke(userContext, "CreateData", resultData)

    End Sub

End Class
