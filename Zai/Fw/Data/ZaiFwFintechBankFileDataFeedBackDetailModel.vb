''' <summary>
''' 銀行ファイルデータフィードバックリクエスト受付用行データ
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechBankFileDataFeedBackDetailModel
    ''' <summary>
    ''' キーワード
    ''' </summary>
    ''' <returns></returns>
    Public Property Keyword As String
    ''' <summary>
    ''' 科目コード
    ''' </summary>
    ''' <returns></returns>
    Public Property KamokuCode As String
End Class
