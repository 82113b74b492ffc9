''' <summary>
''' Plain result holder; all three properties start as Nothing until a caller sets them.
''' </summary>
Public Class ZaiFwFintechAnalysisAddImageResultModel
#Region "コンストラクタ"

#End Region

#Region "プロパティ"

    ''' <summary>
    ''' イメージリストキー
    ''' </summary>
    ''' <returns></returns>
    Public Property ImageKey As String
    ''' <summary>
    ''' 結果コード
    ''' </summary>
    ''' <returns></returns>
    Public Property ReturnCode As String
    ''' <summary>
    ''' メッセージ
    ''' </summary>
    ''' <returns></returns>
    Public Property ReturnMessage As String
#End Region

End Class
