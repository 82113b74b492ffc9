''' <summary>
''' カテゴリリスト取得APIレスポンス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechCategoryListResultModel
    ''' <summary>
    ''' カテゴリリストモデル
    ''' </summary>
    ''' <returns></returns>
    Public Property Categories As List(Of ZaiFwFintechCategory)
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
