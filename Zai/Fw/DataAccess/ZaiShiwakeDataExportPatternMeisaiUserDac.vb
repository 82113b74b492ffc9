' Gives access to table M_ZaiShiwakeDataExportPatternMeisaiUser, whose rows are filtered here by
' JimushoID and UserID. Inserts go to the base InsertInfoBulkCopy and updates to the base
' UpdateInfo, with the arguments passed on unchanged. DeleteInfoUser removes every row that
' belongs to one office and one user. When no connection is given, the base overload without one
' is called; a connection and transaction that are given are forwarded.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient

''' <summary>
''' エクスポートパターン明細ユーザーテーブル（M_ZaiShiwakeDataExportPatternMeisaiUser）のアクセスクラス
''' </summary>
<ClassVersion("11.0.0")>
Public Class ZaiShiwakeDataExportPatternMeisaiUserDac
    Inherits ZaiDacBase
    Implements ZaiDacInterface

    ''' <summary>
    ''' Identifies ZaiShiwakeDataExportPatternMeisaiUserData as the typed DataSet for this access
    ''' class.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId() As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiShiwakeDataExportPatternMeisaiUserData"
        End Get
    End Property

    ''' <summary>
    ''' システム接続キーを基に、データを検索する
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <param name="NaibuID">内部コード</param>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Public Function SelectInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As System.Data.DataSet Implements ZaiDacInterface.SelectInfo
    End Function

    Public Overrides Function InsertInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.InsertInfo
        ' ZaiShiwakeDataExportPatternMeisaiDac calls the base InsertInfo, but inserts here use the
        ' base InsertInfoBulkCopy with the same arguments.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    Public Overrides Function UpdateInfo(ByVal ds As System.Data.DataSet, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0, Optional ByVal UserID As String = "") As Integer Implements ZaiDacInterface.UpdateInfo
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>
    ''' 事務所コードに該当するレコードを削除する。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <returns>影響を受けたレコード件数</returns>
    Public Function DeleteInfo(ByVal JimushoID As String, ByVal NaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer Implements ZaiDacInterface.DeleteInfo
    End Function

    ''' <summary>
    ''' 事務所コード,ユーザIDに該当するレコードを削除する。
    ''' </summary>
    ''' <param name="JimushoID">事務所コード</param>
    ''' <returns>影響を受けたレコード件数</returns>
    Public Function DeleteInfoUser(ByVal JimushoID As String, ByVal UserID As String, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal DataVersion As Integer = 0) As Integer
        Dim prm As New DacBase.ParameterCollection

        Dim SQLStr As String = ""

        ' Both conditions must hold, so rows of other users in the same office, and rows of the
        ' same user in another office, stay in place.
        SQLStr += "DELETE FROM M_ZaiShiwakeDataExportPatternMeisaiUser "
        SQLStr += "WHERE (JimushoID = @JimushoID And UserID = @UserID) "

        ' UserID is bound here as a row filter, unlike the UserID argument of InsertInfo and
        ' UpdateInfo, which is only forwarded to the base class.
        prm.Add("@JimushoID", JimushoID)
        prm.Add("@UserID", UserID)

        ' With no caller connection the base overload runs the delete; otherwise con and trans are
        ' forwarded so it can share the caller's transaction.
        If con Is Nothing Then
            Return Me.ExecDelete(SQLStr, prm, DataVersion)
        Else
            Return Me.ExecDelete(con, trans, SQLStr, prm, DataVersion)
        End If
    End Function

End Class
