' Forwards three integers to Invoke under the name KabunushiShihonInnyo. The reply is cast to an
' untyped Hashtable, so callers must know its keys and value types themselves.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway

Public Class ZaiKsKessanHokokushoLogicGW
    Inherits ServiceGatewayBase


    Public Function KabunushiShihonInnyo(userContext As UserContextData, kessanKbn As Integer, fromOutputMonth As Integer, toOutputMonth As Integer) As Hashtable
        Return CType(Me.Invoke(userContext, "KabunushiShihonInnyo", kessanKbn, fromOutputMonth, toOutputMonth), Hashtable)
    End Function

End Class
