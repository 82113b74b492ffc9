' Relays a report-data request through the inherited Invoke, sending the user context and the
' operation name, then toTsukisu, kessanKbn and a creation date split into separate era, year,
' month and day values.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ks.Data

Public Class ZaiKsTaishakuSonekiSuiihyoOutputCreateLogicGW
    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData _
                                   , ByVal toTsukisu As Integer _
                                   , ByVal kessanKbn As String _
                                   , ByVal createDateEra As String _
                                   , ByVal createDateYear As Integer _
                                   , ByVal createDateMonth As Integer _
                                   , ByVal createDateDay As Integer _
                                      ) As ZaiKsTaishakuSonekiSuiihyoResultData
        ' The six values are forwarded positionally in parameter order, so reordering the
        ' parameters changes the order Invoke receives them in, and the compiler cannot catch
        ' swapped Integers.
        Return Me.Invoke(userContext, _
                        "CreateReportData", _
                        toTsukisu, kessanKbn, createDateEra, createDateYear, createDateMonth, createDateDay _
                        )
    End Function

End Class
