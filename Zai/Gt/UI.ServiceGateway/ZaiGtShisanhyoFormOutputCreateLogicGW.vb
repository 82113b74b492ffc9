' Sends a user context and input data through the inherited Invoke under the operation name
' "CreateReportData" and returns the result as a typed report object.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Gt.Data

Public Class ZaiGtShisanhyoFormOutputCreateLogicGW
    Inherits ServiceGatewayBase
    ''' <summary>
    ''' Neither argument is checked here; both go unchanged to Invoke.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As UserContextData, _
                                    ByVal shisanhyoInputData As ZaiGtShisanhyoInputData) As ZaiGtShisanhyoFormOutputResultData
        ' Takes the shared ZaiGtShisanhyoInputData, but the reply must be
        ' ZaiGtShisanhyoFormOutputResultData or the cast throws.
        Return DirectCast( _
            Me.Invoke( _
                userContext, _
                    "CreateReportData", _
                    shisanhyoInputData _
                ), ZaiGtShisanhyoFormOutputResultData)
    End Function
End Class
