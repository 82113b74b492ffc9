' Pairs a read and a write of ZaiSwZaimu2InputSetteiResultData through the inherited Invoke.
' GetData returns an instance, and SetData sends one back as the only argument, with no fields
' kept between the two calls.
Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Public Class ZaiSwZaimu2InputSetteiBusinessLogicGW
    Inherits ServiceGatewayBase

    '***************************************************************************************************
    ' 機能      ：「GetData」を呼び出す
    '
    ' ロジックGW
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwZaimu2InputSetteiResultData
        ' A Nothing reply gives Nothing, so callers that modify the result before SetData must
        ' check for it.
        Return CType(Invoke(userContext, "GetData", New Object() {}), ZaiSwZaimu2InputSetteiResultData)

    End Function

    '***************************************************************************************************
    ' 機能      ：「SetData」を呼び出す
    '
    ' ロジックGW
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Sub SetData(ByVal userContext As UserContextData, _
                                      ByVal dataResult As ZaiSwZaimu2InputSetteiResultData)
        ' dataResult is the sole array element, and any reply from Invoke is dropped because this
        ' is a Sub.
        Invoke(userContext, "SetData", New Object() {dataResult})
    End Sub

End Class
