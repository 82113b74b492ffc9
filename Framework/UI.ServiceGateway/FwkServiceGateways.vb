' Typed client-side wrappers over ServiceGatewayBase.Invoke for the framework's server logic: user
' info, customer contexts, messages, guides, versions, permissions, reports, exclusion locks and
' query notifications. Each method passes the user context, an operation name string and its
' arguments to Invoke. It then turns the returned Object into the declared type with DirectCast,
' CInt, CStr, CLng or CBool. DirectCast passes Nothing through and throws InvalidCastException for
' an object of another type. The value conversions map Nothing to 0, False or Nothing.
' FwkKomonsakiUtil is a shared-only shortcut that creates a gateway for each call.
' FwkQueryNotificationUtil polls through FwkQueryNotificationLogicGW.
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.Data

Namespace Jalnorex.Ixvorio.Framework.UI.ServiceGateway

    ''' <summary>顧問先の内部ID・ユーザーコンテキスト（FwkKomonsakiUtilLogic を呼ぶ）</summary>
    Public Class FwkKomonsakiUtilLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Returns whatever context Invoke produces. A Nothing result comes back as Nothing.
        ''' </summary>
        Public Function Copy2NewUserContext(ByVal userContext As UserContextData) As UserContextData
            Return DirectCast(Invoke(userContext, "Copy2NewUserContext"), UserContextData)
        End Function

        ''' <summary>
        ''' con and trans travel to Invoke as ordinary arguments, Nothing by default. CInt turns a
        ''' Nothing result into 0.
        ''' </summary>
        Public Function GetLastNaibuID(ByVal userContext As UserContextData, ByVal komonsakiID As String, ByVal subSystemID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing) As Integer
            Return CInt(Invoke(userContext, "GetLastNaibuID", komonsakiID, subSystemID, con, trans))
        End Function

        Public Function GetSubSystemKomonDataInfo(ByVal userContext As UserContextData) As SubSystemKomonSearchData
            Return DirectCast(Invoke(userContext, "GetSubSystemKomonDataInfo"), SubSystemKomonSearchData)
        End Function

        ''' <summary>
        ''' A Nothing result means no context for that internal ID and subsystem reached the client.
        ''' </summary>
        Public Function GetSubSystemUserContext(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String) As UserContextData
            Return DirectCast(Invoke(userContext, "GetSubSystemUserContext", naibuID, subSystemID), UserContextData)
        End Function

        Public Function GetSubSystemUserContextbyJigyoNendoisMatch(ByVal userContext As UserContextData, ByVal subSystemID As String) As UserContextData
            Return DirectCast(Invoke(userContext, "GetSubSystemUserContextbyJigyoNendoisMatch", subSystemID), UserContextData)
        End Function

        ''' <summary>
        ''' CStr keeps a Nothing result as Nothing, not an empty string.
        ''' </summary>
        Public Function GetKomonsakiID(ByVal userContext As UserContextData, ByVal naibuID As Integer) As String
            Return CStr(Invoke(userContext, "GetKomonsakiID", naibuID))
        End Function

        ''' <summary>
        ''' The result must be a DataSet or a subclass of it, otherwise DirectCast throws.
        ''' </summary>
        Public Function GetKomonsakiValue(ByVal userContext As UserContextData) As DataSet
            Return DirectCast(Invoke(userContext, "GetKomonsakiValue"), DataSet)
        End Function

    End Class

    ''' <summary>画面から使う顧問先のユーザーコンテキストの取得</summary>
    Public NotInheritable Class FwkKomonsakiUtil

        ''' <summary>
        ''' A private constructor allows no instances, so only the shared members are used.
        ''' </summary>
        Private Sub New()
        End Sub

        ''' <summary>
        ''' ユーザーコンテキストの顧問先の、指定サブシステムで事業年度が一致するデータのユーザーコンテキスト（なければ Nothing）
        ''' </summary>
        Public Shared Function GetSubSystemUserContextbyJigyoNendoisMatch(ByVal userContext As UserContextData, ByVal subSystemID As String) As UserContextData
            ' Holds no state. A new gateway is made on every call, and a Nothing result is
            ' returned unchanged.
            Return New FwkKomonsakiUtilLogicGW().GetSubSystemUserContextbyJigyoNendoisMatch(userContext, subSystemID)
        End Function

    End Class

    ''' <summary>外部サービス（ひろば）へのログイン設定（FwkHirobaLogic を呼ぶ）</summary>
    Public Class FwkHirobaLogicGW
        Inherits ServiceGatewayBase

        Public Function GetLoginSetting(ByVal userContext As UserContextData, ByVal userID As String) As HirobaLoginData
            Return DirectCast(Invoke(userContext, "GetLoginSetting", userID), HirobaLoginData)
        End Function

    End Class

    ''' <summary>ユーザーの情報と設定（FwkUserInfoLogic を呼ぶ）</summary>
    Public Class FwkUserInfoLogicGW
        Inherits ServiceGatewayBase

        Public Function GetUserInfo(ByVal userContext As UserContextData, ByVal userID As String) As UserInfoResultData
            Return DirectCast(Invoke(userContext, "GetUserInfo", userID), UserInfoResultData)
        End Function

        ''' <summary>
        ''' DirectCast needs the result to be a UserInfoResultData array. Nothing stays Nothing
        ''' rather than becoming an empty array.
        ''' </summary>
        Public Function GetUserInfoListByKomonsakiPermission(ByVal userContext As UserContextData, ByVal komonsakiID As String, ByVal subSystemID As String, ByVal isKomonsakiUser As Boolean) As UserInfoResultData()
            Return DirectCast(Invoke(userContext, "GetUserInfoListByKomonsakiPermission", komonsakiID, subSystemID, isKomonsakiUser), UserInfoResultData())
        End Function

        ''' <summary>
        ''' CStr turns a numeric or other convertible result into its string form.
        ''' </summary>
        Public Function GetZaiUserSetteiMenuKbn(ByVal userContext As UserContextData) As String
            Return CStr(Invoke(userContext, "GetZaiUserSetteiMenuKbn"))
        End Function

        ''' <summary>
        ''' The Integer comes from CInt on the server's result, and Nothing becomes 0.
        ''' </summary>
        Public Function SetZaiUserSetteiMenuKbn(ByVal userContext As UserContextData, ByVal menuKbn As String) As Integer
            Return CInt(Invoke(userContext, "SetZaiUserSetteiMenuKbn", menuKbn))
        End Function

    End Class

    ''' <summary>フォルダー設定（FwkFolderSettingLogic を呼ぶ）</summary>
    Public Class FwkFolderSettingLogicGW
        Inherits ServiceGatewayBase

        Public Function GetFolderPath(ByVal userContext As UserContextData, ByVal folderKey As String) As String
            Return CStr(Invoke(userContext, "GetFolderPath", folderKey))
        End Function

    End Class

    ''' <summary>メッセージマスタ（FwkMessageInfoLogic を呼ぶ）</summary>
    Public Class FwkMessageInfoLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>メッセージID のタイトルと本文。引数は「置換キー, 値」の組</summary>
        Public Function GetMessageInfo(ByVal userContext As UserContextData, ByVal messageID As String, ByVal ParamArray args() As Object) As MessageInfoData
            ' The key/value pairs after messageID go to Invoke as one array argument, in the order
            ' they were given.
            Return DirectCast(Invoke(userContext, "GetMessageInfo", messageID, args), MessageInfoData)
        End Function

    End Class

    ''' <summary>固定ガイド（FwkFixGuideLogic を呼ぶ）</summary>
    Public Class FwkFixGuideLogicGW
        Inherits ServiceGatewayBase

        Public Function GetGuideData(ByVal userContext As UserContextData, ByVal formID As String) As FixGuideData
            Return DirectCast(Invoke(userContext, "GetGuideData", formID), FixGuideData)
        End Function

    End Class

    ''' <summary>サブシステムのバージョン（FwkVersionControlLogic を呼ぶ）</summary>
    Public Class FwkVersionControlLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Returns the collection exactly as Invoke produced it. A Nothing result stays Nothing.
        ''' </summary>
        Public Function GetSubSystemVersionHistory(ByVal userContext As UserContextData, ByVal subSystemID As String) As VersionControlDataCollection
            Return DirectCast(Invoke(userContext, "GetSubSystemVersionHistory", subSystemID), VersionControlDataCollection)
        End Function

    End Class

    ''' <summary>アクセス権限とオプションライセンス（FwkAccessControllerLogic を呼ぶ）</summary>
    Public Class FwkAccessControllerLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' CBool reads a Nothing result as False, so a missing answer counts as no permission.
        ''' </summary>
        Public Function HasKomonsakiPermission(ByVal userContext As UserContextData, ByVal userID As String, ByVal naibuID As Integer) As Boolean
            Return CBool(Invoke(userContext, "HasKomonsakiPermission", userID, naibuID))
        End Function

    End Class

    ''' <summary>帳票一覧（FwkPrintShijiLogic を呼ぶ）</summary>
    Public Class FwkPrintShijiLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' groupCodes is passed as the untyped ArrayList. Its element types are not checked here.
        ''' </summary>
        Public Function GetReportList(ByVal userContext As UserContextData, ByVal groupCodes As ArrayList) As PrintShijiResultData
            Return DirectCast(Invoke(userContext, "GetReportList", groupCodes), PrintShijiResultData)
        End Function

    End Class

    ''' <summary>排他の登録・解除・確認（FwkExclusionLogic を呼ぶ）</summary>
    Public Class FwkExclusionLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' Takes the same arguments as ExclusionCheck but calls a different operation. The level
        ''' and retry flag go through unchanged.
        ''' </summary>
        Public Function ExclusionRegister(ByVal userContext As UserContextData, ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel, ByVal isRetry As Boolean) As ExclusionResultData
            Return DirectCast(Invoke(userContext, "ExclusionRegister", param, level, isRetry), ExclusionResultData)
        End Function

        ''' <summary>
        ''' Release takes isAll instead of a level.
        ''' </summary>
        Public Function ExclusionRelease(ByVal userContext As UserContextData, ByVal param As ExclusionResultData.ExclusionParameters, ByVal isAll As Boolean) As ExclusionResultData
            Return DirectCast(Invoke(userContext, "ExclusionRelease", param, isAll), ExclusionResultData)
        End Function

        ''' <summary>
        ''' All three exclusion calls return an ExclusionResultData for the caller to inspect.
        ''' </summary>
        Public Function ExclusionCheck(ByVal userContext As UserContextData, ByVal param As ExclusionResultData.ExclusionParameters, ByVal level As ExclusionResultData.ExclusionLevel, ByVal isRetry As Boolean) As ExclusionResultData
            Return DirectCast(Invoke(userContext, "ExclusionCheck", param, level, isRetry), ExclusionResultData)
        End Function

    End Class

    ''' <summary>照会用クエリー通知の読み出し（FwkQueryNotificationLogic を呼ぶ）</summary>
    Public Class FwkQueryNotificationLogicGW
        Inherits ServiceGatewayBase

        ''' <summary>
        ''' CLng turns a Nothing result into 0, which would make the polling baseline 0.
        ''' </summary>
        Public Function GetLastNotificationNo(ByVal userContext As UserContextData) As Long
            Return CLng(Invoke(userContext, "GetLastNotificationNo"))
        End Function

        ''' <summary>
        ''' Timer_Tick calls this once per channel on each tick, passing the shared m_LastNo as
        ''' lastNo.
        ''' </summary>
        Public Function GetNotifications(ByVal userContext As UserContextData, ByVal naibuID As Integer, ByVal subSystemID As String, ByVal identifier As String, ByVal lastNo As Long) As List(Of QueryNotificationData)
            Return DirectCast(Invoke(userContext, "GetNotifications", naibuID, subSystemID, identifier, lastNo), List(Of QueryNotificationData))
        End Function

    End Class

End Namespace
