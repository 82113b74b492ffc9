' Adds one extra delete, keyed by JimushoID and KamokuTaikeiNaibuID, to the inherited
' ZaiDacInterface contract. It takes the same optional connection, transaction and data-version
' parameters as the inherited members. Any implementer must supply the five inherited members plus
' this one.
Imports Framework.DataAccess
Public Interface ZaiDacGenponInterface
    Inherits ZaiDacInterface

    ''' <summary>基本科目に対する計上科目データの削除処理</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="KamokuTaikeiNaibuID">科目体系内部ID</param>
    ''' <param name="con">データベース接続オブジェクト(省略可）</param>
    ''' <param name="trans">データベースでの処理のトランザクション(省略可）</param>
    ''' <param name="DataVersion">データバージョン（省略可）</param>
    ''' <returns>削除レコード数</returns>
    Function GenponDeleteInfo(ByVal JimushoID As String, ByVal KamokuTaikeiNaibuID As Integer, Optional ByVal con As SqlClient.SqlConnection = Nothing, Optional ByVal trans As SqlClient.SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

End Interface
