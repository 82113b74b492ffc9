''' <summary>
''' FormPost結果用レスポンスモデル
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechFormPostResultModel
    ''' <summary>
    ''' 設定ファイルリスト
    ''' </summary>
    ''' <returns></returns>
    Public Property Files As List(Of ZaiFwFintechFormPostFile)
    ''' <summary>
    ''' リターンコード
    ''' </summary>
    ''' <returns></returns>
    Public Property ReturnCode As String
    ''' <summary>
    ''' リターンメッセージ
    ''' </summary>
    ''' <returns></returns>
    Public Property ReturnMessage As String

End Class
