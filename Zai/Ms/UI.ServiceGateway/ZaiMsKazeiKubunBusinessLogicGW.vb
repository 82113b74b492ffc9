' Client-side gateway pairing a read and a save. GetData fetches a result object through the
' inherited Invoke, and SetData hands a result object back the same way.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsKazeiKubunBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As ZaiMsKazeiKubunResultData
        Return CType(MyBase.Invoke(userContext, "GetData"), ZaiMsKazeiKubunResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiMsKazeiKubunResultData)
        MyBase.Invoke(userContext, "SetData", resultData)
    End Sub

End Class
