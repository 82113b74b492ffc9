' Requests budget report data for a range of project codes in a given amount unit. All three
' values go, in parameter order, into one argument array for the inherited Invoke under the name
' CreateReportData, and the reply is cast to ZaiPjYosanOutputResultData.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Pj.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.Library.Attribute


<ClassVersionAttribute("1.7.0")> _
Public Class ZaiPjYosanOutputCreateLogicGW
    Inherits ServiceGatewayBase


    '**************************************
    ' 分類名：  公開メソッド
    ' 関数名：  CreateReportData()
    ' 機能　：  印刷処理
    ' 引数　：　userContext　　：ユーザーコンテキスト
    '           KingakuTanni   : プロジェクト予算金額の単位
    '           FromProjectCode : プロジェクトコード(From)
    '           ToProjectCode   : プロジェクトコード(To)
    ' 返り値：　ZaiPjYosanOutputResultData
    ' 機能説明：
    '
    ' 備考：
    '**************************************
    Public Function CreateReportData(ByVal userContext As UserContextData, ByVal KingakuTanni As Integer, _
                                     ByVal FromProjectCode As String, ByVal ToProjectCode As String) As ZaiPjYosanOutputResultData


        ' KingakuTanni is placed first, ahead of the range; reordering the array changes what each
        ' position carries.
        Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {KingakuTanni, FromProjectCode, ToProjectCode}), ZaiPjYosanOutputResultData)

    End Function


End Class
