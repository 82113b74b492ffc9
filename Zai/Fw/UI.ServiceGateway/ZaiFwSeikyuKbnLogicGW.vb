Imports System.Collections.ObjectModel
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports Jalnorex.Ixvorio.Framework.Data

''' <summary>
''' Client gateway for billing category lookups. Each method sends its arguments, in the order
''' listed, to the service operation named by the string. That name is matched at run time, so
''' the compiler does not check it.
''' </summary>
Public Class ZaiFwSeikyuKbnLogicGW
    Inherits ServiceGatewayBase

    ''' <summary>
    ''' targetDate and the two flags are passed through unchanged; nothing is checked or
    ''' defaulted on this side.
    ''' </summary>
    Public Function GetSeikyuKbn(ByVal userContext As UserContextData, ByVal targetDate As Date, _
                                 ByVal useKeikasochiOutSide As Boolean, ByVal useKeikasochiKimatsu As Boolean) As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        Return ReuseInvoke(userContext, "GetSeikyuKbn", _
                             targetDate, _
                             useKeikasochiOutSide, _
                             useKeikasochiKimatsu)
    End Function

    '2012/01/30 ADD
    '請求区分リストの取得処理　すべて
    Public Function GetSeikyuKbnMaster(ByVal aUserContext As UserContextData, ByVal aJigyoNendo As Date, ByVal aValidDate As Date, _
                                 ByVal aKeikasochiOutSideKbn As Boolean, ByVal aKeikasochiKimatsuKbn As Boolean) As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        ' The range is sent as from (the fiscal year), then to (the valid date), under the names
        ' the callers pass them by. Both are Date values, so swapping them still compiles, and the
        ' service receives them by position.
        Return ReuseInvoke(aUserContext, "GetSeikyuKbnMaster", _
                             aJigyoNendo, aValidDate, _
                             aKeikasochiOutSideKbn, _
                             aKeikasochiKimatsuKbn)
    End Function

    '2011/12/29 ADD
    Public Function GetSeikyuKbnGenpon(ByVal userContext As UserContextData) As ReadOnlyCollection(Of ZaiFwSeikyuKbnData)
        Return ReuseInvoke(userContext, "GetSeikyuKbnGenpon")
    End Function

    '2009/08 ADD Start
    '請求区分情報を取得します。
    <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
    <System.ComponentModel.Browsable(False)> _
    Public Function GetSeikyuKbnData(ByVal userContext As UserContextData) As ZaiSeikyuKbnInfoData
        ' The attributes on this method hide it from IntelliSense and property grids only;
        ' code can still call it. Unlike the other methods here, it calls Invoke rather than
        ' ReuseInvoke.
        Return Invoke(userContext, "GetSeikyuKbnData")
    End Function
    '2009/08 ADD End

    '2013/04/09 ADD Str
    Public Function GetFromKeikasochi(ByVal userContext As UserContextData) As Date
        '経過措置開始日を取得する
        Return DirectCast(ReuseInvoke(userContext, "GetFromKeikasochi"), Date)

    End Function

    ''' <summary>
    ''' DirectCast unboxes without converting, so the service must return a Date, and any other
    ''' type throws InvalidCastException. The same holds for GetFromKeikasochi above.
    ''' </summary>
    Public Function GetToKeikasochi(ByVal userContext As UserContextData) As Date
        '経過措置終了日を取得する
        Return DirectCast(ReuseInvoke(userContext, "GetToKeikasochi"), Date)

    End Function

    '2013/04/09 ADD End
End Class
