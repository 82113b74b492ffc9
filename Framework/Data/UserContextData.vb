Namespace Jalnorex.Ixvorio.Framework.Data

    ''' <summary>
    ''' ログイン中の事務所・ユーザー・顧問先とサブシステムを表すコンテキスト。
    ''' 画面からサービスゲートウェイ、ビジネスロジック、DACへ第1引数として渡される。
    ''' </summary>
    <Serializable()>
    Public Class UserContextData

        ''' <summary>事務所ID</summary>
        Public Property JimushoID As String = String.Empty
        ''' <summary>サブシステムID（財務は "Zai"）</summary>
        Public Property SubSystemID As String = String.Empty
        ''' <summary>サブシステム名</summary>
        Public Property SubSystemName As String = String.Empty
        ''' <summary>サブシステムのバージョン（DACへデータバージョンとして渡される）</summary>
        Public Property SubSystemVersion As Integer
        ''' <summary>呼び出し元サブシステムID</summary>
        Public Property OwnerSubSystemID As String = String.Empty
        ''' <summary>呼び出し元サブシステムのバージョン</summary>
        Public Property OwnerSubSystemVersion As Integer
        ''' <summary>過年度データを扱っているか</summary>
        Public Property IsKanendo As Boolean
        ''' <summary>電子申告から呼ばれたか</summary>
        Public Property IsEtax As Boolean
        ''' <summary>ログイングループID</summary>
        Public Property LoginGroupID As String = String.Empty
        ''' <summary>グループID</summary>
        Public Property GroupID As String = String.Empty
        ''' <summary>ログインユーザー</summary>
        Public Property User As New UserInfo()
        ''' <summary>選択中の顧問先</summary>
        Public Property Komonsaki As New KomonsakiInfo()

        ''' <summary>ログインユーザー</summary>
        <Serializable()>
        Public Class UserInfo
            ''' <summary>ユーザーID</summary>
            Public Property UserID As String = String.Empty
            ''' <summary>顧問先ユーザーか</summary>
            Public Property IsKomonsakiUser As Boolean
            ''' <summary>グループ区分</summary>
            Public Property GroupKbn As Integer
        End Class

        ''' <summary>選択中の顧問先</summary>
        <Serializable()>
        Public Class KomonsakiInfo
            ''' <summary>顧問先内部ID</summary>
            Public Property NaibuID As Integer
            ''' <summary>顧問先コード</summary>
            Public Property KomonsakiID As String = String.Empty
            ''' <summary>顧問先名</summary>
            Public Property Name As String = String.Empty
            ''' <summary>顧問先区分</summary>
            Public Property Kubun As Integer
            ''' <summary>事業年度（開始）</summary>
            Public Property FromJigyoNendo As Date
            ''' <summary>事業年度（終了）</summary>
            Public Property ToJigyoNendo As Date
            ''' <summary>基本情報の事業年度（開始）</summary>
            Public Property FromBasicJigyoNendo As Date
            ''' <summary>基本情報の事業年度（終了）</summary>
            Public Property ToBasicJigyoNendo As Date
            ''' <summary>締日の月</summary>
            Public Property ShimebiMonth As Integer
            ''' <summary>締日の日</summary>
            Public Property ShimebiDay As Integer
            ''' <summary>複数選択</summary>
            Public Property MultiSelect As Boolean
            ''' <summary>業種区分</summary>
            Public Property BusinessKbn As Integer
        End Class

    End Class

End Namespace
