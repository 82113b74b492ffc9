' Reads and writes ZaiSpShosaiSetteiResultData through the inherited Invoke, like
' ZaiSpShosaiGenponSetteiBusinessLogicGW but keyed without kamokuTaikeiNaibuID.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpShosaiSetteiBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' chohyoNumber, hyoKbn and gyoRenban reach Invoke in that order, matching the last three keys
    ''' of ZaiSpShosaiGenponSetteiBusinessLogicGW.GetData.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData, ByVal chohyoNumber As Integer, ByVal hyoKbn As Integer, ByVal gyoRenban As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiSetteiResultData
        Return CType(Me.Invoke(userContext, "GetData", chohyoNumber, hyoKbn, gyoRenban), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiSetteiResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiSetteiResultData)
        Me.Invoke(userContext, "SetData", resultData)
    End Sub
End Class
