' Deletes department balance rows from M_ZaiBumonHojoKamokuZandaka, either for one department or
' for a list of departments, always within one JimushoID and NaibuID. The list version builds an
' IN clause of numbered parameters, one per department ID. Both methods run on their own
' connection when con is Nothing, and otherwise on the caller's connection and transaction.
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess
Imports System.Text

''' <summary>
''' ZaiBumonHojoKamokuZandaka処理に関するクラスです
''' </summary>
<ClassVersion("11.0.0")>
Public Class ZaiFw2BumonHojoKamokuZandakaDac

  Inherits ZaiBumonHojoKamokuZandakaDac

#Region "レコード削除（部門内部ID指定)"
  ''' <summary>
  ''' 部門補助科目別残高を削除する
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="bumonNaibuID">部門内部ID</param>
  ''' <param name="con">SQL Server コネクション</param>
  ''' <param name="trans">SQL Server トランザクション</param>
  ''' <remarks>
  ''' </remarks>
  Public Function DeleteInfoFw2BumonNaibuID(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal bumonNaibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As Integer
    ' Deletes every balance row of one department, whatever its other key columns hold.
    Dim sql As New StringBuilder
    sql.Append("DELETE ")
    sql.Append("FROM M_ZaiBumonHojoKamokuZandaka ")
    sql.Append("WHERE ")
    sql.Append("JimushoID = @jimushoID AND ")
    sql.Append("NaibuID = @naibuID AND ")
    sql.Append("BumonNaibuID = @BumonNaibuID")

    'パラメータコレクションに値を追加
    Dim param As New DacBase.ParameterCollection
    param.Add("@jimushoID", jimushoID)
    param.Add("@naibuID", naibuID)
    param.Add("@BumonNaibuID", bumonNaibuID)

    If con Is Nothing Then
      ' With no connection supplied, the base ExecDelete overload without a connection is used.
      ' Its result is returned unchanged.
      Return ExecDelete(sql.ToString, param, dataVersion)
    Else
      Return ExecDelete(con, trans, sql.ToString, param, dataVersion)
    End If
  End Function
#End Region

#Region "レコード一括削除（部門内部ID）"
  ''' <summary>
  ''' 部門補助科目別残高を一括削除する
  ''' </summary>
  ''' <param name="jimushoID">事務所ID</param>
  ''' <param name="naibuID">内部ID</param>
  ''' <param name="bumonNaibuIDList">部門内部IDリスト</param>
  ''' <param name="con">SQL Server コネクション</param>
  ''' <param name="trans">SQL Server トランザクション</param>
  ''' <remarks>
  ''' </remarks>
  Public Function DeleteInfoFw2BumonNaibuIDIkkatsu(ByVal jimushoID As String, ByVal naibuID As Integer, ByVal bumonNaibuIDList As List(Of String), Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing, Optional ByVal dataVersion As Int32 = 0) As Integer
    Dim sql As New StringBuilder

    'IN句のパラメータ名
    Dim inParamNames As New List(Of String)
    ' Each ID gets a name @bumonNaibuID0, @bumonNaibuID1 and so on. At least one ID is needed,
    ' because an empty list leaves IN() with nothing inside.
    For i As Integer = 0 To bumonNaibuIDList.Count - 1
      inParamNames.Add("@bumonNaibuID" & i.ToString())
    Next

    sql.Append("DELETE ")
    sql.Append("FROM M_ZaiBumonHojoKamokuZandaka ")
    sql.Append("WHERE ")
    sql.Append("JimushoID = @jimushoID AND ")
    sql.Append("NaibuID = @naibuID AND ")
    ' For two IDs this appends BumonNaibuID IN(@bumonNaibuID0,@bumonNaibuID1).
    sql.AppendFormat("BumonNaibuID IN({0})", String.Join(",", inParamNames.ToArray()))

    'パラメータコレクションに値を追加
    Dim param As New DacBase.ParameterCollection
    param.Add("@jimushoID", jimushoID)
    param.Add("@naibuID", naibuID)
    ' Values are bound by the same index used to build the names, so the IDs never enter the SQL
    ' text.
    For i As Integer = 0 To bumonNaibuIDList.Count - 1
      param.Add(inParamNames(i), bumonNaibuIDList(i))
    Next

    If con Is Nothing Then
      Return ExecDelete(sql.ToString, param, dataVersion)
    Else
      Return ExecDelete(con, trans, sql.ToString, param, dataVersion)
    End If
  End Function
#End Region

End Class
