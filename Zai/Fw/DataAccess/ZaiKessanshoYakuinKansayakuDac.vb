' Reads, inserts, updates and deletes M_ZaiKessanshoYakuinKansayaku rows, addressed by JimushoID
' and NaibuID and, within that pair, by YakushokuKbn and Renban. SelectInfo and DeleteInfo each
' have two overloads. The interface overload works on the whole pair, and the extra one narrows to
' a single YakushokuKbn and Renban. Every read is filled into a ZaiKessanshoYakuinKansayakuData
' from GetZaiKessanshoYakuinKansayakuSet, and every call picks its Exec overload by whether a
' connection was passed. Inserts use the base bulk-copy method and updates the base UpdateInfo.
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.DataAccess.DacBase
Imports Jalnorex.Ixvorio.Framework.Library.Attribute

<ClassVersionAttribute("11.0.0")> _
Public Class ZaiKessanshoYakuinKansayakuDac : Inherits ZaiDacBase : Implements ZaiDacInterface

#Region " テーブル操作"

    ''' <summary>
    ''' The name matches the typed DataSet that GetZaiKessanshoYakuinKansayakuSet creates; change
    ''' them together.
    ''' </summary>
    Public ReadOnly Property TypeDataSetId As String Implements ZaiDacInterface.TypeDataSetId
        Get
            Return "ZaiKessanshoYakuinKansayakuData"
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
  
   ' Both keys are sent as named parameters whose names must match the placeholders in the text.
   Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM  M_ZaiKessanshoYakuinKansayaku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
  

        ' Both ordered columns are fixed by the WHERE clause, so rows that differ in YakushokuKbn
        ' or Renban come back in no order set by this clause.
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID"


        '追加
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)

  
        ' Without a connection the shorter overload is used and trans is dropped; otherwise the
        ' caller's connection and transaction both go through.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetZaiKessanshoYakuinKansayakuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetZaiKessanshoYakuinKansayakuSet, DataVersion)
        End If
    End Function

    ''' <summary>データを取得します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="YakushokuKbn">役割コード</param>
    ''' <param name="Renban">連番</param>
    Public Function SelectInfo(ByVal JimushoID As String _
  , ByVal NaibuID As Int32 _
  , ByVal YakushokuKbn As String _
  , ByVal Renban As Int32 _
  , Optional ByVal con As SqlConnection = Nothing _
  , Optional ByVal trans As SqlTransaction = Nothing _
  , Optional ByVal DataVersion As Int32 = 0 _
  ) As DataSet

  
   ' Not part of ZaiDacInterface, so it can only be reached through the class type; all four key
   ' columns must match, so for JimushoID "A", NaibuID 5, YakushokuKbn "01" and Renban 2, a row
   ' with Renban 2 under YakushokuKbn "02" is excluded.
   Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""
        sql &= "SELECT * "
        sql &= "FROM  M_ZaiKessanshoYakuinKansayaku "
        sql &= "where JimushoID = @JimushoID "
        sql &= "AND "
        sql &= "NaibuID = @NaibuID "
        sql &= "AND "
  
        sql &= "YakushokuKbn = @YakushokuKbn "
        sql &= "AND "
  
        sql &= "Renban = @Renban "

        ' Every ordered column is fixed by the WHERE clause, so the clause does not order the
        ' result.
        sql &= "ORDER BY "
        sql &= "JimushoID, "
        sql &= "NaibuID, "
  
        sql &= "YakushokuKbn, "
  
        sql &= "Renban"


        '追加
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)

        ' YakushokuKbn is bound as a string and Renban as an integer, matching the parameter
        ' types; four names for four placeholders.
        param.Add("@YakushokuKbn", YakushokuKbn)
        param.Add("@Renban", Renban)
  
        ' trans reaches ExecSelect only when con is also given.
        If con Is Nothing Then
            Return Me.ExecSelect(sql, param, AddressOf GetZaiKessanshoYakuinKansayakuSet, DataVersion)
        Else
            Return Me.ExecSelect(con, trans, sql, param, AddressOf GetZaiKessanshoYakuinKansayakuSet, DataVersion)
        End If
    End Function

    ''' <summary>データ格納領域を取得します。</summary>
    Private Function GetZaiKessanshoYakuinKansayakuSet() As DataSet
        ' Shared by both SelectInfo overloads so they fill the same typed DataSet; CaseSensitive
        ' makes in-memory string comparisons, including those on YakushokuKbn values,
        ' case-sensitive.
        Dim ds As DataSet = New ZaiKessanshoYakuinKansayakuData()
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
    Public Function DeleteInfo(ByVal JimushoID As String _
    , ByVal NaibuID As Int32 _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    ) As Integer Implements ZaiDacInterface.DeleteInfo

        Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""

        ' Only the pair is matched, so every YakushokuKbn and Renban under JimushoID "A" and
        ' NaibuID 5 is removed at once.
        sql &= "DELETE FROM  M_ZaiKessanshoYakuinKansayaku "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID)"


        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)


        ' Without a connection the shorter overload is used and trans is dropped.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

    ''' <summary>データを削除します。</summary>
    ''' <param name="JimushoID">事務所ID</param>
    ''' <param name="NaibuID">内部ID</param>
    ''' <param name="YakushokuKbn">役割コード</param>
    ''' <param name="Renban">連番</param>
    Public Function DeleteInfo(ByVal JimushoID As String _
    , ByVal NaibuID As Int32 _
    , ByVal YakushokuKbn As String _
    , ByVal Renban As Int32 _
    , Optional ByVal con As SqlConnection = Nothing _
    , Optional ByVal trans As SqlTransaction = Nothing _
    , Optional ByVal DataVersion As Int32 = 0 _
    ) As Integer

        Dim param As New DacBase.ParameterCollection()
        Dim sql As String = ""

        ' Not on the interface; all four columns must match, so only one YakushokuKbn and Renban
        ' combination under the pair is removed and its siblings stay.
        sql &= "DELETE FROM  M_ZaiKessanshoYakuinKansayaku "
        sql &= "WHERE (JimushoID = @JimushoID) "
        sql &= "AND "
        sql &= "(NaibuID = @NaibuID) "
        sql &= "AND "
        sql &= "(YakushokuKbn = @YakushokuKbn) "
        sql &= "AND "
        sql &= "(Renban = @Renban)"

        ' Four parameters for the four placeholders; a missing one would leave its placeholder in
        ' the statement without a value.
        param.Add("@JimushoID", JimushoID)
        param.Add("@NaibuID", NaibuID)
        param.Add("@YakushokuKbn", YakushokuKbn)
        param.Add("@Renban", Renban)


        ' trans only reaches ExecDelete when con is given too.
        If con Is Nothing Then
            Return ExecDelete(sql, param, DataVersion)
        Else
            Return ExecDelete(con, trans, sql, param, DataVersion)
        End If
    End Function

#End Region

End Class
