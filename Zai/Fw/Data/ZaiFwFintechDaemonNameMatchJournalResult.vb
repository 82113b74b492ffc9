''' <summary>
''' 名寄せ用仕訳データ取得結果
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechDaemonNameMatchJournalResult
    ''' <summary>
    ''' レスポンスステータス
    ''' </summary>
    ''' <returns></returns>
    Public Property status As String
    ''' <summary>
    ''' 仕訳データの件数
    ''' </summary>
    ''' <returns></returns>
    Public Property count As Int32

End Class
