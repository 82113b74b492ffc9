' Gateway with a single parameterized fetch forwarded to the inherited Invoke and cast to DC.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Imports FC = Jalnorex.Ixvorio.Framework.Data.UserContextData
Imports DC = Jalnorex.Ixvorio.Zai.Ms.Data.ZaiMsKamokuSetteiResultData
''' <summary>
''' ZaiMsKamokuSetteiBusinessLogicGWクラス
''' </summary>
Public Class ZaiMsKamokuSetteiBusinessLogicGW

    Inherits ServiceGatewayBase

    Public Function GetData(ByVal userContext As FC, ByVal chohyoKbn As String, ByVal chohyoID As Integer) As DC

        ' chohyoKbn and chohyoID follow the operation name in that order. A string and an Integer
        ' are sent without validation.
        Return CType(Me.Invoke(userContext, "GetData", chohyoKbn, chohyoID), DC)


    End Function

End Class
