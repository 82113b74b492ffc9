' Offers conversions and checks among dates, month numbers and tsukisu values as thin wrappers.
' Each method hands the user context, a string equal to its own name and its arguments, in order,
' to the inherited Invoke, then returns the result as its declared type. The class declares no
' fields of its own and each method makes exactly one Invoke call, so no call order is needed.
' Most methods take kikbn as an Integer, but the first overload takes it as ZaiFwConst.KiKbn. The
' name strings are literals, so renaming a method leaves its string unchanged.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiKsTsukisuCalcLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' Shares its operation name with the two-argument overload at the end of the class, so only
    ''' the extra kikbn argument in the Invoke call sets the two requests apart.
    ''' </summary>
    Public Function ConvertNengetsuToTsukisu(ByVal userContext As Framework.Data.UserContextData, ByVal checkdate As Date, ByVal kikbn As ZaiFwConst.KiKbn) As Integer
        Return Me.Invoke(userContext, "ConvertNengetsuToTsukisu", checkdate, kikbn)
    End Function

    Public Function GetTsukisuRowWhereTsukisu(ByVal userContext As Framework.Data.UserContextData, ByVal tsukisu As Integer, ByVal kikbn As Integer) As CZaiTsukisuData.C_ZaiTsukisuRow
        ' Here tsukisu precedes kikbn, while the check methods further down put kikbn first. Both
        ' are Integers, so swapping them compiles but sends each value in the other's slot.
        Return Me.Invoke(userContext, "GetTsukisuRowWhereTsukisu", tsukisu, kikbn)
    End Function

    Public Function ConvertTsukisuToDate(ByVal userContext As Framework.Data.UserContextData, ByVal tsukisu As Integer, ByVal kikbn As Integer) As Date
        Return Me.Invoke(userContext, "ConvertTsukisuToDate", tsukisu, kikbn)
    End Function

    Public Function ConvertTsukisuFromDate(ByVal userContext As Framework.Data.UserContextData, ByVal tsukisu As Integer, ByVal kikbn As Integer) As Date
        Return Me.Invoke(userContext, "ConvertTsukisuFromDate", tsukisu, kikbn)
    End Function

    Public Function ConvertTsukisuToTsuki(ByVal userContext As Framework.Data.UserContextData, ByVal tsukisu As Integer, ByVal kikbn As Integer) As Integer
        Return Me.Invoke(userContext, "ConvertTsukisuToTsuki", tsukisu, kikbn)
    End Function

    Public Function GetTsukiInfo(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer) As CZaiTsukisuData
        Return Me.Invoke(userContext, "GetTsukiInfo", kikbn)
    End Function

    ''' <summary>
    ''' Same argument as GetTsukiInfo, but it requests a different operation and is typed to return
    ''' ZaiFwTsukisuExpansionData instead of CZaiTsukisuData.
    ''' </summary>
    Public Function GetTsukiInfoEx(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer) As ZaiFwTsukisuExpansionData
        Return Me.Invoke(userContext, "GetTsukiInfoEx", kikbn)
    End Function

    Public Function IsKakuteiGappi(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer, ByVal checkDay As Integer) As Boolean
        ' checkMonth and checkDay are plain Integers forwarded with no range check in this class.
        Return Me.Invoke(userContext, "IsKakuteiGappi", kikbn, checkMonth, checkDay)
    End Function

    Public Function IsKakuteiTsuki(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer) As Boolean
        Return Me.Invoke(userContext, "IsKakuteiTsuki", kikbn, checkMonth)
    End Function

    Public Function HasTsukiInputCheck(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer) As Boolean
        Return Me.Invoke(userContext, "HasTsukiInputCheck", kikbn, checkMonth)
    End Function

    Public Function HasShiwakeTsukiInputCheck(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer) As Boolean
        Return Me.Invoke(userContext, "HasShiwakeTsukiInputCheck", kikbn, checkMonth)
    End Function

    Public Function HasGappiInputCheck(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer, ByVal checkDay As Integer) As Boolean
        ' Same signature and argument order as IsKakuteiGappi. Only the operation literal differs,
        ' so a copied method must have its string edited too.
        Return Me.Invoke(userContext, "HasGappiInputCheck", kikbn, checkMonth, checkDay)
    End Function

    Public Function HasShiwakeGappiInputCheck(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer, ByVal checkDay As Integer) As Boolean
        Return Me.Invoke(userContext, "HasShiwakeGappiInputCheck", kikbn, checkMonth, checkDay)
    End Function

    Public Function ConvertGappiToTsukisu(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer, ByVal checkDay As Integer) As Integer
        Return Me.Invoke(userContext, "ConvertGappiToTsukisu", kikbn, checkMonth, checkDay)
    End Function

    Public Function ConvertGappiToNengetsu(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer, ByVal checkDay As Integer) As Date
        Return Me.Invoke(userContext, "ConvertGappiToNengetsu", kikbn, checkMonth, checkDay)
    End Function

    Public Function GetJigyoNendo(ByVal userContext As Framework.Data.UserContextData) As ZaiFw6JigyoNendoData
        ' Sends no arguments beyond the user context.
        Return Me.Invoke(userContext, "GetJigyoNendo")
    End Function

    Public Function ConvertKessantsukiDate(ByVal userContext As Framework.Data.UserContextData, ByVal checkDay As Integer) As Date
        ' Takes no kikbn, unlike the other day-based methods; only checkDay is forwarded.
        Return Me.Invoke(userContext, "ConvertKessantsukiDate", checkDay)
    End Function

    Public Function GetTsukiFromDate(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer) As Date
        Return Me.Invoke(userContext, "GetTsukiFromDate", kikbn, checkMonth)
    End Function

    Public Function GetTsukiToDate(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer) As Date
        Return Me.Invoke(userContext, "GetTsukiToDate", kikbn, checkMonth)
    End Function

    Public Function ConvertTsukiToTsukisu(ByVal userContext As Framework.Data.UserContextData, ByVal kikbn As Integer, ByVal checkMonth As Integer) As Integer
        Return Me.Invoke(userContext, "ConvertTsukiToTsukisu", kikbn, checkMonth)
    End Function

    Public Function ConvertNengetsuToTsuki(ByVal userContext As Framework.Data.UserContextData, ByVal checkDate As Date) As Integer
        Return Me.Invoke(userContext, "ConvertNengetsuToTsuki", checkDate)
    End Function

    Public Function ConvertNengetsuToTsukisu(ByVal userContext As Framework.Data.UserContextData, ByVal checkDate As Date) As Integer
        ' Two-argument overload of the method at the top of the class: it sends only checkDate,
        ' with no kikbn, under the same operation name.
        Return Me.Invoke(userContext, "ConvertNengetsuToTsukisu", checkDate)
    End Function

End Class
