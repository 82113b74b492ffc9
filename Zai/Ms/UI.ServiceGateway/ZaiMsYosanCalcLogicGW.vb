' Two calculation calls that send a ZaiMsGetsugakuYosanData object through the inherited Invoke
' and return the object Invoke gives back, cast to the same type.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Ms.Data

Public Class ZaiMsYosanCalcLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>  
    ''' カリクラスのメソッド：年間から月額を計算する  
    ''' </summary>
    ''' <returns>getsugakuYosanObj</returns>
    Public Function NenkanToTsukigakuCalc(ByVal userContext As UserContextData, ByVal kikbn As Integer, ByVal bumonKbn As Integer, ByVal getsugakuYosan As ZaiMsGetsugakuYosanData) As ZaiMsGetsugakuYosanData
        ' kikbn and bumonKbn go before the data object. The result is the object Invoke returns,
        ' cast back to the argument's type; nothing in this method updates getsugakuYosan itself.
        Return CType(MyBase.Invoke(userContext, "NenkanToTsukigakuCalc", kikbn, bumonKbn, getsugakuYosan), ZaiMsGetsugakuYosanData)
    End Function
    ''' <summary>  
    ''' カリクラスのメソッド：月額から年間合計を計算する  
    ''' </summary>
    ''' <returns>getsugakuYosanObj</returns>
    Public Function TsukigakuToNenkanGoukeiCalc(ByVal userContext As UserContextData, ByVal bumonKbn As Integer, ByVal getsugakuYosan As ZaiMsGetsugakuYosanData) As ZaiMsGetsugakuYosanData
        ' Unlike NenkanToTsukigakuCalc, no kikbn is sent; only bumonKbn precedes the data object.
        Return CType(MyBase.Invoke(userContext, "TsukigakuToNenkanGoukeiCalc", bumonKbn, getsugakuYosan), ZaiMsGetsugakuYosanData)
    End Function
End Class
