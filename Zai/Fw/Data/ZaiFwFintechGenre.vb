''' <summary>
''' ジャンルリストモデル
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechGenre
    ''' <summary>
    ''' カテゴリID
    ''' </summary>
    ''' <returns>例:1</returns>
    Public Property CategoryID As String
    ''' <summary>
    ''' ジャンルID
    ''' </summary>
    ''' <returns>例:1xxxx</returns>
    Public Property GenreID As String
    ''' <summary>
    ''' ジャンル名
    ''' </summary>
    ''' <returns></returns>
    Public Property GenreName As String
    ''' <summary> 
    ''' 並び順
    ''' </summary>
    ''' <returns></returns>
    Public Property Sort As Int32
    ''' <summary>
    ''' 状態
    ''' </summary>
    ''' <returns></returns>
    Public Property Active As Int32
    ''' <summary>
    ''' 変更日付
    ''' </summary>
    ''' <returns></returns>
    Public Property Modified As DateTime
End Class
