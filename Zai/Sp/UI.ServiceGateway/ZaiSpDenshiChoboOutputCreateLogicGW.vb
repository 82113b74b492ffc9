''' <summary>
''' Builds history report data by passing an input object and a period flag string through the
''' inherited Invoke.
''' </summary>
Public Class ZaiSpDenshiChoboOutputCreateLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' historyNonOutputPeriodKbn is sent as a String after the input object.
    ''' </summary>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, ByVal denshiChoboInputData As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpDenshiChoboInputData, ByVal historyNonOutputPeriodKbn As String) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpDenshiChoboResultData
        Return DirectCast(MyBase.Invoke(userContext, "CreateReportData", denshiChoboInputData, historyNonOutputPeriodKbn), Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpDenshiChoboResultData)
    End Function

End Class
