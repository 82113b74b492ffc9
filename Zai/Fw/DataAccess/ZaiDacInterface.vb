Imports System.Data.SqlClient
Imports Framework.DataAccess
''' <summary>
''' This is the contract shared by the Zai table classes. Each implementation selects and deletes by
''' office ID and NaibuID only, and reports its typed DataSet name through TypeDataSetId. Narrower
''' keys such as KiKbn or SetteiKbn live in overloads outside this contract. Every member takes
''' optional con and trans, so each method must work both with and without a caller's connection.
''' </summary>
Public Interface ZaiDacInterface
    ''' <summary>データセットID取得プロパティ</summary>
    ReadOnly Property TypeDataSetId() As String

    ''' <summary>データセット情報取得</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">データベース接続オブジェクト(省略可）</param>
    ''' <param name="trans">データベースでの処理のトランザクション(省略可）</param>
    ''' <param name="DataVersion">データバージョン（省略可）</param>
    ''' <returns>データセット</returns>
    Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As DataSet

    ''' <summary>データの削除処理</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">データベース接続オブジェクト(省略可）</param>
    ''' <param name="trans">データベースでの処理のトランザクション(省略可）</param>
    ''' <param name="DataVersion">データバージョン（省略可）</param>
    ''' <returns>削除レコード数</returns>
    Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer

    ''' <summary>データの登録</summary>
    ''' <param name="ds">更新データ</param>
    ''' <param name="con">データベース接続オブジェクト(省略可）</param>
    ''' <param name="trans">データベースでの処理のトランザクション(省略可）</param>
    ''' <returns>レコード更新数</returns>
    ''' <param name="DataVersion">データバージョン（規定値：PubConstClass.DataVersionCheckModeの通常モード）</param>
    Function InsertInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer

    ''' <summary>データの更新（ブリッジ）</summary>
    ''' <param name="ds">更新データ</param>
    ''' <param name="con">データベース接続オブジェクト(省略可）</param>
    ''' <param name="trans">データベースでの処理のトランザクション(省略可）</param>
    ''' <param name="DataVersion">データバージョンチェック（規定値：PubConstClass.DataVersionCheckModeの通常モード）</param>
    ''' <returns>レコード更新数</returns>
    Function UpdateInfo(ByVal ds As DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer

End Interface
