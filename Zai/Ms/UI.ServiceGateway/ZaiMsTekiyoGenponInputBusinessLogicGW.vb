' A read/save pair. GetData forwards kamokuTaikeiNaibuID to the inherited Invoke, and SetData
' forwards a result object, ignoring Invoke's return.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsTekiyoGenponInputBusinessLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' The ID is the only value sent besides the user context and the operation name.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer) As ZaiMsTekiyoGenponInputResultData
        Return CType(MyBase.Invoke(userContext, "GetData", kamokuTaikeiNaibuID), ZaiMsTekiyoGenponInputResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsTekiyoGenponInputResultData)
        MyBase.Invoke(userContext, "SetData", resultData)
    End Sub
 
End Class
