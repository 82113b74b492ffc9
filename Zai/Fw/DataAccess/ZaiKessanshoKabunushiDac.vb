' Reads, inserts, updates and deletes M_ZaiKessanshoKabunushi rows, addressed by JimushoID and
' NaibuID and, within that pair, by Renban. SelectInfo and DeleteInfo each have two overloads. The
' interface overload covers every Renban of a pair, and the extra one narrows to a single Renban.
' All reads are filled into a ZaiKessanshoKabunushiData from GetZaiKessanshoKabunushioSet. Each
' call picks the ExecSelect or ExecDelete overload by whether a connection was passed. Inserts use
' the base bulk-copy method and updates the base UpdateInfo.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("11.0.0")> _
Public Class ZaiKessanshoKabunushiDac : Inherits ZaiDacBase : Implements ZaiDacInterface

#Region " テーブル操作"

    ''' <summary>
    ''' The returned name matches the typed DataSet that GetZaiKessanshoKabunushioSet builds; change
    ''' them together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKessanshoKabunushiData"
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
  
   ' Both keys are bound as named parameters whose names must match the @ placeholders in the text
   ' below.
   Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM  M_ZaiKessanshoKabunushi "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
  

        ' Both ordered columns are fixed by the WHERE clause, so this ordering does not set the
        ' relative order of the rows, which differ only in Renban and other columns.
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"


        '追加
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)

  
        ' Without a connection the shorter overload is used and trans is dropped; with one, the
        ' caller's connection and transaction are passed together.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetZaiKessanshoKabunushioSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetZaiKessanshoKabunushioSet, DataVersion)
        End If
    End Function

    ''' <summary>データを取得します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="Renban">連番</param>
    Public Function SelectInfo(ByVal JimushoID As String _
  , ByVal NaibuID As Int32 _
  , ByVal Renban As Int32 _
  , Optional ByVal con As SqlConnection = Nothing _
  , Optional ByVal trans As SqlTransaction = Nothing _
  , Optional ByVal DataVersion As Int32 = 0 _
  ) As DataSet

  
   ' This overload is not part of ZaiDacInterface, so only callers holding the class type can
   ' reach it; adding Renban to the filter means that for JimushoID "A", NaibuID 5 and Renban 2,
   ' rows with Renban 1 or 3 are left out.
   Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM  M_ZaiKessanshoKabunushi "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "

  
        sql &= "Renban = @Renban "

        ' Renban is fixed by the WHERE clause too, so all three ordered columns are constant
        ' across the result and none of them orders it.
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
  
        sql &= "Renban"


        '追加
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)

        ' Three parameters for three placeholders; dropping one would leave its placeholder in the
        ' statement without a value.
        param.Add("@Renban", Renban)
  
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetZaiKessanshoKabunushioSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetZaiKessanshoKabunushioSet, DataVersion)
        End If
    End Function

    ''' <summary>データ格納領域を取得します。</summary>
    Private Function GetZaiKessanshoKabunushioSet() As DataSet
        ' Used as the delegate by both SelectInfo overloads, so both fill the same typed DataSet
        ' shape; CaseSensitive makes in-memory string comparisons case-sensitive.
        Dim ds As DataSet = New ZaiKessanshoKabunushiData()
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

        ' Inserts go through the base InsertInfoBulkCopy rather than InsertInfo, with all
        ' arguments passed unchanged.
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

        ' Updates go through the ordinary base UpdateInfo with all arguments unchanged.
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

        ' Without Renban this removes every Renban under the pair at once; for JimushoID "A" and
        ' NaibuID 5, rows with Renban 1, 2 and 3 all go.
        sql &= "DELETE FROM  M_ZaiKessanshoKabunushi "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"


        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)


        ' trans only reaches ExecDelete when con is also given.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

    ''' <summary>データを削除します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="Renban">連番</param>
    Public Function DeleteInfo(ByVal JimushoID As String _
    , ByVal NaibuID As Int32 _
    , ByVal Renban As Int32 _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    ) As Integer

        ' Not part of the interface; Renban joins the key, so for Renban 2 only that Renban's rows
        ' under the pair are removed and Renban 1 and 3 stay.
        Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""

        sql &= "DELETE FROM  M_ZaiKessanshoKabunushi "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID) "
        sql &= "AND "
        sql &= "(Renban = @Renban)"

        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        param.Add("@Renban", Renban)


        ' Same connection rule as the other overload.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
