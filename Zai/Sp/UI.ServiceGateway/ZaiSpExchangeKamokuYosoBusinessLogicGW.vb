''' <summary>
''' Round-trips one result object: GetData fetches a ZaiSpExchangeKamokuYosoResultData through the
''' inherited Invoke, and SetData sends an object of that same type back.
''' </summary>
Public Class ZaiSpExchangeKamokuYosoBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpExchangeKamokuYosoResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpExchangeKamokuYosoResultData)
    End Function

    ''' <summary>
    ''' Any reply from Invoke is dropped.
    ''' </summary>
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, ByVal dataResult As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpExchangeKamokuYosoResultData)
        MyBase.Invoke(userContext, "SetData", dataResult)
    End Sub

End Class
