' Client-side gateway for one set of service operations. Each method hands the caller's
' UserContextData to the inherited ServiceGatewayBase.Invoke, together with an operation name
' written as a string literal and any extra arguments. It then casts the returned Object to its
' own return type. The class keeps no state of its own, so its methods can be called in any order.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwBasicInfoLogicGW
    Inherits ServiceGatewayBase

    Public Function GetBasicInfoData(
        ByVal UserContext As UserContextData
    ) As ZaiBasicInfoData

        ' The string literal alone names the operation, so the compiler does not check it, and
        ' renaming this method leaves the call unchanged.
        Return CType(Invoke(UserContext, "GetBasicInfoData"), ZaiBasicInfoData)

    End Function

    Public Function GetShiwakeInputKaishiTsuki(
            ByVal userContext As UserContextData
        ) As Integer

        ' DirectCast only unboxes, so the returned object must be a boxed Integer. A boxed Long or
        ' a String raises InvalidCastException instead of being converted.
        Return DirectCast(Invoke(userContext, "GetShiwakeInputKaishiTsuki"), Integer)

    End Function

    Public Function UpdateBasicInfoData(
        ByVal UserContext As UserContextData,
        ByVal  zaiBasicInfo As ZaiBasicInfoData) As Integer

        ' zaiBasicInfo is the only value after the operation name, and the Integer result is
        ' unboxed the same strict way.
        Return DirectCast(Invoke(UserContext, "UpdateBasicInfoData",
                            zaiBasicInfo), Integer)
    End Function


    Public Function CheckInvoiceKeikasochiUse(
                        ByVal userContext As UserContextData,
                        ByVal zaiBasicInfo As ZaiBasicInfoData) As Integer

        Return DirectCast(Invoke(userContext, "CheckInvoiceKeikasochiUse",
                            zaiBasicInfo), Integer)

    End Function

End Class
