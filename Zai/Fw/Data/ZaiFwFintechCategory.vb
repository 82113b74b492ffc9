''' <summary>
''' カテゴリリストモデル
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechCategory
    ''' <summary>
    ''' カテゴリID
    ''' </summary>
    ''' <returns></returns>
    Public Property CategoryID As String
    ''' <summary>
    ''' カテゴリ名
    ''' </summary>
    ''' <returns></returns>
    Public Property CategoryName As String
    ''' <summary>
    ''' 収支区分
    ''' </summary>
    ''' <returns></returns>
    Public Property Mode As String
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
