' Forwards the sub-account summary print conditions to the business logic through the framework's
' service gateway base and returns its result as ZaiHjShukeiOutputResultData.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Hj.Data

Namespace ServiceGateway

    ''' <summary>
    ''' Gateway to ZaiHjShukeiOutputCreateLogic (Zai.Hj.BusinessLogic). No Hj service-gateway part
    ''' ships with the code, so the gateway the screen creates stands here, in its namespace.
    ''' </summary>
    Public Class ZaiHjShukeiOutputCreateLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Unlike the sibling gateways, which take one input data object, this takes each condition
        ''' as its own argument.
        ''' </summary>
        Public Function CreateReportData(ByVal userContext As UserContextData, _
                                         ByVal kiKbn As Integer, _
                                         ByVal tsukisu As Integer, _
                                         ByVal kessanShiwakeKbn As Integer, _
                                         ByVal kingakuTanni As Integer, _
                                         ByVal zandakaZeroKbn As Integer, _
                                         ByVal kamokuHanni As Integer, _
                                         ByVal kamokuCodeFrom As String, _
                                         ByVal kamokuCodeTo As String, _
                                         ByVal shiteiKamokuDs As CZaiShiteiKamokuData) As ZaiHjShukeiOutputResultData

            ' The array lists the arguments in parameter order; swapping any two of the six
            ' Integer values would still compile, so keep this order in step with the signature.
            Return CType(Me.Invoke(userContext, "CreateReportData", New Object() {kiKbn, tsukisu, kessanShiwakeKbn, kingakuTanni, zandakaZeroKbn, kamokuHanni, kamokuCodeFrom, kamokuCodeTo, shiteiKamokuDs}), ZaiHjShukeiOutputResultData)

        End Function

    End Class

End Namespace
