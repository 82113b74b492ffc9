' Gateway that sends an input data object through the inherited Invoke and casts the reply to a
' different output data type for the report.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsKakuchoHojoXlsOutputResultData
Imports InputDC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsKakuchoHojoXlsInputData

''' <summary>
''' ZaiMsKakuchoHojoXlsOutputCreateLogicGWクラス
''' </summary>
Public Class ZaiMsKakuchoHojoXlsOutputCreateLogicGW

    Inherits ServiceGatewayBase

    Public Function CreateReportData(ByVal userContext As FC, _
                                     ByVal kakuchoHojoInputData As InputDC) As DC
        ' The input object is the only argument after the operation name. The reply must be the
        ' output DC type, not InputDC, or CType throws.
        Return CType(Me.Invoke(userContext, "CreateReportData", kakuchoHojoInputData), DC)

    End Function
End Class
