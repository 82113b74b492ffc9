' Passes a report-generation request to ServiceGatewayBase.Invoke under the operation name
' CreateReportData and returns the reply cast to ZaiGtEigyoShushihyoOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data
Imports Jalnorex.Ixvorio.Zai.Fw2.Data

Public Class ZaiGtEigyoShushihyoOutputCreateLogicGW
    Inherits ServiceGatewayBase
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal kiKbn As Integer, _
                                    ByVal outputMonthFrom As Integer, _
                                    ByVal outputMonthTo As Integer, _
                                    ByVal kessanShiwakeKbn As Integer, _
                                    ByVal kingakuTanni As Integer, _
                                ByVal eigyoShushihyoOutputKbn As Integer, _
                                ByVal eigyoShushihyo2OutputKbn As Integer) As ZaiGtEigyoShushihyoOutputResultData
        ' All seven Integer arguments follow the operation name in parameter order. Because they
        ' share a type, a swapped pair still compiles but sends different values. DirectCast
        ' throws InvalidCastException if the reply is another type, and passes Nothing through.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    kiKbn, _
                    outputMonthFrom, _
                    outputMonthTo, _
                    kessanShiwakeKbn, _
                    kingakuTanni, _
                    eigyoShushihyoOutputKbn, _
                    eigyoShushihyo2OutputKbn _
                ), ZaiGtEigyoShushihyoOutputResultData)
    End Function
End Class
