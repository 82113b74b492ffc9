' Exposes three calls on ZaiSwVerifyResultData through the inherited Invoke. GetData and
' GetShiwakeForTsuki both return that type, one with no arguments and one for a kikbn and tsuki
' pair. SetData sends an instance back together with calcTsuki.
Imports System
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

Public Class ZaiSwVerifyBusinessLogicGW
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
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwVerifyResultData

        ' A Nothing reply stays Nothing, and a reply of any other type throws
        ' InvalidCastException.
        Return CType(Invoke(userContext, "GetData", New Object() {}), ZaiSwVerifyResultData)

    End Function

    ''' <summary>
    ''' resultData comes before calcTsuki in the array, so a result taken from GetData or
    ''' GetShiwakeForTsuki can be edited and handed back with that Integer.
    ''' </summary>
    Public Sub SetData(ByVal userContext As UserContextData, ByVal resultData As ZaiSwVerifyResultData, ByVal calcTsuki As Integer)

        Invoke(userContext, "SetData", New Object() {resultData, calcTsuki})
    End Sub

    '***************************************************************************************************
    ' 機能      ：「GetShiwakeForTsuki」を呼び出す
    '
    ' 返り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetShiwakeForTsuki(ByVal userContext As UserContextData, _
                                        ByVal kikbn As ZaiFwConst.KiKbn, _
                                        ByVal tsuki As Integer, ByVal shiwakeInputStartTsuki As Integer) As ZaiSwVerifyResultData
        ' kikbn is boxed as the ZaiFwConst.KiKbn enum, not as a plain Integer, and tsuki and
        ' shiwakeInputStartTsuki follow it in that order.
        Return CType(Invoke(userContext, "GetShiwakeForTsuki", New Object() {kikbn, tsuki, shiwakeInputStartTsuki}), ZaiSwVerifyResultData)
    End Function

End Class
