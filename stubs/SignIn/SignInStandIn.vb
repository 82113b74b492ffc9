' Stand-in for the sign-in service, written for this project: the real sign-in belongs to the
' office's host program, which is not part of this program. It checks no password and hands back
' the user ID it was given, so the start can build the user context.

''' <summary>
''' サインインの代替
''' </summary>
Public NotInheritable Class SignInStandIn

    Private Sub New()
    End Sub

    ''' <summary>
    ''' サインインしたユーザーのIDを返す
    ''' </summary>
    ''' <param name="userID">ユーザーID</param>
    Public Shared Function SignIn(ByVal userID As String) As String
        If String.IsNullOrEmpty(userID) Then Throw New ArgumentException("ユーザーIDが設定されていません。", NameOf(userID))
        Return userID
    End Function

End Class
