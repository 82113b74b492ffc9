' Exposes a fetch and a delete through the inherited Invoke. GetData sends only the user context
' with an empty argument array and casts the reply to ZaiSwShiwakeOverlapCheckResultData.
' DeleteDenpyo sends calcTsukisu, isMultiUserEnable and a list of serial numbers and expects
' nothing back.
Imports Jalnorex.Ixvorio.Zai.Sw.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ZaiSwShiwakeOverlapCheckBusinessLogicGW
    Inherits ServiceGatewayBase
    '***************************************************************************************************
    ' 機能      ：「GetData」を呼び出す
    '
    ' 戻り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Function GetData(ByVal userContext As UserContextData) As ZaiSwShiwakeOverlapCheckResultData

        ' A Nothing reply stays Nothing, and a reply of any other type throws
        ' InvalidCastException.
        Return CType(Invoke(userContext, "GetData", New Object() {}), ZaiSwShiwakeOverlapCheckResultData)

    End Function

    '***************************************************************************************************
    ' 機能      ：「DeleteDenpyo」を呼び出す
    '
    ' 戻り値    ：
    '
    ' 機能説明  ：
    '
    ' 備考      ：
    '***************************************************************************************************
    Public Sub DeleteDenpyo(ByVal userContext As UserContextData, _
                                        ByVal calcTsukisu As Integer, _
                                        ByVal isMultiUserEnable As Boolean, _
                                        ByVal serialNumberList As List(Of Integer))

        ' serialNumberList goes in as a single element that holds the List reference and is not
        ' expanded into separate Integers, so an empty list still makes a three-element argument
        ' array.
        Invoke(userContext, "DeleteDenpyo", New Object() {calcTsukisu, isMultiUserEnable, serialNumberList})
    End Sub
    '重複チェック指示編集W,重複チェック伝票編集W,重複チェック消費税用編集W--2015/03/13　消費税用重複チェックソース修正、再構築
End Class
