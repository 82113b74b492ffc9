' Reads ZaiTekiyoRensoData and sends a data set of the same type back through UpdateUseCount,
' whose Integer reply is unboxed with DirectCast.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwTekiyoRensoLogicGW
    Inherits ServiceGatewayBase

    Public Function GetRensoTekiyoData(ByVal UserContext As Framework.Data.UserContextData) As ZaiTekiyoRensoData
        Return Me.Invoke(UserContext, "GetRensoTekiyoData")
    End Function

    ''' <summary>
    ''' This takes the same data set type that GetRensoTekiyoData returns, as its only argument.
    ''' </summary>
    Public Function UpdateUseCount(ByVal UserContext As Framework.Data.UserContextData, ByVal TekiyoRensoDS As ZaiTekiyoRensoData) As Integer
        Return DirectCast(Me.Invoke(UserContext, "UpdateUseCount", TekiyoRensoDS), Integer)
    End Function

End Class
