' Returns the result of registering or checking a lock. CheckResult says whether the lock was
' taken, the nested enum names how wide the lock is, and the nested structure holds the key values
' that identify it. SetExclusionParameter copies the session-dependent parts of that key from a
' UserContextData. The GUID and function ID are left for the caller to set. The class implements
' IDisposable so it can be used in a Using block, but Dispose releases nothing.
Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' 排他制御（ロック登録・確認）の結果
    ''' </summary>
    <Serializable()>
    Public Class ExclusionResultData
        Inherits ResultData
        Implements IDisposable

        ''' <summary>排他の範囲</summary>
        Public Enum ExclusionLevel
            ''' <summary>排他しない</summary>
            None = 0
            ''' <summary>システム全体</summary>
            SystemLevel = 1
            ''' <summary>サブシステム</summary>
            SubSystem = 2
            ''' <summary>サブメニュー</summary>
            SubMenuMode = 3
            ''' <summary>顧問先</summary>
            Komonsaki = 4
            ''' <summary>業務</summary>
            Business = 5
            ''' <summary>ユーザー</summary>
            User = 6
            ''' <summary>合議</summary>
            Gougi = 7
            ''' <summary>財務決算日確定</summary>
            ZaiKesshubiKakutei = 8
            ''' <summary>ファイル</summary>
            file = 9
            ''' <summary>ID単位</summary>
            Ids = 10
            ''' <summary>中位</summary>
            Medium = 11
            ''' <summary>レベル4</summary>
            ExclusionLevel_4 = 12
            ''' <summary>その他</summary>
            Other = 13
            ''' <summary>顧問先内部ID 単位</summary>
            NaibuidExclusion = 14
        End Enum

        ''' <summary>排他のキー情報</summary>
        <Serializable()>
        Public Structure ExclusionParameters
            ''' <summary>排他を識別するGUID</summary>
            Public ExclusionGuid As String
            ''' <summary>事務所ID</summary>
            Public JimushoID As String
            ''' <summary>ユーザーID</summary>
            Public UserID As String
            ''' <summary>顧問先内部ID</summary>
            Public NaibuID As Integer
            ''' <summary>基本情報の年度（開始）</summary>
            Public FromNendo As Date
            ''' <summary>基本情報の年度（終了）</summary>
            Public ToNendo As Date
            ''' <summary>システムの年度（開始）</summary>
            Public SystemFromNendo As Date
            ''' <summary>システムの年度（終了）</summary>
            Public SystemToNendo As Date
            ''' <summary>サブシステムID</summary>
            Public SubSystemID As String
            ''' <summary>詳細機能ID</summary>
            Public DetailesFuncID As String
        End Structure

        ''' <summary>排他が取れた（他に使用者がいない）とき True</summary>
        Public Property CheckResult As Boolean

        ''' <summary>
        ''' ユーザーコンテキストの事務所・ユーザー・顧問先・年度とサブシステムを排他キーに入れて返す
        ''' （GUID と詳細機能ID はそのまま）
        ''' </summary>
        Public Function SetExclusionParameter(ByVal param As ExclusionParameters, ByVal userContext As UserContextData) As ExclusionParameters
            ' ExclusionParameters is a structure passed ByVal, so this method changes only its own
            ' copy. The caller's variable stays unchanged unless the caller uses the return value.
            param.JimushoID = userContext.JimushoID
            ' User and Komonsaki are read from the context without any check, so both must be
            ' filled in before this call.
            param.UserID = userContext.User.UserID
            param.NaibuID = userContext.Komonsaki.NaibuID
            ' The basic-information year range (Basic) goes into FromNendo/ToNendo, and the system
            ' year range goes into SystemFromNendo/SystemToNendo. They are separate parts of the
            ' key, so swapping them would give a different lock key.
            param.FromNendo = userContext.Komonsaki.FromBasicJigyoNendo
            param.ToNendo = userContext.Komonsaki.ToBasicJigyoNendo
            param.SystemFromNendo = userContext.Komonsaki.FromJigyoNendo
            param.SystemToNendo = userContext.Komonsaki.ToJigyoNendo
            param.SubSystemID = userContext.SubSystemID
            ' Fields this method does not set, ExclusionGuid and DetailesFuncID, keep the values
            ' they had in param.
            Return param
        End Function

        ''' <summary>何も保持しないので処理なし</summary>
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

    End Class

End Namespace
