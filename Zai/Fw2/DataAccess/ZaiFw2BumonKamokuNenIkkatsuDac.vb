' Deletes rows from M_ZaiBumonKamokuNenIkkatsu. Rows can be removed for one department, for a list
' of departments through an IN clause of numbered parameters, or for every department in a
' JimushoID/NaibuID whose kikbn is 0 or 1. Each method runs on its own connection when con is
' Nothing and otherwise on the caller's connection and transaction, returning what ExecDelete
' returns.
Imports System.Text
Imports Jalnorex.Ixvorio.Framework.Data
Imports Jalnorex.Ixvorio.Framework.DataAccess
Imports Jalnorex.Ixvorio.Framework.Library.Attribute
Imports Jalnorex.Ixvorio.Zai.Fw.Data
Imports System.Data.SqlClient
Imports Jalnorex.Ixvorio.Zai.Fw.DataAccess

''' <summary>
''' ZaiBumonKamokuNenIkkatsu処理に関するクラスです
''' </summary>
<ClassVersion("11.0.0")>
Public Class ZaiFw2BumonKamokuNenIkkatsuDac
  Inherits ZaiBumonKamokuNenIkkatsuDac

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
    ' Removes all of one department's rows in this table, whatever their kikbn value.
    Dim sql As New StringBuilder
    sql.Append("DELETE ")
    sql.Append("FROM M_ZaiBumonKamokuNenIkkatsu ")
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
      ' With no connection supplied, the base ExecDelete overload without a connection runs the
      ' statement.
      Return ExecDelete(sql.ToString, param, dataVersion)
    Else
      Return ExecDelete(con, trans, sql.ToString, param, dataVersion)
    End If
  End Function
#End Region

#Region "レコード一括削除（部門内部ID）"
  ''' <summary>
  ''' 部門科目残高を一括削除する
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
    ' Builds the names @bumonNaibuID0 to @bumonNaibuID(n-1). The list must hold at least one ID,
    ' or the IN clause is left empty.
    For i As Integer = 0 To bumonNaibuIDList.Count - 1
      inParamNames.Add("@bumonNaibuID" & i.ToString())
    Next

    sql.Append("DELETE ")
    sql.Append("FROM M_ZaiBumonKamokuNenIkkatsu ")
    sql.Append("WHERE ")
    sql.Append("JimushoID = @jimushoID AND ")
    sql.Append("NaibuID = @naibuID AND ")
    ' For three IDs this produces BumonNaibuID IN(@bumonNaibuID0,@bumonNaibuID1,@bumonNaibuID2).
    sql.AppendFormat("BumonNaibuID IN({0})", String.Join(",", inParamNames.ToArray()))

    'パラメータコレクションに値を追加
    Dim param As New DacBase.ParameterCollection
    param.Add("@jimushoID", jimushoID)
    param.Add("@naibuID", naibuID)
    For i As Integer = 0 To bumonNaibuIDList.Count - 1
      ' Name i carries list entry i, so the order of the names and the values stays aligned.
      param.Add(inParamNames(i), bumonNaibuIDList(i))
    Next

    If con Is Nothing Then
      Return ExecDelete(sql.ToString, param, dataVersion)
    Else
      Return ExecDelete(con, trans, sql.ToString, param, dataVersion)
    End If
  End Function
#End Region

#Region "部門科目残高削除処理"
  ''' <summary>
  ''' 事務所ID、希望期区分を指定し、M_ZaiBumonKamokuNenIkkatsuから該当データを削除する
  ''' </summary>
  ''' <param name="jimushoID"></param>
  ''' <param name="naibuID"></param>
  ''' <param name="con"></param>
  ''' <param name="trans"></param>
  ''' <param name="DataVersion"></param>
  ''' <returns></returns>
  ''' <remarks></remarks>
  Public Function DeleteInfoFw2kikbn(ByVal jimushoID As String, ByVal naibuID As Integer, Optional ByVal con As SqlConnection = Nothing, Optional ByVal trans As SqlTransaction = Nothing,
                                  Optional ByVal DataVersion As Int32 = 0) As Integer
    ' No department filter is applied here: every department's rows for this office and internal
    ' ID are candidates.
    Dim param As New DacBase.ParameterCollection

    param.Add("@JimushoID", jimushoID)
    param.Add("@NaibuID", naibuID)

    ' cnt is overwritten by ExecDelete on both branches, so the initial 0 is never the returned
    ' value.
    Dim cnt As Integer = 0

    If con Is Nothing Then
      ' Only rows with kikbn 0 or 1 are deleted; rows with any other kikbn value stay. The same
      ' SQL text appears on both branches, so a change to one must be made in the other.
      cnt = ExecDelete("DELETE FROM M_ZaiBumonKamokuNenIkkatsu " & _
                       "WHERE JimushoID = @JimushoID AND " & _
                       "NaibuID = @NaibuID AND (kikbn = 0 OR kikbn = 1)", param, DataVersion)
    Else
      cnt = ExecDelete(con, trans, "DELETE FROM M_ZaiBumonKamokuNenIkkatsu " & _
                       "WHERE JimushoID = @JimushoID AND " & _
                       "NaibuID = @NaibuID AND (kikbn = 0 OR kikbn = 1)", param, DataVersion)
    End If

    ' Returns the ExecDelete result from whichever branch ran.
    DeleteInfoFw2kikbn = cnt
  End Function

#End Region
End Class
