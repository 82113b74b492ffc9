' Forwards kiKbn, fromTsuki and toTsuki to the inherited Invoke under the name KazeiKubunSettei
' and returns nothing; no range check on fromTsuki or toTsuki happens here.
Imports Jalnorex.Ixvorio.Framework.Data
Public Class ZaiSpShiwakeKazeiKubunSetteiBusinessLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Sub KazeiKubunSettei(ByVal userContext As UserContextData, ByVal kiKbn As String, ByVal fromTsuki As Integer, ByVal toTsuki As Integer)
        Me.Invoke(userContext, "KazeiKubunSettei", kiKbn, fromTsuki, toTsuki)
    End Sub
End Class
