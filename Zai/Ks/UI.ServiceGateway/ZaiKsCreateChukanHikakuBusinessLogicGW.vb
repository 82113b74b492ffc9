' Wraps four operations behind the gateway base. Each method forwards the user context, an
' operation name matching its own name and its arguments to Invoke, then casts the reply. The
' types tie the calls together: execute and GetTaJohoShutoku both return ZaiKsKessanshoResultData,
' which GetChohyouOrderData accepts as its input.
Imports Jalnorex.Ixvorio.Zai.Ks.Data
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiKsCreateChukanHikakuBusinessLogicGW
    Inherits ServiceGatewayBase

    Public Function execute(userContext As UserContextData) As ZaiKsKessanshoResultData
        ' Only the user context is sent. The extra parentheses around CType do not change the
        ' value.
        Return (CType(Me.Invoke(
                            userContext,
                            "execute"),
                     ZaiKsKessanshoResultData))
    End Function


    ''' <summary>
    ''' 帳票順序情報を取得する
    ''' </summary>
    ''' <param name="userContext">ユーザーコンテキスト</param>
    ''' <param name="kessanData">決算書リザルトデータ</param>
    ''' <returns>VZaiChohyoOrderExData</returns>
    Public Function GetChohyouOrderData(userContext As UserContextData,
                                        kessanData As ZaiKsKessanshoResultData) As VZaiChohyoOrderExData

        ' kessanData is passed as it stands. A Nothing argument is forwarded as Nothing, because
        ' no check is made first.
        Dim data = CType(Me.Invoke(userContext, "GetChohyouOrderData",
                                   kessanData),
                         VZaiChohyoOrderExData)
        Return data
    End Function

    Public Function GetTaJohoShutoku(userContext As UserContextData, shijiData As ZaiKsKessanshoShijiData) As ZaiKsKessanshoResultData

        Dim data = CType(Me.Invoke(userContext, "GetTaJohoShutoku", shijiData), ZaiKsKessanshoResultData)
        Return data

    End Function

    Public Function ProcGassan(userContext As UserContextData, zaiKessanshoShijiData As ZaiKsKessanshoShijiData, zaiOutputStyle As ZaiOutputStyleData, zaiKessanshoZandakaData As CZaiKessanshoZandakaData) As CZaiKessanshoZandakaData

        ' The three data objects go to Invoke in parameter order. The reply is cast to
        ' CZaiKessanshoZandakaData, the same type as the last argument, so the caller gets a
        ' balance object back from the call.
        Dim data = CType(Me.Invoke(userContext, "ProcGassan", zaiKessanshoShijiData, zaiOutputStyle, zaiKessanshoZandakaData), CZaiKessanshoZandakaData)
        Return data

    End Function
End Class
