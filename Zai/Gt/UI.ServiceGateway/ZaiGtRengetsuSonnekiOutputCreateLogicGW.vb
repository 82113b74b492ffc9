' Forwards one ZaiGtRengetsuSonnekiInputData to ServiceGatewayBase.Invoke as CreateReportData and
' returns the reply cast to ZaiGtRengetsuSonnekiResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtRengetsuSonnekiOutputCreateLogicGW
    Inherits ServiceGatewayBase
    ''' <param name="userContext">ユーザコンテキスト情報</param>
    ''' <param name="rengetsuSonnekiInputData">Data</param>
    ''' <returns>Data</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal rengetsuSonnekiInputData As ZaiGtRengetsuSonnekiInputData) As ZaiGtRengetsuSonnekiResultData
        ' All report options travel inside the single input object rather than as separate
        ' arguments. DirectCast throws on any other reply type and passes Nothing through.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    rengetsuSonnekiInputData _
                ), ZaiGtRengetsuSonnekiResultData)
    End Function
End Class
