' Forwards one ZaiGtMotochoData to ServiceGatewayBase.Invoke as CreateReportData and returns the
' reply cast to ZaiGtSuitochoOutputResultData.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtSuitochoOutputCreateLogicGW
    Inherits ServiceGatewayBase
    ''' <param name="userContext"></param>
    ''' <param name="motochoData"></param>
    ''' <returns>ZaiGtSuitochoOutputResultData</returns>
    ''' <remarks></remarks>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal motochoData As ZaiGtMotochoData) As ZaiGtSuitochoOutputResultData
        ' Unlike ZaiGtHojoMotochoOutputCreateLogicGW, no output Kbn precedes motochoData.
        ' DirectCast throws on a reply of another type.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    motochoData _
                ), ZaiGtSuitochoOutputResultData)
    End Function
End Class
