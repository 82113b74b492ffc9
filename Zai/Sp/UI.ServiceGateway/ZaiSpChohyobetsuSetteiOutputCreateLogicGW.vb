''' <summary>
''' Forwards the report-data request for per-report settings through the inherited Invoke and casts
''' the reply to the output result type.
''' </summary>
Public Class ZaiSpChohyobetsuSetteiOutputCreateLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, ByVal chohyoNumber As Integer, _
        ByVal mishiyoKamoku As String) As Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiOutputResultData
        ' chohyoNumber is sent before mishiyoKamoku, and the string is passed as given, Nothing
        ' included.
        Return DirectCast(MyBase.Invoke(userContext, "CreateReportData", chohyoNumber, _
            mishiyoKamoku), _
                          Jalnorex.Ixvorio.Zai.Sp.Data.ZaiSpChohyobetsuSetteiOutputResultData)
    End Function

End Class
