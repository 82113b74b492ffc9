''' <summary>
''' Reports additional learning: the support service's group, client-group and user IDs, the user
''' kind, the number of items added, and the server-assigned image key.
''' </summary>
Public Class ZaiFwFintechAnalysisAddCountModel
#Region "コンストラクタ"

#End Region

#Region "プロパティ"

    '会計帳票サポートのグループID
    Public Property GroupID As String
    '会計帳票サポートの顧問先ID
    Public Property KomonsakiGroupID As String
    '会計帳票サポートのユーザID
    Public Property UserID As String

    '会計帳票サポートのユーザ種類
    Public Property UserType As String

    '追加学習の数
    Public Property Count As Integer

    '証憑イメージキー(会計帳票サポートサーバで採番)
    Public Property ImageKey As String

#End Region

End Class
