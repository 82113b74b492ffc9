' Reads and writes ZaiSpShiwakeKakuteiTsukiResultData through the inherited Invoke, with the same
' type coming out of GetData and going back into SetData. GetShiwakeDenpyoTemp takes two Date
' arrays and returns an Integer array.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpShiwakeKakuteiTsukiBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function GetData(ByVal userContext As UserContextData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeKakuteiTsukiResultData
        Return CType(Me.Invoke(userContext, "GetData"), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeKakuteiTsukiResultData)
    End Function

    ''' <summary>
    ''' A Nothing reply gives a Nothing array, not an empty one, so callers need to test for Nothing
    ''' before reading Length.
    ''' </summary>
    Public Function GetShiwakeDenpyoTemp(ByVal userContext As UserContextData, ByVal kikanFrom() As Date, ByVal kikanTo() As Date) As Integer()
        Return CType(Me.Invoke(userContext, "GetShiwakeDenpyoTemp", kikanFrom, kikanTo), Integer())
    End Function

    ''' <summary>
    ''' 確定月の更新を行う
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShiwakeKakuteiTsukiResultData)
        Me.Invoke(userContext, "SetData", resultData)
    End Sub
End Class
