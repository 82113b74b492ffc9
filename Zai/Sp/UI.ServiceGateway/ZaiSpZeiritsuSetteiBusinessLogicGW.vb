' Reads a ZaiSpZeiritsuSetteiResultData and writes data back through two calls on the inherited
' Invoke; the two writes take different types.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpZeiritsuSetteiBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetZeiritsuSettei(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpZeiritsuSetteiResultData
        Return CType(Me.Invoke(userContext, "GetZeiritsuSettei"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpZeiritsuSetteiResultData)
    End Function
    Public Sub DeleteInsertZeiritsuSettei(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpZeiritsuSetteiResultData)
        Me.Invoke(userContext, "DeleteInsertZeiritsuSettei", resultData)
    End Sub

    ''' <summary>
    ''' Unlike DeleteInsertZeiritsuSettei, this takes a ZaiZeiritsuCustomInfoData from the
    ''' Zai.Fw.Data namespace, not the result object that GetZeiritsuSettei returns.
    ''' </summary>
    Public Sub DeleteInsertZeiritsuCustomInfo(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Fw.Data.ZaiZeiritsuCustomInfoData)
        Me.Invoke(userContext, "DeleteInsertZeiritsuCustomInfo", resultData)
    End Sub
End Class
