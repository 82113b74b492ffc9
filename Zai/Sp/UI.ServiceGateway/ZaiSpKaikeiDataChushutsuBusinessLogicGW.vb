' Fetches initialization data and extraction results through the inherited Invoke.
' System.Collections is imported for the ArrayList parameter of GetResultData.
Imports System.Collections

Public Class ZaiSpKaikeiDataChushutsuBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' Me.Invoke resolves to the base gateway's Invoke, since this class declares no Invoke of its
    ''' own.
    ''' </summary>
    Public Function GetInitializeData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataChushutsuInitData
        Return DirectCast(Me.Invoke(userContext, "GetInitializeData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataChushutsuInitData)
    End Function

    ''' <summary>
    ''' outputType, targetMonth and selectList go in that order; the ArrayList is untyped, so its
    ''' element types are not checked here.
    ''' </summary>
    Public Function GetResultData(ByVal userContext As Framework.Data.UserContextData, ByVal outputType As Integer, ByVal targetMonth As Integer, ByVal selectList As ArrayList) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataChushutsuResultData
        Return DirectCast(Me.Invoke(userContext, "GetResultData", outputType, targetMonth, selectList), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataChushutsuResultData)
    End Function

End Class
