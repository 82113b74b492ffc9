''' <summary>
''' Reads and writes per-report setting data through the inherited Invoke, with the type GetData
''' returns being the same type SetData sends back.
''' </summary>
Public Class ZaiSpChohyobetsuSetteiBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' Only chohyoNumber is sent; the cast fails if the reply is of a different type.
    ''' </summary>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData, ByVal chohyoNumber As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetData", chohyoNumber), _
                          Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiResultData)
    End Function

    ''' <summary>
    ''' The reply from Invoke is ignored.
    ''' </summary>
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiResultData)
        MyBase.Invoke(userContext, "SetData", resultData)
    End Sub

End Class
