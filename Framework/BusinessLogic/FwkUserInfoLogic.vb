' Reads the office's users from FwkUserInfoDac and maps rows to result objects, with fallbacks
' when a user or a column is missing. ToUserInfo is the one row-to-object mapping, shared by the
' single-user and list lookups. The menu-setting getter and setter both key on the logged-in user
' from the context. FwkHirobaLogic reads one user's login setting for the external service in the
' same way.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess

Namespace Jalnorex.Ixvorio.Framework.BusinessLogic

    ''' <summary>
    ''' 事務所のユーザーの情報と設定
    ''' </summary>
    Public Class FwkUserInfoLogic
        Inherits BusinessLogicBase

        ''' <summary>ユーザー設定メニューの区分の既定値（"0"：標準）</summary>
        Private Const DefaultMenuKbn As String = "0"

        ''' <summary>ユーザーの情報（登録がなければユーザーID だけ入れたもの）</summary>
        Public Function GetUserInfo(ByVal userContext As UserContextData, ByVal userID As String) As UserInfoResultData
            Dim table As DataTable = New FwkUserInfoDac().SelectUser(userContext.JimushoID, userID)
            ' An unknown user still returns an object that holds only the ID, and a Nothing ID
            ' becomes an empty string.
            If table.Rows.Count = 0 Then Return New UserInfoResultData With {.UserID = If(userID, String.Empty)}
            Return ToUserInfo(table.Rows(0))
        End Function

        ''' <summary>顧問先にアクセスできるユーザーの一覧（ユーザーID 順）</summary>
        Public Function GetUserInfoListByKomonsakiPermission(ByVal userContext As UserContextData, ByVal komonsakiID As String, ByVal subSystemID As String, ByVal isKomonsakiUser As Boolean) As UserInfoResultData()
            ' Only the office and client code reach the query. The order follows the DAC result,
            ' and no rows give an empty array, not Nothing.
            Dim table As DataTable = New FwkUserInfoDac().SelectUsersByKomonsakiPermission(userContext.JimushoID, komonsakiID)
            Dim result As New List(Of UserInfoResultData)
            For Each row As DataRow In table.Rows
                result.Add(ToUserInfo(row))
            Next
            Return result.ToArray()
        End Function

        ''' <summary>ログインユーザーのユーザー設定メニューの区分（"1"：選択式）。登録がなければ "0"</summary>
        Public Function GetZaiUserSetteiMenuKbn(ByVal userContext As UserContextData) As String
            Dim table As DataTable = New FwkUserInfoDac().SelectUser(userContext.JimushoID, userContext.User.UserID)
            ' A missing user row and a null column both fall back to DefaultMenuKbn.
            If table.Rows.Count = 0 OrElse table.Rows(0).IsNull("ZaiUserSetteiMenuKbn") Then Return DefaultMenuKbn
            Return Convert.ToString(table.Rows(0)("ZaiUserSetteiMenuKbn"))
        End Function

        ''' <summary>ログインユーザーのユーザー設定メニューの区分を保存する</summary>
        Public Function SetZaiUserSetteiMenuKbn(ByVal userContext As UserContextData, ByVal menuKbn As String) As Integer
            ' Returns the DAC's integer result unchanged.
            Return New FwkUserInfoDac().UpdateZaiUserSetteiMenuKbn(userContext.JimushoID, userContext.User.UserID, menuKbn)
        End Function

        Private Shared Function ToUserInfo(ByVal row As DataRow) As UserInfoResultData
            ' Null names become empty strings, and Convert.ToString also turns a DBNull UserID
            ' into an empty string.
            Return New UserInfoResultData With {
                .UserID = Convert.ToString(row("UserID")),
                .UserName = If(row.IsNull("UserName"), String.Empty, Convert.ToString(row("UserName"))),
                .UserNameRyakusyo = If(row.IsNull("UserNameRyakusyo"), String.Empty, Convert.ToString(row("UserNameRyakusyo")))}
        End Function

    End Class

    ''' <summary>
    ''' 外部サービス（ひろば）へのログイン設定
    ''' </summary>
    Public Class FwkHirobaLogic
        Inherits BusinessLogicBase

        ''' <summary>ユーザーのログイン設定（未設定なら空文字のもの）</summary>
        Public Function GetLoginSetting(ByVal userContext As UserContextData, ByVal userID As String) As HirobaLoginData
            Dim result As New HirobaLoginData
            Dim table As DataTable = New FwkUserInfoDac().SelectHirobaLogin(userContext.JimushoID, userID)
            If table.Rows.Count > 0 Then
                Dim row As DataRow = table.Rows(0)
                ' Null columns keep the empty-string defaults of HirobaLoginData, so to the caller
                ' a missing row looks the same as missing values.
                If Not row.IsNull("HirobaUserID") Then result.HirobaUserID = Convert.ToString(row("HirobaUserID"))
                If Not row.IsNull("HirobaPassword") Then result.HirobaPassword = Convert.ToString(row("HirobaPassword"))
            End If
            Return result
        End Function

    End Class

End Namespace
