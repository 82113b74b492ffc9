''' <summary>
''' Fetches screen data and a creation count through the inherited Invoke.
''' </summary>
Public Class ZaiSpIjyoRestoreShoriBusinessLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As Framework.Data.UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpIjyoRestoreShoriResultData
        Return DirectCast(MyBase.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpIjyoRestoreShoriResultData)
    End Function

    Public Function GetSakuseiCount(ByVal userContext As Framework.Data.UserContextData, ByVal kubun As Integer, ByVal userID() As String) As Integer
        ' kubun and the userID array are passed as given, and CInt maps a Nothing reply to 0.
        Return CInt(MyBase.Invoke(userContext, "GetSakuseiCount", kubun, userID))
    End Function

End Class
