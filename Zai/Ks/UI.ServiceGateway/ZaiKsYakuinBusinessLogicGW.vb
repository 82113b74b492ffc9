' Provides three lookups that each return a DataSet and take only the user context, which they
' pass with their own method name to the inherited Invoke. The class holds no fields, so the calls
' can go in any order.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ZaiKsYakuinBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As DataSet
        Return Me.Invoke(userContext, "GetData")
    End Function

    Public Function GetData_KomonsakiInfo(ByVal userContext As Framework.Data.UserContextData) As DataSet
        Return Me.Invoke(userContext, "GetData_KomonsakiInfo")
    End Function

    Public Function GetData_YakuinInfo(ByVal userContext As Framework.Data.UserContextData) As DataSet
        Return Me.Invoke(userContext, "GetData_YakuinInfo")
    End Function

End Class
