' Starts balance recalculation, next-period carry-forward, this year's carry-forward and cash-flow
' calculation by forwarding each call through the inherited Invoke under the method's own name. No
' method computes anything locally, and only YokukiKishuZanCalc hands a result back. The two
' recalculation subs accept an optional SqlConnection and SqlTransaction, so a caller already
' holding them can pass them along. Both default to Nothing, and dataVersion defaults to 0.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Framework.Data
Imports System.Data.SqlClient

''' <summary>
''' ZaiFW残高調整パッケージのサービスゲートウェイクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFw2ZandakaCalcLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' 残高再計算
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Public Sub ZandakaReCalc(ByVal userContext As UserContextData,
                             ByVal calcStartMonth As Integer,
                             ByVal actionKinoKbn As String,
                             Optional ByVal con As SqlConnection = Nothing,
                             Optional ByVal trans As SqlTransaction = Nothing,
                             Optional ByVal dataVersion As Integer = 0)
        ' con, trans and dataVersion are always forwarded, even when left at their defaults, so
        ' Invoke always receives five values after the context.
        Invoke(userContext, "ZandakaReCalc",
               calcStartMonth, actionKinoKbn, con, trans, dataVersion)
    End Sub

    ''' <summary>
    ''' 翌期繰越計算
    ''' </summary>
    ''' <param name="userContext"></param>
    Public Overloads Function YokukiKishuZanCalc(ByVal userContext As UserContextData, ByVal yokukiKishuZanCalcInfo As Data.ZaiFw2YokukiKishuZanCalcInfoData) As Data.ZaiFw2YokukiKishuZanCalcInfoData
        ' Overloads keeps any same-named base-class members visible. The info object goes out, and
        ' an object of the same type comes back.
        Return Invoke(userContext, "YokukiKishuZanCalc", yokukiKishuZanCalcInfo)
    End Function

    ''' <summary>
    ''' 今年度分の翌期繰越計算を行います。
    ''' </summary>
    ''' <param name="userContext"></param>
    Public Sub NenIkkatsuFurikaeCalc(ByVal userContext As UserContextData)
        Invoke(userContext, "NenIkkatsuFurikaeCalc")
    End Sub


    ''' <summary>
    ''' 資金繰り計算
    ''' </summary>
    ''' <param name="userContext"></param>
    Public Sub ShikinguriCalc(ByVal userContext As UserContextData)
        Invoke(userContext, "ShikinguriCalc")
    End Sub

    ''' <summary>
    ''' 残高再計算
    ''' </summary>
    ''' <param name="userContext"></param>
    ''' <remarks></remarks>
    Public Sub ZandakaRecalcOnly(ByVal userContext As UserContextData,
                             ByVal calcStartMonth As Integer,
                             ByVal shiwakeInputStartTsuki As Integer,
                             Optional ByVal con As SqlConnection = Nothing,
                             Optional ByVal trans As SqlTransaction = Nothing,
                             Optional ByVal dataVersion As Integer = 0)
        ' MyBase.Invoke calls the base implementation directly, bypassing any override. Here
        ' shiwakeInputStartTsuki takes the slot that actionKinoKbn fills in ZandakaReCalc.
        MyBase.Invoke(userContext, "ZandakaRecalcOnly",
               calcStartMonth, shiwakeInputStartTsuki, con, trans, dataVersion)
    End Sub
End Class
