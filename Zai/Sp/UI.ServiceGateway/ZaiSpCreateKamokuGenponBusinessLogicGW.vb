''' <summary>
''' Four calls, each sent through the inherited Invoke under its own operation name and each cast to
''' ZaiSpCreateKamokuGenponResultData. The shown code enforces no order between them. Each reply is
''' converted on its own, so a read call can be made again without affecting an earlier result.
''' </summary>
Public Class ZaiSpCreateKamokuGenponBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' The string komonsakiNo and the integer naibuID are passed in that order.
    ''' </summary>
    Public Function GetInyoMotoData(ByVal userContext As Framework.Data.UserContextData, ByVal komonsakiNo As String, ByVal naibuID As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetInyoMotoData", komonsakiNo, naibuID), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData)
    End Function

    ''' <summary>
    ''' Takes the display number kamokutaikeiDispNo, not an internal ID.
    ''' </summary>
    Public Function GetInyoSakiData(ByVal userContext As Framework.Data.UserContextData, ByVal kamokutaikeiDispNo As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetInyoSakiData", kamokutaikeiDispNo), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData)
    End Function

    ''' <summary>
    ''' Only the user context is sent; the operation string keeps the lower-case k of the method
    ''' name.
    ''' </summary>
    Public Function GetkamokuCheckData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetkamokuCheckData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData)
    End Function

    ''' <summary>
    ''' komonsakiNaibuID and kamokuTaikeiName are passed, and the reply is cast to the same result
    ''' type the three read calls return.
    ''' </summary>
    Public Function CreateKamokuTaikeiGenpon(ByVal userContext As Framework.Data.UserContextData, ByVal komonsakiNaibuID As Integer, ByVal kamokuTaikeiName As String) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData
        Return DirectCast(MyBase.Invoke(userContext, "CreateKamokuTaikeiGenpon", komonsakiNaibuID, kamokuTaikeiName), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpCreateKamokuGenponResultData)
    End Function

End Class
