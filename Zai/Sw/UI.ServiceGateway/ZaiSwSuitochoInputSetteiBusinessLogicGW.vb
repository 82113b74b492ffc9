' Pairs a read and a write of ZaiSwSuitochoInputSetteiResultData through the inherited Invoke.
' GetData returns an instance, and SetData sends an instance back as the only argument, so a
' caller can load the object, change it and pass the same type to SetData.
Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Public Class ZaiSwSuitochoInputSetteiBusinessLogicGW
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
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwSuitochoInputSetteiResultData
        ' A Nothing reply gives Nothing, so a caller that edits the result before calling SetData
        ' must handle that case.
        Return CType(Invoke(userContext, "GetData", New Object() {}), ZaiSwSuitochoInputSetteiResultData)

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
                                      ByVal dataResult As ZaiSwSuitochoInputSetteiResultData)
        ' The caller gets no reply, so a failure can only surface as an exception from Invoke.
        Invoke(userContext, "SetData", New Object() {dataResult})
    End Sub

End Class
