' Requests report data by forwarding a month count and a string to Invoke under the name
' CreateReportData, then casting the reply to ZaiKsKinyuKakudukeResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Public Class ZaiKsKinyuKakudukeOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 金融格付の帳票出力データの作成
    ''' </summary>
    Public Function CreateReportData(userContext As UserContextData, outPutTsukisu As Integer, _
                kessanKbn As String) As ZaiKsKinyuKakudukeResultData
        ' Arguments go by position, integer first then string. outPutTsukisu is not range-checked,
        ' so 0 or a negative value is forwarded as is.
        Return CType(Me.Invoke(
                            userContext,
                            "CreateReportData",
                            outPutTsukisu,
                            kessanKbn),
                     ZaiKsKinyuKakudukeResultData)
    End Function

End Class
