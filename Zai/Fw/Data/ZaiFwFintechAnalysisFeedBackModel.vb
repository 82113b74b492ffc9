''' <summary>
''' Pairs the analysis result returned by the AI server with the result after the user's edits. Both
''' are keyed by the group, client group, industry code and image key.
''' </summary>
Public Class ZaiFwFintechAnalysisFeedBackModel
    '会計帳票サポートのグループID
    Public Property GroupID As String
    '会計帳票サポートの顧問先ID
    Public Property KomonsakiGroupID As String
    '会計帳票サポートの業種コード
    Public Property IndustryCD As String
    '証憑イメージキー
    Public Property ImageKey As String

    '仕訳情報
    ''//AIサーバーからの結果
    Public Property InputData As ZaiFwFintechAnalysisResultModel

    ''//利用者の操作でのデータ
    Public Property OutputData As ZaiFwFintechAnalysisResultModel
End Class
