''' <summary>
''' FormPost結果用レスポンスファイルモデル
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechFormPostFile
    ''' <summary>
    ''' フォルダID
    ''' </summary>
    ''' <returns></returns>
    Public Property FolderID As String
    ''' <summary>
    ''' ファイルID
    ''' </summary>
    ''' <returns></returns>
    Public Property FileID As String
    ''' <summary>
    ''' ファイルタイトル
    ''' </summary>
    ''' <returns></returns>
    Public Property FileTitle As String
    ''' <summary>
    ''' ファイルコメント
    ''' </summary>
    ''' <returns></returns>
    Public Property FileComment As String
    ''' <summary>
    ''' ファイル名
    ''' </summary>
    ''' <returns></returns>
    Public Property FileName As String
    ''' <summary>
    ''' 拡張子
    ''' </summary>
    ''' <returns></returns>
    Public Property Extension As String
    ''' <summary>
    ''' サムネイル用URL
    ''' </summary>
    ''' <returns></returns>
    Public Property ThumbnailUrl As String
    ''' <summary>
    ''' ファイルURL
    ''' </summary>
    ''' <returns></returns>
    Public Property FileUrl As String
    ''' <summary>
    ''' Hash値
    ''' </summary>
    ''' <returns></returns>
    Public Property Hash As String

End Class
