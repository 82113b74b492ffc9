''' <summary>
''' 顧問先登録状況確認リクエスト用レスポンスモデル
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechInfoResultModel
    ''' <summary>
    ''' フィンテックグループID
    ''' </summary>
    ''' <returns></returns>
    Public Property FintechGroupID As String
    ''' <summary>
    ''' 銀行契約
    ''' </summary>
    ''' <returns></returns>
    Public Property BankContract As Boolean
    ''' <summary>
    ''' レシート契約
    ''' </summary>
    ''' <returns></returns>
    Public Property ReceiptContract As Boolean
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
