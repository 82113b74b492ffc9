' Forwards a month range and two String options to ServiceGatewayBase.Invoke as CreateReportData
' and returns ZaiGtRengetsuTaishakuResultData.
Imports System
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtRengetsuTaishakuOutputCreateLogicGW
    Inherits ServiceGatewayBase
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="outputTsukisuFrom">出力月数(From)</param>
    ''' <param name="outputTsukisuTo">出力月数(To)</param>
    ''' <param name="kessanShiwake">決算仕訳</param>
    ''' <param name="kingakuTanni">表示単位</param>
    ''' <returns>ZaiGtRengetsuTaishakuResultData</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal outputTsukisuFrom As Integer, _
                                    ByVal outputTsukisuTo As Integer, _
                                    ByVal kessanShiwake As String, _
                                    ByVal kingakuTanni As String) As ZaiGtRengetsuTaishakuResultData
        ' kessanShiwake and kingakuTanni are declared String here, whereas
        ' ZaiGtNikiHikakuTaishakuOutputCreateLogicGW passes the same-named values as Integer. The
        ' service therefore receives String objects in those two positions. Arguments go in
        ' parameter order, and DirectCast throws on any other reply type.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    outputTsukisuFrom, _
                    outputTsukisuTo, _
                    kessanShiwake, _
                    kingakuTanni _
                ), ZaiGtRengetsuTaishakuResultData)
    End Function
End Class
