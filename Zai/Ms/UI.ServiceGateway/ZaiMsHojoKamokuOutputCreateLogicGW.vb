' Gateway that requests report data for a range of codes through the inherited Invoke and casts
' the reply to the report result type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsHojoKamokuOutputResultData

''' <summary>
''' ZaiMsHojoKamokuOutputCreateLogicGWクラス
''' </summary>
Public Class ZaiMsHojoKamokuOutputCreateLogicGW

    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As FC, _
                                     ByVal kamokuCodeFrom As String, _
                                     ByVal kamokuCodeTo As String) As DC
        ' The from and to codes are forwarded as strings in that order with no check, so an empty
        ' or reversed range reaches Invoke unchanged.
        Return CType(Me.Invoke(userContext, "CreateReportData", kamokuCodeFrom, kamokuCodeTo), DC)

    End Function

End Class
