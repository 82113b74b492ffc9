''' <summary>
''' Turns a filled ZaiSpKaikeiDataOutputData into report result data with a single Invoke call.
''' </summary>
Public Class ZaiSpKaikeiDataOutputCreateLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, ByVal kaikeiDataOutputData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataOutputData) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataOutputResultData
        ' The cast throws InvalidCastException if the reply has another type.
        Return DirectCast(Me.Invoke(userContext, "CreateReportData", kaikeiDataOutputData), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpKaikeiDataOutputResultData)
    End Function

End Class
