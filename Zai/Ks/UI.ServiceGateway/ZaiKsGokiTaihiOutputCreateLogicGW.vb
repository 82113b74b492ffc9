' Sends one input object to Invoke under the name CreateReportData and casts the reply to
' ZaiKsGokiTaihiOutputResultData. No checks are made here.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway


Public Class ZaiKsGokiTaihiOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 中小会計の今期と前期の貸借対照表の帳票出力データの作成
    ''' </summary>
    Public Function CreateReportData(userContext As UserContextData, gokiTaihiInputData As ZaiKsGokiTaihiInputData) As ZaiKsGokiTaihiOutputResultData
        ' A reply of any other type raises InvalidCastException at this cast.
        Return CType(Me.Invoke(
                            userContext,
                            "CreateReportData",
                            gokiTaihiInputData),
                     ZaiKsGokiTaihiOutputResultData)
    End Function

End Class
