''' <summary>
''' マネーリスト取得APIレスポンス
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechMoneyListResultModel
    ''' <summary>
    ''' マネーリストモデル
    ''' </summary>
    ''' <returns></returns>
    Public Property Monies As List(Of ZaiFwFintechMoney)
    ''' <summary>
    ''' リターンコード
    ''' </summary>
    ''' <returns>00:通常登録　30:更新　99:エラー発生時</returns>
    Public Property ReturnCode As String
    ''' <summary>
    ''' リターンメッセージ
    ''' </summary>
    ''' <returns></returns>
    Public Property ReturnMessage As String
End Class
