' Fetches a ZaiSpUchiwakeTitleGenponSetteiResultData by kamokuTaikeiNaibuID and chohyoNumber and
' writes the same type back with SetData, both through the inherited Invoke.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpUchiwakeTitleGenponSetteiBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' Both keys are Integers, so passing them in swapped order compiles and sends the wrong
    ''' values.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer, ByVal chohyoNumber As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpUchiwakeTitleGenponSetteiResultData
        Return CType(Me.Invoke(userContext, "GetData", kamokuTaikeiNaibuID, chohyoNumber), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpUchiwakeTitleGenponSetteiResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpUchiwakeTitleGenponSetteiResultData)
        Me.Invoke(userContext, "SetData", resultData)
    End Sub
End Class
