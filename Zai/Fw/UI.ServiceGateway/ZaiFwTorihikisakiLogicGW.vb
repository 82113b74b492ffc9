' Provides Torihikisaki reads and merges, each method one Invoke that names a service operation
' after itself. The two Marge methods send data back and unbox an Integer reply.
' MargeTodayInvoiceInfoData takes the same ZaiTodayInvoiceInfoData type that
' GetTodayInvoiceInfoData returns.
Imports Jalnorex.Ixvorio.Framework.UI.ServiceGateway
Imports Jalnorex.Ixvorio.Zai.Fw.Data

Public Class ZaiFwTorihikisakiLogicGW
    Inherits ServiceGatewayBase

    Public Function GetTorihikisakiData(ByVal UserContext As Framework.Data.UserContextData) As CmmTorihikisakiData
        Return Me.Invoke(UserContext, "GetTorihikisakiData")
    End Function

    ''' <summary>
    ''' This returns the same CmmTorihikisakiData type as GetTorihikisakiData, and only the
    ''' operation name differs.
    ''' </summary>
    Public Function SelectTorihikisakiUpdateTargetData(ByVal userContext As Framework.Data.UserContextData) As CmmTorihikisakiData
        Return Me.Invoke(userContext, "SelectTorihikisakiUpdateTargetData")
    End Function

    Public Function GetTorihikisakiUseStatusData(ByVal UserContext As Framework.Data.UserContextData) As ZaiTorihikisakiUseStatusInfoData
        Return Me.Invoke(UserContext, "GetTorihikisakiUseStatusData")
    End Function

    Public Function MargeUseCount(ByVal UserContext As Framework.Data.UserContextData, _
                                  ByVal UseCountData As Dictionary(Of String, Integer)) As Integer
        ' UseCountData maps String keys to Integer values and is sent whole as the only argument
        ' after the context.
        Return DirectCast(Me.Invoke(UserContext, "MargeUseCount", UseCountData), Integer)
    End Function

    '2008/08 Add Start
    '本日請求予定情報を取得します
    Public Function GetTodayInvoiceInfoData(ByVal UserContext As Framework.Data.UserContextData) As ZaiTodayInvoiceInfoData
        Return Me.Invoke(UserContext, "GetTodayInvoiceInfoData")
    End Function

    '本日請求予定情報を更新します
    Public Function MargeTodayInvoiceInfoData(ByVal userContext As Framework.Data.UserContextData, ByVal ds As ZaiTodayInvoiceInfoData) As Integer
        Return DirectCast(Me.Invoke(userContext, "MargeTodayInvoiceInfoData", ds), Integer)
    End Function
    '2008/08 Add End
End Class
