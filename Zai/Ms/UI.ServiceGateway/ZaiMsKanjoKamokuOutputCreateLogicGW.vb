' Gateway with one report request. It forwards an integer code to the inherited Invoke and casts
' the reply to the report result type.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsKanjoKamokuOutputResultData

''' <summary>
''' ZaiMsKanjoKamokuOutputCreateLogicGWクラス
''' </summary>
Public Class ZaiMsKanjoKamokuOutputCreateLogicGW

    Inherits ServiceGatewayBase

    Public Function CreatereportData(ByVal userContext As FC, _
                             ByVal mishiyoKamokuKbn As Integer) As DC
        ' The operation name string is sent exactly as written, whatever the VB method is called.
        ' mishiyoKamokuKbn is forwarded unchecked.
        Return CType(Me.Invoke(userContext, "CreatereportData", mishiyoKamokuKbn), DC)

    End Function
End Class
