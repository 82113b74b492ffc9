' Has a single call, GetData, which sends only the user context with an empty argument array
' through the inherited Invoke and casts the reply to ZaiSwShiwakeOverlapCheckShijiResultData.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Public Class ZaiSwShiwakeOverlapCheckShijiBusinessLogicGW
    Inherits ServiceGatewayBase
    '***************************************************************************************************
    ' 機能      ：「GetData」を呼び出す
    ' 戻り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwShiwakeOverlapCheckShijiResultData
        ' Other gateway classes here pass the same "GetData" literal and differ only in the
        ' declared return type. CType throws InvalidCastException if the reply is of another type.
        Return CType(Invoke(userContext, "GetData", New Object() {}), ZaiSwShiwakeOverlapCheckShijiResultData)
    End Function
End Class
