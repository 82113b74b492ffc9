' Forwards reads and writes of the result data through the inherited Invoke, naming each operation
' by a string and passing the user context with it.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsTekiyoInputBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsTekiyoInputResultData
        ' CType throws InvalidCastException if Invoke returns an object of another type.
        Return CType(MyBase.Invoke(userContext, "GetData"), ZaiMsTekiyoInputResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsTekiyoInputResultData)
        ' resultData is passed through unchecked; any return value is dropped.
        MyBase.Invoke(userContext, "SetData", resultData)
    End Sub
 
End Class
