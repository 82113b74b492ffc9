' Gateway with a single report request that takes no parameters. It forwards the user context and
' the name CreateReportData to the inherited Invoke and casts the reply to the report data type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsCodeTekiyoOutputResultData

''' <summary>
''' ZaiMsCodeTekiyoOutputCreateLogicGWクラス
''' </summary>
Public Class ZaiMsCodeTekiyoOutputCreateLogicGW

    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As FC) As DC
        Return CType(Me.Invoke(userContext, "CreateReportData"), DC)
    End Function
End Class
