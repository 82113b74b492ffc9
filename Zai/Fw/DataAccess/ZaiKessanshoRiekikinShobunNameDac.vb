' Reads, inserts, updates and deletes the rows behind ZaiKessanshoRiekikinShobunNameData for one
' JimushoID and NaibuID pair. Reads and deletes put both keys in a parameter collection before
' asking the base GetSelectSQL or GetDeleteSQL for a statement. They hand that statement and the
' same collection to ExecSelect or ExecDelete, and the overload is picked by whether a connection
' was given. New rows go through the base bulk-copy method and changed rows through the base
' UpdateInfo.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("11.0.0")> _
Public Class ZaiKessanshoRiekikinShobunNameDac : Inherits ZaiDacBase : Implements ZaiDacInterface

#Region " テーブル操作"

    ''' <summary>
    ''' The name matches the typed DataSet class used for SQL generation and results here; change
    ''' them together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKessanshoRiekikinShobunNameData"
        End Get
    End Property
    
    ''' <summary>データを取得します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    Public Function SelectInfo(ByVal JimushoID As String, _
     ByVal NaibuID As Int32, _
     Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Int32 = 0) As DataSet Implements ZaiDacInterface.SelectInfo

        ' The collection is filled before GetSelectSQL sees it, and ExecSelect later receives the
        ' same instance.
        Dim param As New DacBase.ParameterCollection()

        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
  
 
        ' A fresh typed DataSet is passed only to this call; results are read into the one
        ' GetRiekikinNameDataSet returns.
        Dim sql As String = GetSelectSQL(New ZaiKessanshoRiekikinShobunNameData(), param, "")


        ' Without a connection the shorter overload is used and trans is dropped; with one, both
        ' are passed through.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetRiekikinNameDataSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetRiekikinNameDataSet, DataVersion)
        End If
    End Function

    ''' <summary>データ格納領域を取得します。</summary>
    Private Function GetRiekikinNameDataSet() As DataSet
        ' Each call gets a new instance, and CaseSensitive is left as the typed class sets it.
        Return New ZaiKessanshoRiekikinShobunNameData()
    End Function

    ''' <summary>データを新規登録します。</summary>
    ''' <param name="ds">登録するデータセット</param>
    Public Overrides Function InsertInfo(ByVal ds As DataSet _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    , Optional ByVal UserID As String = "" _
    ) As Integer Implements ZaiDacInterface.InsertInfo

        ' New rows go to the base InsertInfoBulkCopy with every argument unchanged.
        Return MyBase.InsertInfoBulkCopy(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>データを更新します。</summary>
    ''' <param name="ds">更新するデータセット</param>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    , Optional ByVal UserID As String = "" _
    ) As Integer Implements ZaiDacInterface.UpdateInfo

        ' Changed rows go to the base UpdateInfo with every argument unchanged.
        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>データを削除します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    Public Function DeleteInfo(ByVal JimushoID As String, _
     ByVal NaibuID As Int32, _
     Optional ByVal con As SqlConnection = Nothing, _
     Optional ByVal trans As SqlTransaction = Nothing, _
     Optional ByVal DataVersion As Int32 = 0) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim param As New DacBase.ParameterCollection()
        
        ' Both keys are in the collection before GetDeleteSQL receives it.
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        
        Dim sql As String = GetDeleteSQL(New ZaiKessanshoRiekikinShobunNameData(), param)
        
        ' trans only reaches ExecDelete when con is also given.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
