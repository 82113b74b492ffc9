''' <summary>
''' 仕訳入力画面の月のロック(他ユーザー使用中)の状態
''' </summary>
Public NotInheritable Class ZaiFwUILockUtil

    Private Sub New()
    End Sub

    ''' <summary>起動時の月のロック状態(確定月はロックなし、他ユーザーが使用中の月はロック)</summary>
    Public Enum LockCheck
        UnLock = 0
        Lock = 1
    End Enum

End Class

''' <summary>起動時に記録した月の状態</summary>
Public Enum StartupLockState
    ''' <summary>他ユーザーが編集中(起動時にロックとして記録した月)</summary>
    ANOTHER_USER_EDIT = ZaiFwUILockUtil.LockCheck.Lock
End Enum
