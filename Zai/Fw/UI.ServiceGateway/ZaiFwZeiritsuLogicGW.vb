' Fetches the tax-rate data set through one Invoke call that sends only the user context and the
' operation name.
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>
''' 税率ロジッククラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwZeiritsuLogicGW
    Inherits Jalnorex.Ixvorio.Framework.UI.ServiceGateway.ServiceGatewayBase

    ''' <summary>
    ''' 税率データセット取得メソッド
    ''' </summary>
    ''' <param name="UserContext">ユーザー・コンテキスト</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetZeiritsuData(ByVal UserContext As Jalnorex.Ixvorio.Framework.Data.UserContextData) As ZaiZeiritsuData

        ' If the returned object is of any other type, the cast throws.
        Return CType(Me.Invoke(UserContext, "GetZeiritsuData"), ZaiZeiritsuData)
    End Function
End Class
