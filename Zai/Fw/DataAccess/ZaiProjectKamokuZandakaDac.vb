' Reads and deletes M_ZaiProjectKamokuZandaka rows by the JimushoID and NaibuID pair, and passes
' whole-DataSet inserts and updates to ZaiDacBase. Each method can run on its own connection, when
' con is Nothing, or join a caller's connection and transaction. Reads are returned in a
' case-sensitive ZaiProjectKamokuZandakaData set created by GetZaiProjectKamokuZandakaSet, the
' type that TypeDataSetId names.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>案件別科目の属性（決算額等）テーブルデータアクセスクラス</summary>
''' <remarks>作成:20121022</remarks>
<ClassVersion("11.0.0")>
Public Class ZaiProjectKamokuZandakaDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Matches the class that GetZaiProjectKamokuZandakaSet instantiates; a change to one needs the
    ''' same change to the other.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiProjectKamokuZandakaData"
        End Get
    End Property

#Region "    制約条件\主キーで取得"
    '制約条件\主キーで取得 
    Public Function SelectInfo(ByVal JimushoID As String, _
                                ByVal NaibuID As Int32, _
                       Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                       Optional ByVal DataVersion As Int32 = 0) As System.Data.DataSet _
                       Implements ZaiDacInterface.SelectInfo
        'パラメータ定義 
        Dim args As New DacBase.ParameterCollection
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiProjectKamokuZandaka "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        ' Every returned row shares the same JimushoID and NaibuID, so when several rows match,
        ' their order relative to each other is left to the server.
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        args.Add("@NaibuID", NaibuID)
        'SQL実行 
        If con Is Nothing Then
            ' The set factory is passed as a delegate, not as an instance, so the base call
            ' decides when the set is created.
            Return ExecSelect(sql, args, AddressOf GetZaiProjectKamokuZandakaSet, DataVersion)
        End If
        Return ExecSelect(con, trans, sql, args, AddressOf GetZaiProjectKamokuZandakaSet, DataVersion)
    End Function

    '抽出結果の設定 
    Private Function GetZaiProjectKamokuZandakaSet() As System.Data.DataSet
        Dim outds As New ZaiProjectKamokuZandakaData
        ' With CaseSensitive on, later filtering or sorting of string columns in this set treats
        ' "a" and "A" as different.
        outds.CaseSensitive = True
        Return outds
    End Function

#End Region

#Region "    更新系処理"
    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Int32 = 0, _
                                         Optional ByVal UserID As String = "") _
                                         As Integer Implements ZaiDacInterface.InsertInfo
        ' Inserts go through the base class's InsertInfoBulkCopy with the caller's connection,
        ' transaction, DataVersion and UserID passed on unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Int32 = 0, _
                                         Optional ByVal UserID As String = "") _
                                         As Integer Implements ZaiDacInterface.UpdateInfo
        ' Calling MyBase avoids re-entering this override; the base does all the update work and
        ' supplies the return value.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
    ''' <summary>
    ''' Deletes every row of the given JimushoID and NaibuID pair in one statement, with no check of
    ''' the row count here.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Int32, _
                       Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                       Optional ByVal DataVersion As Int32 = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim args As New DacBase.ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiProjectKamokuZandaka "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        args.Add("@NaibuID", NaibuID)
        'SQL実行 
        If con Is Nothing Then
            ' Used only when no connection was passed; any trans argument is ignored on this path.
            Return ExecDelete(sql, args, DataVersion)
        End If
        Return ExecDelete(con, trans, sql, args, DataVersion)
    End Function
#End Region


End Class
