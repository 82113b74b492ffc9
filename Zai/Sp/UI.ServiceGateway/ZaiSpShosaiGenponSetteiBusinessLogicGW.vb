' Fetches a ZaiSpShosaiGenponSetteiResultData by four Integer keys and saves it back through the
' inherited Invoke, each call named by a string literal.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpShosaiGenponSetteiBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' The keys reach Invoke in the order kamokuTaikeiNaibuID, chohyoNumber, hyoKbn, gyoRenban;
    ''' because all four are Integers, swapping two of them compiles but passes the wrong values.
    ''' </summary>
    Public Function GetData(ByVal userContext As UserContextData, ByVal kamokuTaikeiNaibuID As Integer, ByVal chohyoNumber As Integer, ByVal hyoKbn As Integer, ByVal gyoRenban As Integer) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiGenponSetteiResultData
        Return CType(Me.Invoke(userContext, "GetData", kamokuTaikeiNaibuID, chohyoNumber, hyoKbn, gyoRenban), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiGenponSetteiResultData)
    End Function

    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpShosaiGenponSetteiResultData)
        Me.Invoke(userContext, "SetData", resultData)
    End Sub
End Class
