''' <summary>
''' 名寄せマッチングリクエストレスポンス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechDaemonNameMatchResult
    ''' <summary>
    ''' レスポンスステータス
    ''' </summary>
    ''' <returns></returns>
    Public Property status As String
    ''' <summary>
    ''' 名寄せマッチング件数
    ''' </summary>
    ''' <returns></returns>
    Public Property count As Int32

End Class
