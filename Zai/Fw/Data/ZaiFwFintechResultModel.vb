''' <summary>
''' iBOX-API用リクエストデータを返却するクラス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechResultModel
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
