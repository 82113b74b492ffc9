' Forwards four Integer options to ServiceGatewayBase.Invoke as CreateReportData and returns
' ZaiGtNikiHikakuTaishakuOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtNikiHikakuTaishakuOutputCreateLogicGW
    Inherits ServiceGatewayBase
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="outputTsukisuFrom">開始月数</param>
    ''' <param name="outputTsukisuTo">終了月数</param>
    ''' <param name="kessanShiwake">決算仕訳</param>
    ''' <param name="kingakuTanni">金額表示単位</param>
    ''' <returns>日計比較貸借対照表 出力定義データ</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal outputTsukisuFrom As Integer, _
                                    ByVal outputTsukisuTo As Integer, _
                                    ByVal kessanShiwake As Integer, _
                                    ByVal kingakuTanni As Integer) As ZaiGtNikiHikakuTaishakuOutputResultData
        ' The argument list has the same shape as the ZaiGtNikiHikakuSonnekiOutputCreateLogicGW
        ' call, four Integers in parameter order, but the cast target differs. The reply must be
        ' ZaiGtNikiHikakuTaishakuOutputResultData or DirectCast throws, and Nothing passes
        ' through.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    outputTsukisuFrom, _
                    outputTsukisuTo, _
                    kessanShiwake, _
                    kingakuTanni _
                ), ZaiGtNikiHikakuTaishakuOutputResultData)
    End Function
End Class
