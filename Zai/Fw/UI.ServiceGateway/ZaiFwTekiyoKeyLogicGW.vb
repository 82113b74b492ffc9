' Provides two reads and one update: GetKeyTekiyoData and GetKeyTekiyoMeisaiData fetch data sets,
' and UpdateUseCount sends a ZaiTekiyoKeyMeisaiData back.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwTekiyoKeyLogicGW
    Inherits ServiceGatewayBase


    Public Function GetKeyTekiyoData(ByVal UserContext As Framework.Data.UserContextData) As ZaiTekiyoKeyData
        Return Me.Invoke(UserContext, "GetKeyTekiyoData")
    End Function

    Public Function GetKeyTekiyoMeisaiData(ByVal UserContext As Framework.Data.UserContextData) As ZaiTekiyoKeyMeisaiData
        Return Me.Invoke(UserContext, "GetKeyTekiyoMeisaiData")
    End Function

    Public Function UpdateUseCount(ByVal UserContext As Framework.Data.UserContextData, ByVal TekiyoKeyMeisaiDS As ZaiTekiyoKeyMeisaiData) As Integer
        ' The service's reply is unboxed to Integer with DirectCast, and the data set is the only
        ' argument sent.
        Return DirectCast(Me.Invoke(UserContext, "UpdateUseCount", TekiyoKeyMeisaiDS), Integer)
    End Function

End Class
