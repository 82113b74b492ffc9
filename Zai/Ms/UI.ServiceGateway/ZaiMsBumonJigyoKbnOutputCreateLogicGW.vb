' Gateway that asks the inherited Invoke for report data over a code range and casts the reply to
' the report result type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsBumonJigyoKbnOutputResultData

''' <summary>
''' ZaiMsBumonJigyoKbnOutputCreateLogicGWクラス
''' </summary>
Public Class ZaiMsBumonJigyoKbnOutputCreateLogicGW

    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As FC, _
                                     ByVal fromBumonCode As String, _
                                     ByVal toBumonCode As String) As DC
        ' Both bounds go to Invoke as strings, from first and to second, with no check here, so
        ' empty or reversed ranges pass unchanged.
        Return CType(Me.Invoke(userContext, "CreateReportData", fromBumonCode, toBumonCode), DC)
    End Function
End Class
