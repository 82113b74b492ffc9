' Reads the users of an office, decides client access from M_FwkKomonsakiPermission, updates a
' user's menu setting and reads a user's login settings for an outside service. The list query and
' the single-user check apply the same access rule. A client with no permission rows is open to
' every user of the office. A client that has rows is open only to the users listed there. Each
' method runs one parameterized statement through DacBase.
Namespace Jalnorex.Ixvorio.Framework.DataAccess

    ''' <summary>
    ''' 事務所のユーザー（M_FwkUser）と顧問先のアクセス権限（M_FwkKomonsakiPermission）、
    ''' ユーザーの外部サービスのログイン設定（M_FwkHirobaLogin）を読み書きする。
    ''' </summary>
    Public Class FwkUserInfoDac
        Inherits DacBase

        ''' <summary>ユーザー 1 人（なければ空のテーブル）</summary>
        Public Function SelectUser(ByVal jimushoID As String, ByVal userID As String) As DataTable
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@UserID", userID)
            Dim sql As String = "SELECT UserID, UserName, UserNameRyakusyo, ZaiUserSetteiMenuKbn FROM M_FwkUser WHERE JimushoID = @JimushoID AND UserID = @UserID"
            ' Only the first result table is returned; an unknown user gives no rows.
            Return ExecSelect(sql, params, CType(Nothing, GetDataSet)).Tables(0)
        End Function

        ''' <summary>
        ''' 顧問先にアクセスできるユーザー（ユーザーID 順）。
        ''' 権限の登録がない顧問先は事務所の全ユーザー、登録があれば登録されたユーザーだけ。
        ''' </summary>
        Public Function SelectUsersByKomonsakiPermission(ByVal jimushoID As String, ByVal komonsakiID As String) As DataTable
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@KomonsakiID", komonsakiID)
            ' The NOT EXISTS test checks whether the client has any permission rows at all; only
            ' when it does must the user appear among them. A client with no rows lists every
            ' user, and a client with rows for two users lists just those two.
            Dim sql As String = "SELECT u.UserID, u.UserName, u.UserNameRyakusyo FROM M_FwkUser u" &
                " WHERE u.JimushoID = @JimushoID" &
                " AND (NOT EXISTS (SELECT 1 FROM M_FwkKomonsakiPermission p WHERE p.JimushoID = @JimushoID AND p.KomonsakiID = @KomonsakiID)" &
                " OR EXISTS (SELECT 1 FROM M_FwkKomonsakiPermission p WHERE p.JimushoID = @JimushoID AND p.KomonsakiID = @KomonsakiID AND p.UserID = u.UserID))" &
                " ORDER BY u.UserID"
            Return ExecSelect(sql, params, CType(Nothing, GetDataSet)).Tables(0)
        End Function

        ''' <summary>
        ''' ユーザーが顧問先にアクセスできるか（権限の登録がない顧問先は全ユーザーが可、登録があれば登録されたユーザーだけ）
        ''' </summary>
        Public Function HasKomonsakiPermission(ByVal jimushoID As String, ByVal komonsakiID As String, ByVal userID As String) As Boolean
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@KomonsakiID", komonsakiID)
            params.Add("@UserID", userID)
            ' The CASE turns the access rule into 1 or 0, and the result is compared with 1.
            Dim sql As String = "SELECT CASE WHEN NOT EXISTS (SELECT 1 FROM M_FwkKomonsakiPermission WHERE JimushoID = @JimushoID AND KomonsakiID = @KomonsakiID)" &
                " OR EXISTS (SELECT 1 FROM M_FwkKomonsakiPermission WHERE JimushoID = @JimushoID AND KomonsakiID = @KomonsakiID AND UserID = @UserID) THEN 1 ELSE 0 END"
            Return Convert.ToInt32(ExecScalar(sql, params)) = 1
        End Function

        ''' <summary>ユーザー設定メニューの区分を更新する</summary>
        Public Function UpdateZaiUserSetteiMenuKbn(ByVal jimushoID As String, ByVal userID As String, ByVal menuKbn As String) As Integer
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@UserID", userID)
            params.Add("@ZaiUserSetteiMenuKbn", menuKbn)
            ' Only the row for the given office and user is changed; ExecUpdate's result is
            ' returned as is.
            Return ExecUpdate("UPDATE M_FwkUser SET ZaiUserSetteiMenuKbn = @ZaiUserSetteiMenuKbn WHERE JimushoID = @JimushoID AND UserID = @UserID", params)
        End Function

        ''' <summary>ユーザーの外部サービス（ひろば）のログイン設定（なければ空のテーブル）</summary>
        Public Function SelectHirobaLogin(ByVal jimushoID As String, ByVal userID As String) As DataTable
            Dim params As New ParameterCollection
            params.Add("@JimushoID", jimushoID)
            params.Add("@UserID", userID)
            Dim sql As String = "SELECT HirobaUserID, HirobaPassword FROM M_FwkHirobaLogin WHERE JimushoID = @JimushoID AND UserID = @UserID"
            ' Only the first result table is returned; a user without settings gives no rows.
            Return ExecSelect(sql, params, CType(Nothing, GetDataSet)).Tables(0)
        End Function

    End Class

End Namespace
