' Reads, inserts, updates and deletes rows of M_ZaiCFChoseiInputKbnName, keyed by office
' (JimushoID) and ChoseiInputKbn. Each query builds parameterized SQL and runs it through
' ZaiDacBase's ExecSelect or ExecDelete. It uses the caller's connection and transaction only when
' a connection is passed. Selects fill a typed ZaiCFChoseiInputKbnNameData set made by
' GetZaiCFChoseiInputKbnNameSet. The two SelectInfo overloads, like the two DeleteInfo overloads,
' differ only in whether the second argument is an Integer or a String, so the compile-time type
' of that argument picks the office-wide or the single-key form.
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data
Imports System.Data.SqlClient
Imports System

''' <summary>
''' M_ZaiCFChoseiInputKbnName DAC 用モジュール
''' </summary>
''' <remarks>
''' YYYY/MM/DD 更新者　　　：　更新内容
'''</remarks>
Public Class ZaiCFChoseiInputKbnNameDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' ＤataSetIDを返す
    ''' </summary>
    ''' <returns>ZaiCFChoseiInputKbnNameData用のDataSetのID</returns>
    ''' <remarks></remarks>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            ' The string equals the name of the typed DataSet class that
            ' GetZaiCFChoseiInputKbnNameSet creates.
            Return "ZaiCFChoseiInputKbnNameData"
        End Get
    End Property

    ''' <summary>
    ''' 財務キャッシュフロー調整入力区分名称マスタテーブルの複数レコードを取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>DataSetオブジェクト</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet Implements ZaiDacInterface.SelectInfo
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Filters on JimushoID only, returning every ChoseiInputKbn row of the office.
        sql += "SELECT * "
        sql += "FROM M_ZaiCFChoseiInputKbnName "
        sql += "where JimushoID = @JimushoID "
        sql += "ORDER BY "
        sql += "JimushoID"

        ' @JimushoID is the only parameter added because it is the only placeholder in this SQL.
        prms.Add("@JimushoID", JimushoID)

        ' Pass con and trans to read within the caller's transaction; otherwise the base class
        ' runs the query with DataVersion alone.
        If con Is Nothing Then
            SelectInfo = ExecSelect(sql, prms, AddressOf GetZaiCFChoseiInputKbnNameSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sql, prms, AddressOf GetZaiCFChoseiInputKbnNameSet, DataVersion)
        End If

    End Function

    ''' <summary>
    ''' 財務キャッシュフロー調整入力区分名称マスタテーブルの１レコードを取得する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="ChoseiInputKbn">調整入力区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>DataSetオブジェクト</returns>
    ''' <remarks></remarks>
    Public Overloads Function SelectInfo(ByVal JimushoID As String, ByVal ChoseiInputKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As DataSet
        ' This overload is chosen when the second argument is typed String. An Integer argument,
        ' such as a numeric literal, goes to the office-wide SelectInfo instead.
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiCFChoseiInputKbnName "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        ' Adds ChoseiInputKbn so only the rows for that one key within the office come back.
        sql += "ChoseiInputKbn = @ChoseiInputKbn "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "ChoseiInputKbn"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@ChoseiInputKbn", ChoseiInputKbn)

        If con Is Nothing Then
            SelectInfo = ExecSelect(sql, prms, AddressOf GetZaiCFChoseiInputKbnNameSet, DataVersion)
        Else
            SelectInfo = ExecSelect(con, trans, sql, prms, AddressOf GetZaiCFChoseiInputKbnNameSet, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' Stringをキーにした新しい DataSet オブジェクトを作成する
    ''' </summary>
    ''' <returns>新規生成された DataSet オブジェクト</returns>
    ''' <remarks></remarks>
    Private Function GetZaiCFChoseiInputKbnNameSet() As DataSet
        ' Factory delegate for both selects, so each result is a fresh typed
        ' ZaiCFChoseiInputKbnNameData set.
        Dim ds As DataSet = New ZaiCFChoseiInputKbnNameData()
        ' Makes DataSet string comparisons case-sensitive, so ChoseiInputKbn values differing only
        ' in letter case stay distinct.
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>
    ''' 一括追加。INSERT SQL 文を発行し、新しい行をデータベースに追加します。
    ''' </summary>
    ''' <param name="ds">行を追加するのに使用する DataSet</param>
    ''' <param name="con">使用する SqlConnection</param>
    ''' <param name="trans">使用する SqlTransaction</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>挿入された行の数</returns>
    ''' <remarks></remarks>
    Public Overrides Function InsertInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' Uses the plain base insert, as ZaiBunsanControlDac does, not the bulk-copy variant.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' UPDATE SQL 文を発行し、DataSet の変更をデータベースに適用します。
    ''' </summary>
    ''' <param name="ds">更新するのに使用する DataSet</param>
    ''' <param name="con">使用する SqlConnection</param>
    ''' <param name="trans">使用する SqlTransaction</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>更新された行の数</returns>
    ''' <remarks></remarks>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet, _
        Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
        Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        ' Pass-through to the base update; the rows written are those changed in the caller's
        ' DataSet.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 財務キャッシュフロー調整入力区分名称テーブルの指定された条件のレコードを削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Removes every row of the office, since the statement's only condition is JimushoID.
        sql += "DELETE FROM M_ZaiCFChoseiInputKbnName "
        sql += "WHERE (JimushoID = @JimushoID) "
        prms.Add("@JimushoID", JimushoID)

        ' Passing con and trans lets this delete commit or roll back together with the caller's
        ' other work.
        If con Is Nothing Then
            DeleteInfo = ExecDelete(sql, prms, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sql, prms, DataVersion)
        End If
    End Function

    ''' <summary>
    ''' 財務キャッシュフロー調整入力区分名称テーブルの指定された条件のレコードを削除する
    ''' </summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="ChoseiInputKbn">調整入力区分</param>
    ''' <param name="con">コネクション</param>
    ''' <param name="trans">トランザクション</param>
    ''' <param name="DataVersion">データバージョン</param>
    ''' <returns>処理件数</returns>
    ''' <remarks></remarks>
    Public Overloads Function DeleteInfo(ByVal JimushoID As String, ByVal ChoseiInputKbn As String, _
                                         Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Integer = 0) As Integer
        Dim prms As ParameterCollection = New ParameterCollection()
        Dim sql As String = ""
        ' Deletes only the rows for the one JimushoID and ChoseiInputKbn pair; both values are
        ' bound as String parameters.
        sql += "DELETE FROM M_ZaiCFChoseiInputKbnName "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(ChoseiInputKbn = @ChoseiInputKbn)"

        prms.Add("@JimushoID", JimushoID)
        prms.Add("@ChoseiInputKbn", ChoseiInputKbn)

        ' The returned count is whatever ExecDelete reports; a key with no row is not treated
        ' specially here.
        If con Is Nothing Then
            DeleteInfo = ExecDelete(sql, prms, DataVersion)
        Else
            DeleteInfo = ExecDelete(con, trans, sql, prms, DataVersion)
        End If
    End Function

End Class
