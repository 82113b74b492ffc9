' Forwards the daily-summary report input to the inherited Invoke as "CreateReportData" and
' returns the reply typed as the report output result.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 日計表帳票作成ロジックへのゲートウェイクラス
''' </summary>
''' <version>14.00</version>
Public Class ZaiSwNikkeiHyoOutputCreateLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 日計表帳票作成ロジック
    ''' </summary>
    ''' <version>14.00</version>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, _
                                     ByVal nikkeiHyoOutputData As ZaiSwNikkeiHyoOutputData _
                                     ) As ZaiSwNikkeiHyoOutputResultData
        ' A Nothing reply is returned as Nothing; a reply of another type throws
        ' InvalidCastException.
        Return DirectCast(Invoke(userContext, "CreateReportData", nikkeiHyoOutputData), ZaiSwNikkeiHyoOutputResultData)
    End Function

End Class
