' Reads, inserts, updates and deletes the rows behind ZaiKessanshoRiekikinShobunData for one
' JimushoID and NaibuID pair. SelectInfo and DeleteInfo first fill a parameter collection with
' both keys. They then get their SQL from the base GetSelectSQL or GetDeleteSQL, passing a new
' typed DataSet and that collection. The statement goes to ExecSelect or ExecDelete, and the
' overload is chosen by whether a connection was passed. Inserts use the base bulk-copy method and
' updates the base UpdateInfo.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("11.0.0")> _
Public Class ZaiKessanshoRiekikinShobunDac : Inherits ZaiDacBase : Implements ZaiDacInterface

#Region " テーブル操作"

    ''' <summary>
    ''' The name matches the typed DataSet class used throughout this class; change them together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKessanshoRiekikinShobunData"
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

        ' The keys are added before GetSelectSQL is called, so the collection it receives already
        ' holds both of them.
        Dim param As New DacBase.ParameterCollection()

        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
  
 
        ' This new ZaiKessanshoRiekikinShobunData exists only for the GetSelectSQL call; the
        ' DataSet for the results comes from the GetRiekikinDataSet delegate below.
        Dim sql As String = GetSelectSQL(New ZaiKessanshoRiekikinShobunData(), param, "")


        ' Without a connection the shorter overload is used and trans is dropped; otherwise both
        ' go through.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetRiekikinDataSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetRiekikinDataSet, DataVersion)
        End If
    End Function

    ''' <summary>データ格納領域を取得します。</summary>
    Private Function GetRiekikinDataSet() As DataSet
        ' Unlike the hand-built factories, this one does not set CaseSensitive, so the DataSet
        ' keeps whatever setting its typed class gives it.
        Return New ZaiKessanshoRiekikinShobunData()
    End Function

    ''' <summary>データを新規登録します。</summary>
    ''' <param name="ds">登録するデータセット</param>
    Public Overrides Function InsertInfo(ByVal ds As DataSet _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    , Optional ByVal UserID As String = "" _
    ) As Integer Implements ZaiDacInterface.InsertInfo

        ' Inserts go to the base InsertInfoBulkCopy with all arguments unchanged.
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

        ' All arguments go to the base UpdateInfo unchanged.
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
        
        ' Both keys are added before GetDeleteSQL is called, so it receives the full collection.
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        
        ' As with the select, a fresh typed DataSet is created just for this call and is not kept
        ' afterwards.
        Dim sql As String = GetDeleteSQL(New ZaiKessanshoRiekikinShobunData(), param)
        
        ' trans only reaches ExecDelete when con is given too.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
