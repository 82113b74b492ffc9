' Reads, inserts, updates and deletes M_ZaiKessansho rows, keyed by the pair JimushoID and
' NaibuID, using the helpers inherited from ZaiDacBase. SelectInfo and DeleteInfo build
' parameterized SQL and pass it to ExecSelect or ExecDelete. Each picks the overload by whether
' the caller supplied a connection. SelectInfo also passes GetZaiKessanshoSet, so results are read
' into a ZaiKessanshoData. Insert and update forward their arguments unchanged to the base class.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Public Class ZaiKessanshoDac : Inherits ZaiDacBase : Implements ZaiDacInterface

#Region " テーブル操作"

    ''' <summary>
    ''' The returned name matches the typed DataSet class that GetZaiKessanshoSet creates, so the
    ''' two must be changed together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKessanshoData"
        End Get
    End Property
    
    ''' <summary>データを取得します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    Public Function SelectInfo(ByVal JimushoID As String _
  , ByVal NaibuID As Int32 _
  , Optional ByVal con As SqlConnection = Nothing _
  , Optional ByVal trans As SqlTransaction = Nothing _
  , Optional ByVal DataVersion As Int32 = 0 _
  ) As DataSet Implements ZaiDacInterface.SelectInfo
  
   ' Values are sent as named parameters and never concatenated into the SQL text, so each name
   ' added below must match a placeholder in the statement.
   Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM  M_ZaiKessansho "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
  

        ' Both ordered columns are fixed by the WHERE clause, so every returned row shares their
        ' values and this ordering does not decide the order among those rows.
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"


        '追加
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)

  
        ' With no connection, the overload that takes neither connection nor transaction is used,
        ' so trans is dropped even if it was given; otherwise the caller's connection and
        ' transaction are both passed on.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetZaiKessanshoSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetZaiKessanshoSet, DataVersion)
        End If
    End Function

    ''' <summary>データ格納領域を取得します。</summary>
    Private Function GetZaiKessanshoSet() As DataSet
        ' Handed to ExecSelect as a delegate rather than as an instance; CaseSensitive makes
        ' string comparisons inside the DataSet (Select, filters, sorting, unique constraints)
        ' tell upper from lower case.
        Dim ds As DataSet = New ZaiKessanshoData()
        ds.CaseSensitive = True
        Return ds
    End Function

    ''' <summary>データを新規登録します。</summary>
    ''' <param name="ds">登録するデータセット</param>
    Public Overrides Function InsertInfo(ByVal ds As DataSet _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    , Optional ByVal UserID As String = "" _
    ) As Integer Implements ZaiDacInterface.InsertInfo

        ' Every argument goes to the base InsertInfo unchanged; an omitted UserID arrives there as
        ' an empty string.
        Return MyBase.InsertInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>データを更新します。</summary>
    ''' <param name="ds">更新するデータセット</param>
    Public Overrides Function UpdateInfo(ByVal ds As DataSet _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    , Optional ByVal UserID As String = "" _
    ) As Integer Implements ZaiDacInterface.UpdateInfo

        Return MyBase.UpdateInfo(ds, con, trans, DataVersion, UserID)
    End Function

    ''' <summary>データを削除します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    Public Function DeleteInfo(ByVal JimushoID As String _
    , ByVal NaibuID As Int32 _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    ) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""

        ' Only the pair is matched, so all rows with this JimushoID and NaibuID are removed
        ' together and none outside it.
        sql &= "DELETE FROM  M_ZaiKessansho "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"


        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)


        ' Same connection rule as in SelectInfo: trans only reaches ExecDelete when con is also
        ' given.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
