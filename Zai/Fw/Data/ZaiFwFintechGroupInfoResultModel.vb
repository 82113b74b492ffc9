''' <summary>
''' グループ情報APIレスポンス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechGroupInfoResultModel
    ''' <summary>
    ''' グループID
    ''' </summary>
    ''' <returns>例:xxxx</returns>
    Public Property GroupID As String
    ''' <summary>
    ''' グループ区分
    ''' </summary>
    ''' <returns>1:事業所登録　2:顧問先登録</returns>
    Public Property GroupKbn As String
    ''' <summary>
    ''' グループ名
    ''' </summary>
    ''' <returns>例:xxxx</returns>
    Public Property GroupName As String
End Class
