''' <summary>
''' Performs the KamokuTaikeiHenko update in one Invoke call that carries two IDs, a name and seven
''' Boolean flags.
''' </summary>
Public Class ZaiSpKamokuTaikeiHenkoLogicGW
    Inherits Framework.UI.ServiceGateway.ServiceGatewayBase

    Public Sub KamokuTaikeiHenko(ByVal userContext As Framework.Data.UserContextData, ByVal kamokuTaikeiNaibuID As Integer, ByVal kamokuTaikeiSubID As Integer, ByVal kamokuTaikeiName As String, _
            ByVal kamokuCodeKbn As Boolean, ByVal kamokuNameKbn As Boolean, ByVal shohizeiKbn As Boolean, ByVal shutsuryokuKbn As Boolean, _
            ByVal uchiwakeKbn As Boolean, ByVal rensoKbn As Boolean, ByVal seizoKbn As Boolean)
        ' The ten values are positional, so adding or reordering a flag must be matched here; no
        ' result is returned.
        MyBase.Invoke(userContext, "KamokuTaikeiHenko", kamokuTaikeiNaibuID, kamokuTaikeiSubID, kamokuTaikeiName, kamokuCodeKbn, kamokuNameKbn, _
            shohizeiKbn, shutsuryokuKbn, uchiwakeKbn, rensoKbn, seizoKbn)
    End Sub
End Class
