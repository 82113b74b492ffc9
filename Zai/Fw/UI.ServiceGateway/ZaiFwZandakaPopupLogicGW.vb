''' <summary>
''' [MENU動作]残高情報表示フラグをMENUからセットする。
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwZandakaPopupLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 残高情報表示フラグをMENUからセットする。
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetZandakaPopupData( _
                                ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) _
                                As Zai.Fw.Data.ZaiZandakaPopupData
        ' Zai.Fw.Data resolves through the enclosing namespaces to Jalnorex.Ixvorio.Zai.Fw.Data,
        ' since this file has no Imports.
        Return DirectCast(Me.Invoke(UserContext, "GetZandakaPopupData"), Zai.Fw.Data.ZaiZandakaPopupData)
    End Function

    ''' <summary>
    ''' 残高情報表示フラグをMENUからセット後に取得したデータに対応する本体USRDEFのSET項目をセットする。
    ''' </summary>
    ''' <param name="UserContext"></param><param name="zandakaDispPosition"></param><param name="zandakaDispEmbedPosition"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SetZandakaDispInfo( _
        ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData, _
             ByVal zandakaDispPosition As String, _
             ByVal zandakaDispEmbedPosition As String) As Integer
        ' Both strings are forwarded in order, position first and embed position second.
        ' Swapping them still compiles.
        Return DirectCast(Me.Invoke(UserContext, "SetZandakaDispInfo", zandakaDispPosition, zandakaDispEmbedPosition), Integer)
    End Function
End Class
