' Reads, inserts, updates and deletes M_ZaiKessanshoKabunushiGenpon rows, addressed by JimushoID
' and Renban. NaibuID appears in no statement here. SelectInfo and DeleteInfo keep the interface
' signature but filter on JimushoID alone. SelectInfo2 and DeleteInfo2 narrow the filter to one
' Renban. All reads are filled into a ZaiKessanshoKabunushiGenponData from
' GetZaiKessanshoKabunushiGenponSet, and each call picks its Exec overload by whether a connection
' was passed. Inserts and updates forward their arguments unchanged to the base class.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

Public Class ZaiKessanshoKabunushiGenponDac : Inherits ZaiDacBase : Implements ZaiDacInterface

#Region " テーブル操作"

    ''' <summary>
    ''' The name matches the typed DataSet that GetZaiKessanshoKabunushiGenponSet creates; change
    ''' them together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKessanshoKabunushiGenponData"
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
  
   ' NaibuID is accepted to fit the interface but is never bound or used in the SQL, so for office
   ' "A" every row comes back, whichever NaibuID the caller passes.
   Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKessanshoKabunushiGenpon "
        sql &= "where JimushoID = @JimushoID "
  

        ' With JimushoID fixed by the WHERE clause, ordering on it leaves the order of the
        ' returned rows undecided.
        sql &= "ORDER BY "
        sql &= "JimushoID"


        '追加
        param.Add("@JimushoID", JimushoID)

  
        ' Without a connection the shorter overload is used and trans is dropped; otherwise both
        ' are passed through.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetZaiKessanshoKabunushiGenponSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetZaiKessanshoKabunushiGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>データを取得します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="Renban">連番</param>
    Public Function SelectInfo2(ByVal JimushoID As String _
  , ByVal Renban As Int32 _
  , Optional ByVal con As SqlConnection = Nothing _
  , Optional ByVal trans As SqlTransaction = Nothing _
  , Optional ByVal DataVersion As Int32 = 0 _
  ) As DataSet

  
   ' The different name is needed because SelectInfo(String, Int32, ...) already has these
   ' parameter types; here the Int32 is Renban, not NaibuID, so calling SelectInfo with a Renban
   ' returns all rows for the office.
   Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM M_ZaiKessanshoKabunushiGenpon "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "

  
        sql &= "Renban = @Renban "

        ' Both ordered columns are fixed by the WHERE clause, so they do not order the result.
        sql &= "ORDER BY "
        sql &= "JimushoID, "
  
        sql &= "Renban"


        '追加
        param.Add("@JimushoID", JimushoID)

        param.Add("@Renban", Renban)
  
        ' trans reaches ExecSelect only when con is given as well.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetZaiKessanshoKabunushiGenponSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetZaiKessanshoKabunushiGenponSet, DataVersion)
        End If
    End Function

    ''' <summary>データ格納領域を取得します。</summary>
    Private Function GetZaiKessanshoKabunushiGenponSet() As DataSet
        ' Delegate shared by SelectInfo and SelectInfo2 so both fill the same typed DataSet;
        ' CaseSensitive makes in-memory string comparisons case-sensitive.
        Dim ds As DataSet = New ZaiKessanshoKabunushiGenponData()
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

        ' Inserts go through the base InsertInfo, not the bulk-copy variant, with all arguments
        ' unchanged.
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

        ' All arguments go to the base UpdateInfo unchanged.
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

        ' As in SelectInfo, NaibuID plays no part, so every row for the JimushoID is removed,
        ' whatever the Renban or the NaibuID passed.
        sql &= "DELETE FROM M_ZaiKessanshoKabunushiGenpon "
        sql &= "WHERE (JimushoID = @JimushoID) "


        param.Add("@JimushoID", JimushoID)


        ' trans only reaches ExecDelete when con is also given.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

    ''' <summary>データを削除します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="Renban">連番</param>
    Public Function DeleteInfo2(ByVal JimushoID As String _
    , ByVal Renban As Int32 _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    ) As Integer

        ' Named apart from DeleteInfo for the same signature reason as SelectInfo2; it removes
        ' only the rows of one Renban under the JimushoID.
        Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM M_ZaiKessanshoKabunushiGenpon "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(Renban = @Renban)"

        param.Add("@JimushoID", JimushoID)
        param.Add("@Renban", Renban)


        ' Same connection rule as the other delete.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
