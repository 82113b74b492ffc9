''' <summary>
''' Reads history records through the inherited Invoke. Both history queries take the same
''' ZaiSpDenshiChoboInputData type, so one filled input object can serve either call.
''' SelectSousaUserList needs no input and returns a plain DataSet.
''' </summary>
Public Class ZaiSpDenshiChoboLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' The reply is cast to CZaiSpHistoryMasterData and is Nothing if Invoke returns Nothing.
    ''' </summary>
    Public Function GetHistoryMaster(ByVal userContext As Framework.Data.UserContextData, ByVal denshiChoboInputData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpDenshiChoboInputData) As Jalnorex.Ixvorio.Zai.Sp.Data.CZaiSpHistoryMasterData
        Return DirectCast(MyBase.Invoke(userContext, "GetHistoryMaster", denshiChoboInputData), Jalnorex.Ixvorio.Zai.Sp.Data.CZaiSpHistoryMasterData)
    End Function

    ''' <summary>
    ''' Same input as GetHistoryMaster, but the reply is cast to CZaiSpHistoryDenpyoData.
    ''' </summary>
    Public Function GetHistoryDenpyo(ByVal userContext As Framework.Data.UserContextData, ByVal denshiChoboInputData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpDenshiChoboInputData) As Jalnorex.Ixvorio.Zai.Sp.Data.CZaiSpHistoryDenpyoData
        Return DirectCast(MyBase.Invoke(userContext, "GetHistoryDenpyo", denshiChoboInputData), Jalnorex.Ixvorio.Zai.Sp.Data.CZaiSpHistoryDenpyoData)
    End Function

    ''' <summary>
    ''' Unlike the other two calls, this reply is an untyped DataSet, so callers must reach its
    ''' tables and columns by name.
    ''' </summary>
    Public Function SelectSousaUserList(ByVal userContext As Framework.Data.UserContextData) As DataSet
        Return DirectCast(MyBase.Invoke(userContext, "SelectSousaUserList"), DataSet)
    End Function

End Class
