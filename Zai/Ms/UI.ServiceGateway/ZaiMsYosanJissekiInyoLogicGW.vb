' Two calls that forward kiKbn, kijyunchiKbn, kijyunchiMonth and the Boolean kingakuTanniKbn to
' the inherited Invoke. BumonJissekiInyo also sends bumonNaibuID and returns a different result
' type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsYosanJissekiInyoLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' 基準値置き換えを行いカリクラスを作成する  
    ''' </summary>
    ''' <returns>CZaiKamokuYosanObj</returns>
    Public Function JissekiInyo(ByVal userContext As UserContextData, _
            ByVal kiKbn As Integer, ByVal kijyunchiKbn As Integer, _
            ByVal kijyunchiMonth As Integer, ByVal kingakuTanniKbn As Boolean) As CZaiKamokuYosanData
        ' Arguments are passed positionally in this order, and kingakuTanniKbn is sent as a
        ' Boolean.
        Return CType(MyBase.Invoke(userContext, "JissekiInyo", kiKbn, kijyunchiKbn, kijyunchiMonth, kingakuTanniKbn), CZaiKamokuYosanData)
    End Function

    ''' <summary>  
    ''' 基準値置き換えを行いカリクラスを作成する  
    ''' </summary>
    ''' <returns>CZaiBumonKamokuYosanObj</returns>
    Public Function BumonJissekiInyo(ByVal userContext As UserContextData, _
            ByVal kiKbn As Integer, ByVal kijyunchiKbn As Integer, _
            ByVal kijyunchiMonth As Integer, ByVal bumonNaibuID As Integer, ByVal kingakuTanniKbn As Boolean) As CZaiBumonKamokuYosanData
        ' bumonNaibuID is inserted before kingakuTanniKbn, so the Boolean is the fifth value after
        ' the operation name here but the fourth in JissekiInyo.
        Return CType(MyBase.Invoke(userContext, "BumonJissekiInyo", kiKbn, kijyunchiKbn, kijyunchiMonth, bumonNaibuID, kingakuTanniKbn), CZaiBumonKamokuYosanData)
    End Function

End Class
