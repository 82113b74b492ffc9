' Forwards ten Integer report options to ServiceGatewayBase.Invoke as CreateReportData and returns
' the reply cast to ZaiGtNikiHikakuShisanhyouOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtNikiHikakuShisanhyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal outputPattern As Integer, _
                                    ByVal outputRuiseki As Integer, _
                                    ByVal tsukisuFrom As Integer, _
                                    ByVal tsukisuTo As Integer, _
                                    ByVal kessanShiwake As Integer, _
                                    ByVal kingakuTanni As Integer, _
                                    ByVal zenkiranKingaku As Integer, _
                                    ByVal taishakuOutput As Integer, _
                                    ByVal sonnekiOutput As Integer, _
                                    ByVal hanbaiIppankanriOutput As Integer) As ZaiGtNikiHikakuShisanhyouOutputResultData
        ' All ten options are Integer and go positionally in parameter order, from outputPattern
        ' through hanbaiIppankanriOutput, so a reordered pair still compiles but sends swapped
        ' values. tsukisuFrom and tsukisuTo are forwarded as given, with no range or order check
        ' here. A reply of any other type makes DirectCast throw, and a Nothing reply is returned
        ' as Nothing.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    outputPattern, _
                    outputRuiseki, _
                    tsukisuFrom, _
                    tsukisuTo, _
                    kessanShiwake, _
                    kingakuTanni, _
                    zenkiranKingaku, _
                    taishakuOutput, _
                    sonnekiOutput, _
                    hanbaiIppankanriOutput _
                ), ZaiGtNikiHikakuShisanhyouOutputResultData)
    End Function

End Class
