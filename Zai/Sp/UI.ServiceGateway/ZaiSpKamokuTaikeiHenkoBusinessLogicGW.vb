''' <summary>
''' Read-only queries for KamokuTaikeiHenko: initial data, a count for one kamokuTaikeiNaibuID, and
''' two string-valued checks, each sent through the inherited Invoke. The change itself goes through
''' the separate ZaiSpKamokuTaikeiHenkoLogicGW.
''' </summary>
Public Class ZaiSpKamokuTaikeiHenkoBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetInitializeData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKamokuTaikeiHenkoData
        Return DirectCast(Me.Invoke(userContext, "GetInitializeData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKamokuTaikeiHenkoData)
    End Function

    Public Function GetKamokuCount(ByVal userContext As Framework.Data.UserContextData, ByVal kamokuTaikeiNaibuID As Integer) As Integer
        ' CInt reads a Nothing reply as 0.
        Return CInt(Me.Invoke(userContext, "GetKamokuCount", kamokuTaikeiNaibuID))
    End Function

    Public Function CheckKamokuShiyoUmu(ByVal userContext As Framework.Data.UserContextData) As String
        ' Both check calls take no arguments, and CStr leaves the result Nothing if Invoke returns
        ' Nothing.
        Return CStr(Me.Invoke(userContext, "CheckKamokuShiyoUmu"))
    End Function

    Public Function CheckBunsanNyuryoku(ByVal userContext As Framework.Data.UserContextData) As String
        Return CStr(Me.Invoke(userContext, "CheckBunsanNyuryoku"))
    End Function

End Class
