' Requests report data in one call that forwards eight values to Invoke under the name
' CreateReportData and casts the reply to ZaiKsBunsekihyoResultData.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ZaiKsKeieiJotaiBunsekiOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 経営状態分析比と会計区分による帳票出力データの作成
    ''' </summary>
    Public Function CreateReportData(userContext As UserContextData, hikakuNendo As String, fromTsukisu As Integer, _
        toTsukisu As Integer, kessanKbn As String, createDateEra As String, createDateYear As Integer, _
        createDateMonth As Integer, createDateDay As Integer) As ZaiKsBunsekihyoResultData
        ' The eight values go to Invoke in declaration order. fromTsukisu and toTsukisu are not
        ' compared here, so a range such as 12 to 3 is passed on unchanged, and a reordered
        ' parameter list would shift every later value into the wrong slot.
        Return CType(Me.Invoke(
                            userContext,
                            "CreateReportData",
                            hikakuNendo,
                            fromTsukisu,
                            toTsukisu,
                            kessanKbn,
                            createDateEra,
                            createDateYear,
                            createDateMonth,
                            createDateDay),
                     ZaiKsBunsekihyoResultData)
    End Function

End Class
