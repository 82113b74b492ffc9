' Forwards four Integer options to ServiceGatewayBase.Invoke as CreateReportData and returns
' ZaiGtNikiHikakuSonnekiOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtNikiHikakuSonnekiOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="tsukisuFrom">開始月数</param>
    ''' <param name="tsukisuTo">終了月数</param>
    ''' <param name="kessanShiwakeKbn">決算仕訳区分</param>
    ''' <param name="kingakuTanni">表示単位</param>
    ''' <returns>ZaiGtNikiHikakuSonnekiOutputResultData</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal tsukisuFrom As Integer, _
                                    ByVal tsukisuTo As Integer, _
                                    ByVal kessanShiwakeKbn As Integer, _
                                    ByVal kingakuTanni As Integer) As ZaiGtNikiHikakuSonnekiOutputResultData
        ' tsukisuFrom, tsukisuTo, kessanShiwakeKbn and kingakuTanni follow the operation name in
        ' that order and are not validated here. A From greater than To therefore reaches the
        ' service unchanged. DirectCast throws if the reply is another type, and Nothing passes
        ' through.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    tsukisuFrom, _
                    tsukisuTo, _
                    kessanShiwakeKbn, _
                    kingakuTanni _
                ), ZaiGtNikiHikakuSonnekiOutputResultData)
    End Function
End Class
