''' <summary>
''' マネーリストモデル
''' </summary>
''' <remarks></remarks>
Public Class ZaiFwFintechMoney
    ''' <summary>
    ''' マネーID  新規登録時不要、更新時必須 ※フィンテック側で発行
    ''' </summary>
    Public Property MoneyID As String
    ''' <summary>
    ''' 支払日 （年月日）
    ''' </summary>
    ''' <returns></returns>
    Public Property MoneyDate As DateTime
    ''' <summary>
    ''' 収支区分
    ''' </summary>
    ''' <returns></returns>
    Public Property Mode As String
    ''' <summary>
    ''' カテゴリID
    ''' </summary>
    ''' <returns></returns>
    Public Property CategoryID As String
    ''' <summary>
    ''' ジャンルID
    ''' </summary>
    ''' <returns></returns>
    Public Property GenreID As String
    ''' <summary>
    ''' 引落元口座ID
    ''' </summary>
    ''' <returns></returns>
    Public Property FromAccountID As String
    ''' <summary>
    ''' 送り先口座ID
    ''' </summary>
    ''' <returns></returns>
    Public Property ToAccountID As String
    ''' <summary>
    ''' 支払先
    ''' </summary>
    ''' <returns></returns>
    Public Property PlaceName As String
    ''' <summary>
    ''' 品目
    ''' </summary>
    ''' <returns></returns>
    Public Property ItemName As String
    ''' <summary>
    ''' 金額
    ''' </summary>
    ''' <returns></returns>
    Public Property Amount As Decimal
    ''' <summary>
    ''' メモ
    ''' </summary>
    ''' <returns></returns>
    Public Property Comment As String
    ''' <summary>
    ''' 状態
    ''' </summary>
    ''' <returns>例:5000　削除された場合は4000となる</returns>
    Public Property Active As Int32
    ''' <summary>
    ''' 変更日付
    ''' </summary>
    ''' <returns>例:2021/02/01 xx:xx:xx</returns>
    Public Property Modified As DateTime
End Class
