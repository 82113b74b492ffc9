''' <summary>
''' Forwards the read and write calls for per-report original settings to the inherited Invoke,
''' naming each operation by string and passing the arguments in parameter order.
''' </summary>
Public Class ZaiSpChohyobetsuGenponSetteiBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' kamokuTaikeiNaibuID goes before chohyoNumber; DirectCast gives Nothing when Invoke returns
    ''' Nothing and throws InvalidCastException for any other type.
    ''' </summary>
    Public Function GetData(ByVal userContext As Framework.Data.UserContextData, ByVal kamokuTaikeiNaibuID As Integer, ByVal chohyoNumber As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuGenponSetteiResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetData", kamokuTaikeiNaibuID, _
                                        chohyoNumber), _
                          Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuGenponSetteiResultData)
    End Function

    ''' <summary>
    ''' Any value Invoke gives back is discarded.
    ''' </summary>
    Public Sub SetData(ByVal userContext As Framework.Data.UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuGenponSetteiResultData)
        MyBase.Invoke(userContext, "SetData", resultData)
    End Sub

End Class
