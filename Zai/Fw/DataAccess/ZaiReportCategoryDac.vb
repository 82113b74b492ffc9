' Reads and deletes M_ZaiReportCategory rows either by the JimushoID and NaibuID pair or, through
' extra overloads, also by CategoryKbn, and hands whole-DataSet inserts and updates to ZaiDacBase.
' Only the two-key SelectInfo and DeleteInfo implement ZaiDacInterface; the three-key overloads
' can be reached only through a ZaiReportCategoryDac reference. Every read, whichever overload
' runs it, returns a case-sensitive ZaiReportCategoryData set from GetZaiReportCategorySet, and
' every method may join a caller's connection and transaction or run without one.
Option Explicit On
Option Strict On

Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data

''' <summary>帳票分類情報テーブルデータアクセスクラス</summary>
''' <remarks>作成:20121026</remarks>
<ClassVersion("11.0.0")>
Public Class ZaiReportCategoryDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Equals the class name GetZaiReportCategorySet creates, which both SelectInfo overloads
    ''' return.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiReportCategoryData"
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
        ' This two-key form returns every CategoryKbn stored under the pair, for example all
        ' categories of NaibuID 5.
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiReportCategory "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID"
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        args.Add("@NaibuID", NaibuID)
        'SQL実行 
        If con Is Nothing Then
            Return ExecSelect(sql, args, AddressOf GetZaiReportCategorySet, DataVersion)
        End If
        ' Runs on the caller's connection and transaction; the other branch is taken whenever con
        ' is Nothing, whatever trans holds.
        Return ExecSelect(con, trans, sql, args, AddressOf GetZaiReportCategorySet, DataVersion)
    End Function
    '制約条件\主キーで取得 
    Public Function SelectInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Int32, _
                               ByVal CategoryKbn As Int32, _
                       Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                       Optional ByVal DataVersion As Int32 = 0) As System.Data.DataSet
        'パラメータ定義 
        Dim args As New DacBase.ParameterCollection
        ' Narrows the two-key read to a single CategoryKbn; with an exact match on all three
        ' columns, the ORDER BY has nothing left to sort among the matching rows.
        Dim sql As String = ""
        sql += "SELECT * "
        sql += "FROM M_ZaiReportCategory "
        sql += "where JimushoID = @JimushoID "
        sql += "AND "
        sql += "NaibuID = @NaibuID "
        sql += "AND "
        sql += "CategoryKbn = @CategoryKbn "
        sql += "ORDER BY "
        sql += "JimushoID, "
        sql += "NaibuID, "
        sql += "CategoryKbn"
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        args.Add("@NaibuID", NaibuID)
        ' CategoryKbn is bound as Int32, just as NaibuID is, so its SQL comparison is numeric.
        args.Add("@CategoryKbn", CategoryKbn)
        'SQL実行 
        If con Is Nothing Then
            Return ExecSelect(sql, args, AddressOf GetZaiReportCategorySet, DataVersion)
        End If
        Return ExecSelect(con, trans, sql, args, AddressOf GetZaiReportCategorySet, DataVersion)
    End Function

    '抽出結果の設定 
    Private Function GetZaiReportCategorySet() As System.Data.DataSet
        ' Shared by both SelectInfo overloads, so a change here affects both kinds of read.
        Dim outds As New ZaiReportCategoryData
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
        ' Inserts are left to the base class's InsertInfoBulkCopy, with no category-specific
        ' handling here.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, _
                                         Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                                         Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                                         Optional ByVal DataVersion As Int32 = 0, _
                                         Optional ByVal UserID As String = "") _
                                         As Integer Implements ZaiDacInterface.UpdateInfo
        ' MyBase is what stops this override from calling itself.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function
    ''' <summary>
    ''' Removes all categories under the pair; use the three-key overload to remove only one
    ''' CategoryKbn.
    ''' </summary>
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Int32, _
                       Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                       Optional ByVal DataVersion As Int32 = 0) As Integer Implements ZaiDacInterface.DeleteInfo
        Dim args As New DacBase.ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiReportCategory "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        args.Add("@NaibuID", NaibuID)
        'SQL実行 
        If con Is Nothing Then
            Return ExecDelete(sql, args, DataVersion)
        End If
        Return ExecDelete(con, trans, sql, args, DataVersion)
    End Function
    '制約条件\主キーで削除
    Public Function DeleteInfo(ByVal JimushoID As String, _
                               ByVal NaibuID As Int32, _
                               ByVal CategoryKbn As Int32, _
                       Optional ByVal con As System.Data.SqlClient.SqlConnection = Nothing, _
                       Optional ByVal trans As System.Data.SqlClient.SqlTransaction = Nothing, _
                       Optional ByVal DataVersion As Int32 = 0) As Integer
        ' Deletes only the row or rows of one CategoryKbn under the pair, and leaves other
        ' categories in place.
        Dim args As New DacBase.ParameterCollection
        Dim sql As String = ""
        sql += "DELETE FROM M_ZaiReportCategory "
        sql += "WHERE (JimushoID = @JimushoID) "
        sql += "AND "
        sql += "(NaibuID = @NaibuID)"
        ' The closing parenthesis on the line above separates ")" from "AND", so the joined text
        ' still parses as T-SQL; keep the parentheses if the spacing is edited.
        sql += "AND "
        sql += "(CategoryKbn = @CategoryKbn)"
        'パラメータ設定 
        args.Add("@JimushoID", JimushoID)
        args.Add("@NaibuID", NaibuID)
        args.Add("@CategoryKbn", CategoryKbn)
        'SQL実行 
        If con Is Nothing Then
            ' As in the other methods, a missing con sends the delete through the connectionless
            ' overload and ignores trans.
            Return ExecDelete(sql, args, DataVersion)
        End If
        Return ExecDelete(con, trans, sql, args, DataVersion)
    End Function
#End Region


End Class
