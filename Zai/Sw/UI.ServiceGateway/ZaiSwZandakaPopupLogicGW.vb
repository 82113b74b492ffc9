' Passes three balance pop-up requests to a service through the inherited Invoke. Each call sends
' the user context, the operation name as a string and the remaining arguments packed in an object
' array. Each result is cast back to CZaiZandakaPopupData with CType, so a result of another type
' throws InvalidCastException in the caller, and Nothing comes back as Nothing. The class has no
' fields of its own. Either load returns the type that ZandakaCalc takes back as zandakaDs, so a
' recalculation can follow a computed or an uncomputed load.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Zai.Sw.Data

''' <summary>
''' Gateway for the balance pop-up: a computed load, an uncomputed load, and a recalculation.
''' </summary>
Public Class ZaiSwZandakaPopupLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' userContext goes to Invoke as a separate argument and is not in the array. The range date,
    ''' journal data, client data and early consumption tax data go only to this load, not to the
    ''' uncomputed one. kiKbn and toTsukisu come between the sub-account data and the two tax IDs.
    ''' </summary>
    Public Function GetZandakaInfo(ByVal userContext As UserContextData, ByVal hanniDateAfter As Date, ByVal zaiShiwakeDenpyoData As CZaiTannitsuInfoData, _
                                   ByVal zaiBasicInfoData As ZaiBasicInfoData, _
                                   ByVal cmmKomonsakiData As CmmKomonsakiInfoData, _
                                   ByVal cmmkomonsakiEarlyShohizei As CmmKomonsakiEarlyShohizeiInfoData, _
                                   ByVal zandakaPopupDs As ZaiZandakaPopupData, _
                                   ByVal kanjyoKamokuDs As ZaiKanjoKamokuData, _
                                   ByVal hojoKamokuDs As ZaiHojoKamokuData, _
                                   ByVal kiKbn As Integer, ByVal toTsukisu As Integer, _
                                   ByVal kariukeShohizeiNaibuID As Integer, ByVal karibaraiShohizeiNaibuID As Integer) As CZaiZandakaPopupData

        ' Twelve values in parameter order. kariukeShohizeiNaibuID comes before
        ' karibaraiShohizeiNaibuID, and both are Integer, so swapping them is not caught by the
        ' compiler.
        Return CType(Invoke(userContext, "GetZandakaInfo", New Object() {hanniDateAfter, zaiShiwakeDenpyoData, zaiBasicInfoData, cmmKomonsakiData, cmmkomonsakiEarlyShohizei, zandakaPopupDs, _
                                                           kanjyoKamokuDs, hojoKamokuDs, kiKbn, toTsukisu, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID}), CZaiZandakaPopupData)
    End Function

    ''' <summary>
    ''' Sends six values and omits the date, journal, client and tax inputs that GetZandakaInfo
    ''' takes. The result is the same type as the computed load.
    ''' </summary>
    Public Function GetZandakaInfoNotCalc(ByVal userContext As UserContextData, ByVal toTsukisu As Integer, _
                                           ByVal kiKbn As Integer, ByVal basicInfoDs As ZaiBasicInfoData, ByVal zandakaPopupDs As ZaiZandakaPopupData, _
                                           ByVal kanjyoKamokuDs As ZaiKanjoKamokuData, ByVal hojoKmaokuDs As ZaiHojoKamokuData) As CZaiZandakaPopupData

        ' Here toTsukisu comes before kiKbn, the reverse of GetZandakaInfo.
        Return CType(Invoke(userContext, "GetZandakaInfoNotCalc", New Object() {toTsukisu, kiKbn, basicInfoDs, zandakaPopupDs, _
                                                           kanjyoKamokuDs, hojoKmaokuDs}), CZaiZandakaPopupData)

    End Function

    ''' <summary>
    ''' The earlier pop-up result travels back in the first array slot, followed by zandakaCalcData,
    ''' the account data and the early tax data.
    ''' </summary>
    Public Function ZandakaCalc(ByVal userContext As UserContextData, ByVal zandakaDs As CZaiZandakaPopupData, ByVal zandakaCalcData As ZaiSwZandakaCalcData, _
                                ByVal kanjoKamokuDs As ZaiKanjoKamokuData, _
                                ByVal komonsakiEarlyShohizeiData As CmmKomonsakiEarlyShohizeiInfoData, _
                                ByVal kariukeShohizeiNaibuID As Integer, ByVal karibaraiShohizeiNaibuID As Integer) As CZaiZandakaPopupData

        ' The kariuke and karibarai IDs keep the same order as in GetZandakaInfo.
        Return CType(Invoke(userContext, "ZandakaCalc", New Object() {zandakaDs, zandakaCalcData, kanjoKamokuDs, _
                                                                      komonsakiEarlyShohizeiData, kariukeShohizeiNaibuID, karibaraiShohizeiNaibuID}), CZaiZandakaPopupData)

    End Function

End Class
