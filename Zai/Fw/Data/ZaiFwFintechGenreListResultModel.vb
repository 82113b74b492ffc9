''' <summary>
''' ジャンルリスト取得APIレスポンス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechGenreListResultModel
    ''' <summary>
    ''' ジャンルリストモデル
    ''' </summary>
    ''' <returns></returns>
    Public Property Genres As List(Of ZaiFwFintechGenre)
    ''' <summary>
    ''' リターンコード
    ''' </summary>
    ''' <returns>00:通常登録　30:更新　99:エラー発生時</returns>
    Public Property ReturnCode As String
    ''' <summary>
    ''' リターンメッセージ
    ''' </summary>
    ''' <returns></returns>
    Public Property ReturnMessage As String
End Class
