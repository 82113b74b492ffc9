' Pairs a read and a write of ZaiSwTekiyoInputResultData through the inherited Invoke. GetData
' returns an instance, and SetData sends one back as the only argument, with no state kept in
' between.
Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Public Class ZaiSwTekiyoInputBusinessLogicGW
    Inherits ServiceGatewayBase

    '***************************************************************************************************
    ' 機能      ：「GetData」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwTekiyoInputResultData
        ' A Nothing reply gives Nothing, and a reply of another type throws InvalidCastException.
        Return CType(Invoke(userContext, "GetData", New Object() {}), ZaiSwTekiyoInputResultData)

    End Function

    '***************************************************************************************************
    ' 機能      ：「SetData」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Sub SetData(ByVal userContext As UserContextData, _
                                      ByVal dataResult As ZaiSwTekiyoInputResultData)
        ' dataResult is the sole array element. Since this is a Sub, any reply from Invoke is
        ' dropped.
        Invoke(userContext, "SetData", New Object() {dataResult})
    End Sub

End Class
