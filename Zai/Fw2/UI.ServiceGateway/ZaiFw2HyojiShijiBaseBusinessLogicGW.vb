' Pairs a read and a write of ZaiFw2HyojiShijiBaseResultData through the inherited Invoke. A
' caller can fetch the data with GetData, edit it, and hand the same type back to SetData.
Imports System
Imports Jalnorex.Ixvorio.Zai.Fw2.Data
Public Class ZaiFw2HyojiShijiBaseBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase
    Public Overloads Function GetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal isShiwakeBase As Boolean) As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2HyojiShijiBaseResultData
        Return CType(Me.Invoke(userContext, "GetData", New Object() {isShiwakeBase}), Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2HyojiShijiBaseResultData)
    End Function
    Public Overloads Sub SetData(ByVal userContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, ByVal dataResult As Jalnorex.Ixvorio.Zai.Fw2.Data.ZaiFw2HyojiShijiBaseResultData)
        ' Invoke's result is discarded, so SetData reports nothing back.
        Me.Invoke(userContext, "SetData", New Object() {dataResult})
    End Sub
End Class
