' Provides two lookups through the inherited Invoke, each sending the user context and an
' operation name string that repeats its method name.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwShiwakeJishoLogicGW
    Inherits ServiceGatewayBase

    Public Function GetZaiShiwakeJishoData(ByVal userContext As Framework.Data.UserContextData, ByVal EntryStyleKbn As Integer) As ZaiShiwakeJishoData
        ' EntryStyleKbn is the only argument sent beyond the context, and it goes by position
        ' right after the operation name.
        Return Me.Invoke(userContext, "GetZaiShiwakeJishoData", EntryStyleKbn)
    End Function

    Public Function GetVZaiShiwakeJishoMeisaiData(ByVal userContext As Framework.Data.UserContextData) As VZaiShiwakeJishoMeisaiData

        Return Me.Invoke(userContext, "GetVZaiShiwakeJishoMeisaiData")
    End Function
End Class
