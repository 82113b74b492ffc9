' Wraps a single report-building request: the check-list input goes to the inherited Invoke under
' the name "CreateReportData", and the reply comes back as the output result type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' 検算表帳票作成ロジックへのゲートウェイクラス
''' </summary>
''' <version>19.00</version>
Public Class ZaiSwCheckListOutputCreateLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 検算表帳票作成ロジック
    ''' </summary>
    ''' <version>19.00</version>
    Public Function CreateReportData(ByVal userContext As Framework.Data.UserContextData, _
                                     ByVal checkListInputData As ZaiSwCheckListInputData _
                                     ) As ZaiSwCheckListOutputResultData
        ' The operation name is a literal string, so renaming this method leaves the dispatched
        ' name unchanged; a reply of another type raises InvalidCastException.
        Return DirectCast(Invoke(userContext, "CreateReportData", checkListInputData), ZaiSwCheckListOutputResultData)
    End Function

End Class
