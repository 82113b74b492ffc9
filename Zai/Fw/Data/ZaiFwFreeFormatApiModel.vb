''' <summary>
''' 自由形式関連GetUrlResultモデル
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFreeFormatApiModel
    ''' <summary>
    ''' リターンコード
    ''' </summary>
    ''' <returns></returns>
    Public Property ReturnCode As String = "00"
    ''' <summary>
    ''' リターンメッセージ
    ''' </summary>
    ''' <returns></returns>
    Public Property ReturnMessage As String = String.Empty
    ''' <summary>
    ''' 遷移URL
    ''' </summary>
    ''' <returns></returns>
    Public Property Url As String
End Class
