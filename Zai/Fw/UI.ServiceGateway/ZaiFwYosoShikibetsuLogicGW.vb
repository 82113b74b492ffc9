' Fetches doc element identification data through one Invoke call that sends only the user context
' and the operation name.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' [MENU動作]doc要素識別ロジッククラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwYosoShikibetsuLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' doc要素識別の取得 
    ''' </summary>
    ''' <param name="UserContext">ユーザーコンテキスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function SelectInfoYosoShikibetsuData( _
                                ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) _
                                As ZaiYosoShikibetsuData
        ' DirectCast requires the returned object to be a ZaiYosoShikibetsuData; any other type
        ' throws.
        Return DirectCast(Me.Invoke(UserContext, "SelectInfoYosoShikibetsuData"), ZaiYosoShikibetsuData)
    End Function

End Class
